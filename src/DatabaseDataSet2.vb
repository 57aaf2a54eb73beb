' The typed dataset of table Customers: CustomersTableAdapter fills it and writes it back.
Public Class DatabaseDataSet2
    Inherits DataSet

    Public ReadOnly Property Customers As New CustomersDataTable()

    Public Sub New()
        DataSetName = "DatabaseDataSet2"
        Tables.Add(Customers)
    End Sub

    Public Class CustomersDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Customers")
            Dim key As DataColumn = Columns.Add("companyid", GetType(Integer))
            key.AutoIncrement = True
            ' Seed and step of -1 number rows added in memory as -1, -2, -3 and so on, which keeps
            ' them apart from any key at or above zero.
            key.AutoIncrementSeed = -1
            key.AutoIncrementStep = -1
            PrimaryKey = {key}
            ' Each space-separated name becomes one String column, in this order; the joined
            ' pieces must keep single spaces, and a repeated name would make Columns.Add throw.
            For Each name As String In ("companyname title firstname middlename surname street city zipcode country " &
                    "telephone mobile website billingaccount gender maritalstatus noofemployees " &
                    "orders details").Split(" "c)
                Columns.Add(name)
            Next
        End Sub
    End Class
End Class
