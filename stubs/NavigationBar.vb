' Stand-in for the third-party Office-style navigation bar control (namespace
' Guifreaks.NavigationBar) that Form1 uses and that no package registry serves. Written from
' Form1's use of it: NaviBar, NaviBand, NaviGroup and NaviLayoutStyle, with only the members
' Form1 and its designer need.
'
' A designer builds a bar like this (bands and groups are plain containers):
'   Me.NaviBar9.Controls.Add(Me.NaviBand33)          ' one button per band, in the order added
'   Me.NaviBar9.Controls.Add(Me.NaviBand34)
'   Me.NaviBar9.ActiveBand = Me.NaviBand33           ' else the first band added is active
'   Me.NaviBar9.Dock = DockStyle.Left : Me.NaviBar9.Width = 200
'   Me.NaviBand33.Text = "Main"                      ' caption of the band and of its button
'   Me.NaviBand33.Controls.Add(Me.NaviGroup3)        ' the bar places and sizes its bands
'   Me.NaviGroup3.Text = "Navigation"                ' caption drawn at the group's top
'   Me.NaviGroup3.Dock = DockStyle.Top : Me.NaviGroup3.Height = 250   (or DockStyle.Fill)
'   Me.NaviGroup3.Controls.Add(Me.TreeView9) : Me.TreeView9.Dock = DockStyle.Fill
' Pressing a band's button makes the band active and raises the band's Click.

Namespace Global.Guifreaks.NavigationBar

    Public Enum NaviLayoutStyle
        Office2003Blue
        Office2003Green
        Office2003Silver
        Office2007Blue
        Office2007Black
        Office2007Silver
    End Enum

    ''' <summary>A bar that shows the active band above one button for each band.</summary>
    Public Class NaviBar
        Inherits Control

        Private Const HeaderHeight As Integer = 26
        Private Const ButtonHeight As Integer = 30
        Private ReadOnly bands As New List(Of NaviBand)
        Private ReadOnly buttons As New List(Of Button)
        Private active As NaviBand
        Private style As NaviLayoutStyle = NaviLayoutStyle.Office2007Blue
        Friend HeaderColor, ButtonColor, ActiveColor, CaptionColor As Color

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            ApplyStyle()
        End Sub

        Public Property ActiveBand As NaviBand
            Get
                Return active
            End Get
            Set(value As NaviBand)
                active = value
                For Each band In bands
                    band.Visible = band Is active
                Next
                ApplyStyle()
            End Set
        End Property

        Public Property LayoutStyle As NaviLayoutStyle
            Get
                Return style
            End Get
            Set(value As NaviLayoutStyle)
                style = value
                ApplyStyle()
            End Set
        End Property

        ' Background, header, button, active button and caption text colours of each style.
        Private Sub ApplyStyle()
            Dim c() As Integer
            Select Case style
                Case NaviLayoutStyle.Office2003Blue : c = {&HE3EFFF, &H3B65B0, &HC4DBF9, &HFFD58C, &HFFFFFF}
                Case NaviLayoutStyle.Office2003Green : c = {&HF2F5E4, &H748A4E, &HD6DFB8, &HFFD58C, &HFFFFFF}
                Case NaviLayoutStyle.Office2003Silver : c = {&HEEEEF4, &H7C7B99, &HDCDCE6, &HFFD58C, &HFFFFFF}
                Case NaviLayoutStyle.Office2007Black : c = {&H9A9A9A, &H202020, &H6E6E6E, &HF2B43C, &HFFFFFF}
                Case NaviLayoutStyle.Office2007Silver : c = {&HE7E9EE, &HA3A8B3, &HD0D4DB, &HFFE08A, &H202020}
                Case Else : c = {&HD5E4F2, &H6593CF, &HBFD6F0, &HFFE08A, &H15428B}
            End Select
            BackColor = Color.FromArgb(&HFF000000 Or c(0))
            HeaderColor = Color.FromArgb(&HFF000000 Or c(1))
            ButtonColor = Color.FromArgb(&HFF000000 Or c(2))
            ActiveColor = Color.FromArgb(&HFF000000 Or c(3))
            CaptionColor = Color.FromArgb(&HFF000000 Or c(4))
            For i = 0 To buttons.Count - 1
                buttons(i).BackColor = If(bands(i) Is active, ActiveColor, ButtonColor)
                buttons(i).ForeColor = If(style = NaviLayoutStyle.Office2007Black AndAlso bands(i) IsNot active, Color.White, Color.Black)
            Next
            Invalidate(True)
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim band = TryCast(e.Control, NaviBand)
            If band Is Nothing Then Return
            Dim b As New Button With {.FlatStyle = FlatStyle.Flat, .Text = band.Text, .TextAlign = ContentAlignment.MiddleLeft}
            AddHandler b.Click, Sub() band.Press()
            AddHandler band.TextChanged, Sub()
                                             b.Text = band.Text
                                             Invalidate()
                                         End Sub
            bands.Add(band)
            buttons.Add(b)
            Controls.Add(b)
            ActiveBand = If(active, band)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim top = Height - ButtonHeight * buttons.Count
            For Each b In buttons
                b.SetBounds(0, top, Width, ButtonHeight)
                top += ButtonHeight
            Next
            For Each band In bands
                band.SetBounds(0, HeaderHeight, Width, Math.Max(0, Height - HeaderHeight - ButtonHeight * buttons.Count))
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using brush As New SolidBrush(HeaderColor), ink As New SolidBrush(CaptionColor), f As New Font(Font, FontStyle.Bold)
                e.Graphics.FillRectangle(brush, 0, 0, Width, HeaderHeight)
                If active IsNot Nothing Then e.Graphics.DrawString(active.Text, f, ink, 6, 6)
            End Using
        End Sub

    End Class

    ''' <summary>A band of a NaviBar: its Text is the caption; it holds NaviGroups and other controls.</summary>
    Public Class NaviBand
        Inherits Panel

        ' The band's button was pressed: the band becomes active and raises its Click.
        Friend Sub Press()
            Dim bar = TryCast(Parent, NaviBar)
            If bar IsNot Nothing Then bar.ActiveBand = Me
            OnClick(EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>A captioned container inside a band, holding a TreeView or a CheckedListBox.</summary>
    Public Class NaviGroup
        Inherits Panel

        Private Const CaptionHeight As Integer = 22

        Public Sub New()
            Padding = New Padding(1, CaptionHeight, 1, 1)
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim bar As Control = Parent
            Do While bar IsNot Nothing AndAlso TypeOf bar IsNot NaviBar
                bar = bar.Parent
            Loop
            Dim header = If(bar Is Nothing, SystemColors.ControlDark, DirectCast(bar, NaviBar).HeaderColor)
            Dim caption = If(bar Is Nothing, SystemColors.ControlText, DirectCast(bar, NaviBar).CaptionColor)
            Using brush As New SolidBrush(header), ink As New SolidBrush(caption), pen As New Pen(header)
                e.Graphics.FillRectangle(brush, 0, 0, Width, CaptionHeight)
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                e.Graphics.DrawString(Text, Font, ink, 4, 4)
            End Using
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

    End Class

End Namespace
