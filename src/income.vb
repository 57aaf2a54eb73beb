''' <summary>
''' On load, reads every row of the Invoices table into the form's dataset.
''' </summary>
Public Class income

    Private Sub income_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.InvoicesTableAdapter.Fill(Me.DatabaseDataSet1.Invoices)
    End Sub
End Class
