''' <summary>
''' Main window after login: it shows the logged-in username, opens the other windows from its menu,
''' and on closing closes every other open form.
''' </summary>
Public Class main

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the other open windows, the hidden login (the program's main form) too: the program ends.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f IsNot Me Then f.Close()
        Next
    End Sub

    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads the name from the login form's default instance, so the login form must stay
        ' loaded (hidden, not closed) until this runs.
        Label2.Text = login.txtUsername.Text
    End Sub

    Private Sub ZoznamZákazníkovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZoznamZákazníkovToolStripMenuItem.Click
        ' These menu handlers show default form instances, so repeated clicks bring back the same
        ' window rather than creating new ones.
        customers.Show()
    End Sub

    Private Sub TržbyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TržbyToolStripMenuItem.Click
        income.Show()
    End Sub

    Private Sub ZoznamUžívateľovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZoznamUžívateľovToolStripMenuItem.Click
        users.Show()

    End Sub

    Private Sub SkladToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SkladToolStripMenuItem.Click
        Form1.Show()
    End Sub
End Class
