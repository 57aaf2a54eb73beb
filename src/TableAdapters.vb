' The table adapters of the typed datasets. Each fills its table from the database table of the
' same name, in the file that My.Settings.DatabaseConnectionString names, and writes the table's
' added, changed and deleted rows back to it.
Public MustInherit Class TableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Set once by the subclass constructor and used as the FROM table of every select this adapter
    ''' builds.
    ''' </summary>
    Private ReadOnly tableName As String

    Protected Sub New(tableName As String)
        Me.tableName = tableName
    End Sub

    ''' <summary>
    ''' Builds a fresh adapter and connection on each call, so Fill and Update share no state and
    ''' each reads the connection setting anew.
    ''' </summary>
    Private Function NewAdapter() As OleDb.OleDbDataAdapter
        Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM " & tableName, New OleDb.OleDbConnection(My.Settings.DatabaseConnectionString))
        ' Never used again, but creating it gives the adapter insert, update and delete commands
        ' made from the select's table, which Update needs.
        Dim builder As New OleDb.OleDbCommandBuilder(adapter)
        Return adapter
    End Function

    Public Function Fill(dataTable As DataTable) As Integer
        ' Emptied first so that a repeated Fill replaces the loaded rows instead of adding them
        ' again.
        dataTable.Clear()
        Return NewAdapter().Fill(dataTable)
    End Function

    Public Function Update(dataTable As DataTable) As Integer
        ' Sends only the rows marked as added, changed or deleted, and returns how many were
        ' written.
        Return NewAdapter().Update(dataTable)
    End Function
End Class

Namespace DatabaseDataSetTableAdapters
    ''' <summary>
    ''' Each subclass only fixes the table name.
    ''' </summary>
    Public Class tbl_userTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("tbl_user")
        End Sub
    End Class
End Namespace

Namespace DatabaseDataSet1TableAdapters
    Public Class InvoicesTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Invoices")
        End Sub
    End Class
End Namespace

Namespace DatabaseDataSet2TableAdapters
    Public Class CustomersTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Customers")
        End Sub
    End Class
End Namespace

Namespace DatabaseDataSet5TableAdapters
    Public Class EmployeesTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Employees")
        End Sub
    End Class
End Namespace

Namespace DatabaseDataSet6TableAdapters
    Public Class ExpensesTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Expenses")
        End Sub
    End Class
End Namespace

Namespace DatabaseDataSet7TableAdapters
    Public Class InventoryTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("Inventory")
        End Sub
    End Class
End Namespace
