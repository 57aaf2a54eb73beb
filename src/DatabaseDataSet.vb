' The typed dataset of table tbl_user, the login's accounts: tbl_userTableAdapter fills it and
' writes it back.
Public Class DatabaseDataSet
    Inherits DataSet

    Public ReadOnly Property tbl_user As New tbl_userDataTable()

    Public Sub New()
        DataSetName = "DatabaseDataSet"
        Tables.Add(tbl_user)
    End Sub

    Public Class tbl_userDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("tbl_user")
            PrimaryKey = {Columns.Add("username")}
            Columns.Add("password")
        End Sub
    End Class
End Class
