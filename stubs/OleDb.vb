' Stand-in for the ACE OLE DB provider (Microsoft.ACE.OLEDB.12.0) behind System.Data.OleDb, whose
' classes Mono leaves unimplemented. Compiled into the program, these classes take the place of
' Mono's. They hand the work to SQLite through Mono.Data.Sqlite: Data Source names an SQLite file
' (the build makes Database.accdb, one such file), and the SQL text goes to SQLite as it stands.
' Only the members the program calls are here.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits ComponentModel.Component

        Friend ReadOnly Engine As New SqliteConnection()

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Engine.State
            End Get
        End Property

        ' |DataDirectory| is the folder the application domain's "DataDirectory" names, else the
        ' program's folder, and a backslash separates folders. A file that is not there is an
        ' error, as with ACE, where SQLite would make a new empty database.
        Public Sub Open()
            Dim builder As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim path As String = If(builder.ContainsKey("Data Source"), CStr(builder("Data Source")), "")
            Dim folder As String = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)
            path = path.Replace("\"c, IO.Path.DirectorySeparatorChar).Replace("|DataDirectory|", folder.TrimEnd(IO.Path.DirectorySeparatorChar))
            If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.", Nothing)
            Engine.ConnectionString = "Data Source=" & path
            Try
                Engine.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Sub Close()
            Engine.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Engine.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits ComponentModel.Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using command = ToEngine()
                Return Run(Function() command.ExecuteNonQuery())
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using command = ToEngine()
                Return Run(Function() command.ExecuteScalar())
            End Using
        End Function

        ' OLE DB binds the parameters by position, whatever their names: the n-th value added goes
        ' to the n-th ? or @name in the text (string literals and [names] aside), so it is handed to
        ' SQLite under that placeholder's name, or nameless for a ?.
        Friend Function ToEngine() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Engine)
            Dim n As Integer = 0
            For Each token As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(CommandText, "'[^']*'|""[^""]*""|\[[^\]]*\]|(\?|@\w+)")
                If token.Groups(1).Success AndAlso n < Parameters.Count Then
                    command.Parameters.Add(New SqliteParameter(If(token.Value = "?", Nothing, token.Value), Parameters(n)))
                    n += 1
                End If
            Next
            Return command
        End Function
    End Class

    ' The values of a command's parameters, in the order they were added; OLE DB ignores the names.
    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Add(value)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Friend ReadOnly Engine As New SqliteDataAdapter()
        Private ReadOnly connection As OleDbConnection

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            connection = selectConnection
            Engine.SelectCommand = New OleDbCommand(selectCommandText, selectConnection).ToEngine()
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return Connected(Function() Engine.Fill(dataTable))
        End Function

        ' Writes the table's added, changed and deleted rows, through the commands an
        ' OleDbCommandBuilder made for this adapter.
        Public Function Update(dataTable As DataTable) As Integer
            Return Connected(Function() Engine.Update(dataTable))
        End Function

        ' A closed connection is opened for the work and closed again; an open one stays open. The
        ' select statement is let go after the work, as ACE's is: SQLite keeps the file open while
        ' a statement of the connection is prepared, even after the connection's Close.
        Private Function Connected(work As Func(Of Integer)) As Integer
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Return Run(work)
            Finally
                Dim used As SqliteCommand = Engine.SelectCommand
                Engine.SelectCommand = CType(used.Clone(), SqliteCommand)
                used.Dispose()
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

    ' Makes the adapter's insert, update and delete commands from its select command's table.
    Public Class OleDbCommandBuilder
        Inherits ComponentModel.Component

        Private ReadOnly engine As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            engine = New SqliteCommandBuilder(adapter.Engine)
        End Sub
    End Class

    Public Class OleDbException
        Inherits Common.DbException

        Friend Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    Friend Module OleDbEngine
        ' Every error of the engine reaches the program as an OleDbException with its message.
        Function Run(Of T)(work As Func(Of T)) As T
            Try
                Return work()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Module
End Namespace
