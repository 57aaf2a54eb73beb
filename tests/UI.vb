Imports System.Reflection

' Test helper: runs a click that opens modal windows (message boxes, file dialogs, print
' previews) and answers each as it appears, as ../shared/MONO.md tells.
Friend Module UI

    ' The texts of the message boxes and the titles of the other modal windows seen.
    Friend Function Answering(click As Action, Optional fileName As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 150}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        seen.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        f.Close()
                    ElseIf f.GetType().Name = "DialogForm" Then
                        seen.Add(f.Text)
                        Dim all = Descendants(f)
                        If fileName Is Nothing Then
                            all.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                        Else
                            all.OfType(Of ComboBox)().First(Function(c) c.Visible AndAlso c.Enabled AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                            all.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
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

    Friend Function Descendants(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Descendants(c))
        Next
        Return all
    End Function
End Module
