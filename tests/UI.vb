' Test helper: runs a click that opens modal windows (message boxes, file dialogs, print
' previews) and answers each as it appears: a Windows Forms timer started before the click still
' ticks inside the modal loop.
Friend Module UI

    ' The texts of the message boxes and the titles of the other modal windows seen.
    Friend Function Answering(click As Action, Optional fileName As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 150}
        AddHandler timer.Tick,
            Sub()
                ' The newest modal window first: a message box that a dialog opened is answered first.
                For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                    If Not f.Modal Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        ' A question (a save dialog's "overwrite it?") is answered OK.
                        seen.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        Dim buttons = Descendants(f).OfType(Of Button)().ToList()
                        If buttons.Count < 2 Then f.Close() Else buttons.First(Function(b) b.Text = "OK").PerformClick()
                    ElseIf f.GetType().Name = "DialogForm" Then
                        seen.Add(f.Text)
                        Dim all = Descendants(f)
                        If fileName Is Nothing Then
                            all.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                        Else
                            all.OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.Enabled AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                            ' Clicked after this tick, so that a message box it opens meets the next tick.
                            Dim ok = all.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save")
                            f.BeginInvoke(New MethodInvoker(AddressOf ok.PerformClick))
                        End If
                    Else
                        seen.Add(f.Text)
                        f.Close()
                    End If
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ' Clicks a ribbon's tab, panel, button or orb menu item as the mouse does: a left press and
    ' release at its middle (a panel in its caption; an orb menu item after a click on the orb).
    Friend Sub ClickRibbon(ribbon As Ribbon, element As Object)
        ribbon.Arrange()
        If TypeOf element Is RibbonOrbMenuItem Then
            Press(ribbon, ribbon.OrbBounds)
            ribbon.OrbDropDown.Arrange()
            Press(ribbon.OrbDropDown, CType(element, RibbonButton).Bounds)
        ElseIf TypeOf element Is RibbonTab Then
            Press(ribbon, CType(element, RibbonTab).Bounds)
        ElseIf TypeOf element Is RibbonPanel Then
            Dim b = CType(element, RibbonPanel).Bounds
            Press(ribbon, New Rectangle(b.X + 1, b.Bottom - 4, 2, 2))
        Else
            Press(ribbon, CType(element, RibbonButton).Bounds)
        End If
    End Sub

    ' Raises a control's protected On<Event>, as a click or double-click of the mouse does.
    Friend Sub Raise(c As Control, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Friend Sub Press(c As Control, r As Rectangle)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Next
    End Sub

    Friend Function Descendants(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Descendants(c))
        Next
        Return all
    End Function

    ' Runs SQL on a database file through the sqlite3 tool; returns what it prints.
    Friend Function Sql(database As String, statements As String) As String
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & database & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        p.StandardInput.Write(statements)
        p.StandardInput.Close()
        Dim output = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return output
    End Function
End Module
