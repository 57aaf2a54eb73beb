''' <summary>
''' On load, reads every row of the Customers table into the form's dataset.
''' </summary>
Public Class customers

    Private Sub customers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.DatabaseDataSet2.Customers)
    End Sub
End Class
