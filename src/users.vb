''' <summary>
''' On load, reads every row of the tbl_user table into the form's dataset.
''' </summary>
Public Class users

    Private Sub users_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Tbl_userTableAdapter.Fill(Me.DatabaseDataSet.tbl_user)
    End Sub
End Class
