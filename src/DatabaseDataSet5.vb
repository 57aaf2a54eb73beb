' The typed dataset of table Employees: EmployeesTableAdapter fills it and writes it back.
Public Class DatabaseDataSet5
    Inherits DataSet

    Public ReadOnly Property Employees As New EmployeesDataTable()

    Public Sub New()
        DataSetName = "DatabaseDataSet5"
        Tables.Add(Employees)
    End Sub

    Public Class EmployeesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Employees")
            ' employeeid is the only typed column; every column added by the loop below takes the
            ' default String type.
            Dim key As DataColumn = Columns.Add("employeeid", GetType(Integer))
            key.AutoIncrement = True
            ' With seed and step -1, the first new row gets -1 and the second -2, so in-memory
            ' keys stay below zero.
            key.AutoIncrementSeed = -1
            key.AutoIncrementStep = -1
            PrimaryKey = {key}
            ' The split order fixes the column order after employeeid; the string pieces join with
            ' single spaces, so every name is non-empty.
            For Each name As String In ("firstname middlename surname jobposition email country personalnumber " &
                    "businessnumber contractsince isactive contractofindefiniteduration " &
                    "endofcontract bruttoincome costpermonth managersname location department " &
                    "fulltimeparttime maritalstatus sex bankaccountnumber socialsecuritynumber " &
                    "pernamentaddress correspondenceaddress picture").Split(" "c)
                Columns.Add(name)
            Next
        End Sub
    End Class
End Class
