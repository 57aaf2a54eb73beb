' The start: the login window, main and the lists main's menu opens.
Public Class StartTests
    Implements IDisposable

    ' The program's default form instances, as its own code names them.
    Private Shared ReadOnly Forms As WindowsApplication5.My.MyProject.MyForms = WindowsApplication5.My.MyProject.Forms

    Private ReadOnly folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "start-" & Guid.NewGuid().ToString("N"))).FullName

    ' Logs in through the login window as a user would; returns the messages it showed.
    Friend Shared Function LogIn(user As String, password As String) As List(Of String)
        Dim f = Forms.login
        f.Show()
        f.txtUsername.Text = user
        f.txtPassword.Text = password
        Return UI.Answering(Sub() f.btnLogin.PerformClick())
    End Function

    ' A copy of the database beside the tests as |DataDirectory|.
    Public Sub New()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database.accdb"), IO.Path.Combine(folder, "Database.accdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Forms.login.Close()
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        IO.Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub StartingAccountOpensMainWithItsName()
        Assert.Empty(LogIn("admin", "admin"))
        Assert.False(Forms.login.Visible)
        Assert.Equal("admin", Forms.login.username)
        Assert.True(Forms.main.Visible)
        Assert.Equal("Logged in as:", Forms.main.Label1.Text)
        Assert.Equal("admin", Forms.main.Label2.Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordKeepsTheLoginWindow()
        Assert.Single(LogIn("admin", "wrong"))
        Assert.True(Forms.login.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of main)())
    End Sub

    ' Each of main's list items opens its window, listing a row put in the database.
    <Fact>
    Public Sub MenuOpensTheListsWithTheDatabaseRows()
        Dim customers As New DatabaseDataSet2.CustomersDataTable()
        Dim invoices As New DatabaseDataSet1.InvoicesDataTable()
        Dim accounts As New DatabaseDataSet.tbl_userDataTable()
        customers.Rows.Add(Nothing, "Beta Trade")
        invoices.Rows.Add(Nothing, "INV-9002")
        accounts.Rows.Add("tester", "secret")
        Call New DatabaseDataSet2TableAdapters.CustomersTableAdapter().Update(customers)
        Call New DatabaseDataSet1TableAdapters.InvoicesTableAdapter().Update(invoices)
        Call New DatabaseDataSetTableAdapters.tbl_userTableAdapter().Update(accounts)
        LogIn("admin", "admin")
        Forms.main.ZoznamZákazníkovToolStripMenuItem.PerformClick()
        Forms.main.TržbyToolStripMenuItem.PerformClick()
        Forms.main.ZoznamUžívateľovToolStripMenuItem.PerformClick()
        Assert.True(Lists(Forms.customers.DataGridView1, "Beta Trade"))
        Assert.True(Lists(Forms.income.DataGridView1, "INV-9002"))
        Assert.True(Lists(Forms.users.DataGridView1, "tester"))
    End Sub

    Private Shared Function Lists(grid As DataGridView, text As String) As Boolean
        Return grid.Visible AndAlso grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) text.Equals(c.Value)))
    End Function

    <Fact>
    Public Sub ExitClosesMainAndEndsTheProgram()
        LogIn("admin", "admin")
        Dim m = Forms.main, l = Forms.login
        m.SkladToolStripMenuItem.PerformClick()
        Dim f1 = Forms.Form1
        m.ExitToolStripMenuItem.PerformClick()
        Assert.True(m.IsDisposed)
        Assert.True(l.IsDisposed)
        ' An open Form1 is closed too, not left to a finalizer after the display is gone.
        Assert.True(f1.IsDisposed)
    End Sub
End Class
