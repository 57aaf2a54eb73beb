Public Class login

    ' The user name of the login, read by Form1 as the creator of the records it saves.
    Public username As String

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Using con As New OleDb.OleDbConnection(My.Settings.DatabaseConnectionString)
            Dim cmd As New OleDb.OleDbCommand("SELECT COUNT(*) FROM tbl_user WHERE username = ? AND [password] = ?", con)
            cmd.Parameters.AddWithValue("@username", txtUsername.Text)
            cmd.Parameters.AddWithValue("@password", txtPassword.Text)
            con.Open()
            If CInt(cmd.ExecuteScalar()) > 0 Then
                username = txtUsername.Text
                ' This window stays, hidden, for main, Form1 and Form10 to read; closing main closes it.
                Me.Hide()
                main.Show()
            Else
                MsgBox("Wrong user name or password.")
            End If
        End Using
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
