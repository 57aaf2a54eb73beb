' Stand-in for the Office-style ribbon control that Form1 and Form7-Form12 use, a third-party
' Windows Forms control that no package registry serves. It has only the members the designers
' and the code use. It draws the orb, the tabs, the active tab's panels with their captions and
' the panels' buttons; a mouse click chooses a tab (ActiveChanged), a button or a panel's own
' area (Click), or opens the orb's drop-down, whose menu items raise Click.
Namespace Global.System.Windows.Forms

    Public Enum RibbonTheme
        Blue
    End Enum

    Public Enum RibbonOrbStyle
        Office_2010
    End Enum

    Public Enum RibbonElementSizeMode
        Compact
    End Enum

    Public Class RibbonButton
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property SmallImage As Image
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' MaxSizeMode and SmallImage are only stored: this stub always lays a button out large,
        ''' with Image above its text, while the imitated ribbon uses the size mode to draw smaller
        ''' buttons with SmallImage.
        ''' </summary>
        Public Property MaxSizeMode As RibbonElementSizeMode
        Friend Bounds As Rectangle
        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonColorChooser
        Inherits RibbonButton
        ''' <summary>
        ''' The chosen colour is kept but never drawn in this stub, whereas the imitated ribbon
        ''' paints it as a coloured bar on the button.
        ''' </summary>
        Public Property Color As Color
    End Class

    Public Class RibbonOrbMenuItem
        Inherits RibbonButton
    End Class

    Public Class RibbonPanel
        Public Property Text As String = ""
        Public ReadOnly Property Items As New List(Of RibbonButton)
        Friend Bounds As Rectangle
        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonTab
        Public Property Text As String = ""
        Public ReadOnly Property Panels As New List(Of RibbonPanel)
        Friend Bounds As Rectangle
        Public Event ActiveChanged As EventHandler

        Friend Sub RaiseActiveChanged()
            RaiseEvent ActiveChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property DropDownButtonVisible As Boolean = True
        Public ReadOnly Property Items As New List(Of RibbonButton)
    End Class

    ' The orb's drop-down: a list of menu items shown over the form below the orb.
    Public Class RibbonOrbDropDown
        Inherits Control

        ''' <summary>
        ''' BorderRoundness is ignored here, and the drop-down is always a square-cornered white box
        ''' with a fixed border colour, unlike the imitated ribbon, which rounds the corners by this
        ''' value.
        ''' </summary>
        Public Property BorderRoundness As Integer
        Public ReadOnly Property MenuItems As New List(Of RibbonButton)

        Public Sub New()
            Visible = False
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
        End Sub

        Friend Sub Arrange()
            Dim y = 4
            For Each item In MenuItems.Where(Function(i) i.Visible)
                item.Bounds = New Rectangle(4, y, Width - 8, 36)
                y += 38
            Next
        End Sub

        ' Grows to show every visible item as Arrange lays them out: one 38-pixel row each, as wide
        ' as the widest text beside its 40-pixel image column.
        Friend Sub FitItems()
            Dim shown = MenuItems.Where(Function(i) i.Visible).ToList()
            Dim textWidth = shown.Select(Function(i) TextRenderer.MeasureText(i.Text, Font).Width).DefaultIfEmpty(0).Max()
            Size = New Drawing.Size(Math.Max(Width, Math.Max(160, textWidth + 56)), Math.Max(Height, 38 * shown.Count + 6))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Arrange()
            e.Graphics.Clear(Color.White)
            e.Graphics.DrawRectangle(Pens.SteelBlue, 0, 0, Width - 1, Height - 1)
            For Each item In MenuItems.Where(Function(i) i.Visible)
                Dim r = item.Bounds
                If item.Image IsNot Nothing Then e.Graphics.DrawImage(item.Image, r.X + 2, r.Y + 2, 32, 32)
                TextRenderer.DrawText(e.Graphics, item.Text, Font, New Rectangle(r.X + 40, r.Y, r.Width - 40, r.Height), Color.Black, TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Arrange()
            Dim item = MenuItems.FirstOrDefault(Function(i) i.Visible AndAlso i.Bounds.Contains(e.Location))
            If item Is Nothing Then Return
            Hide()
            item.RaiseClick()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Hide()
        End Sub
    End Class

    Public Class Ribbon
        Inherits Control

        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public ReadOnly Property OrbDropDown As New RibbonOrbDropDown
        ''' <summary>
        ''' The quick access toolbar and its items are stored but never drawn or clicked in this
        ''' stub, unlike the imitated ribbon, which shows the visible toolbar's items on the ribbon.
        ''' </summary>
        Public ReadOnly Property QuickAcessToolbar As New RibbonQuickAccessToolbar
        Public Property OrbImage As Image
        Public Property OrbStyle As RibbonOrbStyle
        Public Property OrbVisible As Boolean = True
        ''' <summary>
        ''' ThemeColor and OrbStyle are kept but never read: OnPaint uses fixed colours and a plain
        ''' orb, whereas the imitated ribbon repaints itself in the chosen theme and orb style.
        ''' </summary>
        Public Property ThemeColor As RibbonTheme
        Public Property TabsMargin As New Padding(12, 26, 20, 0)
        Public Property RibbonTabFont As New Font("Trebuchet MS", 9.0!)
        Public Property Minimized As Boolean
        Friend OrbBounds As Rectangle
        Private active As RibbonTab
        Private pressed, hot As Object

        Public Sub New()
            Dock = DockStyle.Top
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Drawing.Size
            Get
                Return New Drawing.Size(200, 165)
            End Get
        End Property

        Private ReadOnly Property ActiveTab As RibbonTab
            Get
                If active Is Nothing OrElse Not Tabs.Contains(active) Then active = Tabs.FirstOrDefault()
                Return active
            End Get
        End Property

        ' Places the orb, the tabs, the active tab's panels and their visible buttons.
        Friend Sub Arrange()
            Dim tabHeight = RibbonTabFont.Height + 8
            Dim x = TabsMargin.Left
            OrbBounds = If(OrbVisible, New Rectangle(x, TabsMargin.Top, 56, tabHeight), Rectangle.Empty)
            If OrbVisible Then x += OrbBounds.Width + 4
            For Each t In Tabs
                t.Bounds = New Rectangle(x, TabsMargin.Top, TextRenderer.MeasureText(t.Text, RibbonTabFont).Width + 16, tabHeight)
                x += t.Bounds.Width + 2
            Next
            If ActiveTab Is Nothing Then Return
            Dim top = TabsMargin.Top + tabHeight + 3
            Dim bottom = Height - 4
            Dim caption = Font.Height + 4
            x = 4
            For Each p In ActiveTab.Panels
                Dim left = x
                x += 4
                For Each item In p.Items.Where(Function(i) i.Visible)
                    Dim w = Math.Max(44, TextRenderer.MeasureText(item.Text, Font).Width + 8)
                    item.Bounds = New Rectangle(x, top + 3, w, bottom - caption - top - 6)
                    x += w + 2
                Next
                x = Math.Max(x + 2, left + TextRenderer.MeasureText(p.Text, Font).Width + 12)
                p.Bounds = New Rectangle(left, top, x - left, bottom - top)
                x += 4
            Next
        End Sub

        Private Function HitTest(pt As Drawing.Point) As Object
            Arrange()
            If OrbBounds.Contains(pt) Then Return OrbDropDown
            Dim tab = Tabs.FirstOrDefault(Function(t) t.Bounds.Contains(pt))
            If tab IsNot Nothing OrElse ActiveTab Is Nothing OrElse Minimized Then Return tab
            For Each p In ActiveTab.Panels
                Dim item = p.Items.FirstOrDefault(Function(i) i.Visible AndAlso i.Bounds.Contains(pt))
                If item IsNot Nothing Then Return item
                If p.Bounds.Contains(pt) Then Return p
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Arrange()
            Dim g = e.Graphics
            Dim border As New Pen(Color.FromArgb(141, 178, 227))
            g.Clear(Color.FromArgb(213, 228, 242))
            If OrbVisible Then
                g.FillRectangle(New SolidBrush(Color.FromArgb(25, 90, 170)), OrbBounds)
                If OrbImage IsNot Nothing Then g.DrawImage(OrbImage, OrbBounds.X + (OrbBounds.Width - OrbBounds.Height) \ 2, OrbBounds.Y, OrbBounds.Height, OrbBounds.Height)
            End If
            For Each t In Tabs
                If t Is ActiveTab Then
                    g.FillRectangle(New SolidBrush(Color.FromArgb(240, 245, 251)), t.Bounds.X, t.Bounds.Y, t.Bounds.Width, t.Bounds.Height + 4)
                    g.DrawRectangle(border, t.Bounds.X, t.Bounds.Y, t.Bounds.Width, t.Bounds.Height + 3)
                ElseIf t Is hot Then
                    g.FillRectangle(New SolidBrush(Color.FromArgb(232, 240, 250)), t.Bounds)
                End If
                TextRenderer.DrawText(g, t.Text, RibbonTabFont, t.Bounds, Color.FromArgb(21, 66, 139), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            If ActiveTab Is Nothing OrElse Minimized Then Return
            Dim area As New Rectangle(0, ActiveTab.Bounds.Bottom + 3, Width - 1, Height - ActiveTab.Bounds.Bottom - 4)
            g.FillRectangle(New SolidBrush(Color.FromArgb(240, 245, 251)), area)
            g.DrawRectangle(border, area)
            Dim caption = Font.Height + 4
            For Each p In ActiveTab.Panels
                Dim captionBounds As New Rectangle(p.Bounds.X, p.Bounds.Bottom - caption, p.Bounds.Width, caption)
                g.FillRectangle(New SolidBrush(If(p Is hot, Color.FromArgb(214, 230, 248), Color.FromArgb(200, 219, 243))), captionBounds)
                g.DrawRectangle(border, p.Bounds)
                TextRenderer.DrawText(g, p.Text, Font, captionBounds, Color.FromArgb(21, 66, 139), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                For Each item In p.Items.Where(Function(i) i.Visible)
                    Dim r = item.Bounds
                    If item Is hot Then g.FillRectangle(New SolidBrush(If(item Is pressed, Color.FromArgb(255, 189, 105), Color.FromArgb(255, 226, 148))), r)
                    If item.Image IsNot Nothing Then g.DrawImage(item.Image, r.X + (r.Width - 32) \ 2, r.Y + 2, 32, 32)
                    TextRenderer.DrawText(g, item.Text, Font, New Rectangle(r.X, r.Y + 36, r.Width, r.Height - 36), Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.WordBreak)
                Next
            Next
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim now = HitTest(e.Location)
            If now IsNot hot Then hot = now : Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            hot = Nothing
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Left Then pressed = HitTest(e.Location)
            Invalidate()
        End Sub

        ' A press and release on the same element chooses it.
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim chosen = HitTest(e.Location)
            Dim wasPressed = pressed
            pressed = Nothing
            Invalidate()
            If e.Button <> MouseButtons.Left OrElse chosen Is Nothing OrElse chosen IsNot wasPressed Then Return
            If TypeOf chosen Is RibbonTab Then
                If chosen Is ActiveTab Then Return
                active = chosen
                Invalidate()
                DirectCast(chosen, RibbonTab).RaiseActiveChanged()
            ElseIf TypeOf chosen Is RibbonButton Then
                DirectCast(chosen, RibbonButton).RaiseClick()
            ElseIf TypeOf chosen Is RibbonPanel Then
                DirectCast(chosen, RibbonPanel).RaiseClick()
            ElseIf OrbDropDown.Visible Then
                OrbDropDown.Hide()
            ElseIf OrbDropDown.Enabled AndAlso Parent IsNot Nothing Then
                If OrbDropDown.Parent IsNot Parent Then Parent.Controls.Add(OrbDropDown)
                OrbDropDown.Location = New Drawing.Point(Left + OrbBounds.Left, Top + OrbBounds.Bottom)
                OrbDropDown.FitItems()
                OrbDropDown.Show()
                OrbDropDown.BringToFront()
                OrbDropDown.Arrange()
                OrbDropDown.Focus()
            End If
        End Sub
    End Class

End Namespace
