' Form1's frame, through Form1 as main's Sklad opens it: the ways to its pages, the
' main page's personal tasks, the settings and admin zone pages, and its Load.
Public Class Form1FrameTests
    Implements IDisposable

    Private ReadOnly forms As WindowsApplication5.My.MyProject.MyForms = WindowsApplication5.My.MyProject.Forms
    Private ReadOnly f As Form1
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "form1-" & Guid.NewGuid().ToString("N"))).FullName
    Private ReadOnly database As String = Path.Combine(folder, "Database.accdb")

    ' A copy of the database as |DataDirectory|, with a record in each of the five tables; then the
    ' login, and Sklad in main's menu.
    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database.accdb"), database)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        UI.Sql(database, "INSERT INTO Customers (companyid, companyname) VALUES (3, 'Alfa Trade');" &
            "INSERT INTO Invoices (customerid, invoicenumber) VALUES (4, 'INV-4');" &
            "INSERT INTO Inventory (itemid, nameinventory) VALUES (5, 'Desk');" &
            "INSERT INTO Employees (employeeid, firstname, middlename, surname, jobposition) VALUES (6, 'Eva', 'Maria', 'Novak', 'Clerk');" &
            "INSERT INTO Expenses (expenseID, expense) VALUES (7, 'Rent');")
        StartTests.LogIn("admin", "admin")
        Forms.main.SkladToolStripMenuItem.PerformClick()
        f = Forms.Form1
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
            w.Close()
        Next
        Forms.login.Close()
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Directory.Delete(folder, True)
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return DirectCast(f.Controls.Find(name, True).Single(), T)
    End Function

    ' Shows the page that holds the control, so that the mouse can reach it.
    Private Sub Reach(page As Integer)
        f.tabControl1.SelectedIndex = page
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TreeNodeClickedOpensItsPage()
        For Each c In {("TreeView9", 0, "Expenses", 8), ("TreeView1", 1, "Graphs", 4), ("TreeView8", 7, "Customers", 1), ("TreeView2", 2, "Inventory", 3)}
            Reach(c.Item2)
            Dim tree = Find(Of TreeView)(c.Item1)
            Press(tree, tree.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = c.Item3).Bounds)
            Assert.Equal(c.Item4, f.tabControl1.SelectedIndex)
        Next
        ' A node chosen from code, not by the mouse, leaves the page alone.
        f.TreeView6.SelectedNode = f.TreeView6.Nodes(0)
        Assert.Equal(3, f.tabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub RibbonTabChosenOpensItsPage()
        For Each c In {(f.RibbonTab9, 4), (f.RibbonTab10, 6), (f.RibbonTab5, 8), (f.RibbonTab8, 0)}
            ClickRibbon(f.Ribbon1, c.Item1)
            Assert.Equal(c.Item2, f.tabControl1.SelectedIndex)
        Next
    End Sub

    <Fact>
    Public Sub NaviBand34OpensTheExpensesPage()
        Dim bar = Find(Of NaviBar)("NaviBar9")
        bar.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Expenses").PerformClick()
        Assert.Equal(8, f.tabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CheckedListBox6SelectionOpensItsPage()
        Reach(5)
        Dim list = Find(Of CheckedListBox)("CheckedListBox6")
        Press(list, list.GetItemRectangle(list.Items.IndexOf("Inventory")))
        Assert.Equal(3, f.tabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub MenuItemsOpenTheUsersAndSettingsPages()
        f.ShowSettingsToolStripMenuItem.PerformClick()
        Assert.Equal(7, f.tabControl1.SelectedIndex)
        f.ZoznamUžívateľovToolStripMenuItem.PerformClick()
        Assert.Equal(6, f.tabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ComboBox1SetsTheMainBarsStyle()
        Dim bar = Find(Of NaviBar)("NaviBar9")
        Dim combo = Find(Of ComboBox)("ComboBox1")
        combo.SelectedItem = "Office 2003 Green"
        Assert.Equal(NaviLayoutStyle.Office2003Green, bar.LayoutStyle)
        ' The styles without a case leave the bar as it is.
        combo.SelectedItem = "Office 2010"
        Assert.Equal(NaviLayoutStyle.Office2003Green, bar.LayoutStyle)
    End Sub

    ' New proposes one past the highest id, not the row count, which here is the id after 1.
    <Fact>
    Public Sub NewProposesTheIdPastTheHighest()
        Reach(1)
        f.Button59.PerformClick()
        f.Button50.PerformClick()
        Assert.Equal("4", f.TextBox20.Text)
        Reach(3)
        f.Button63.PerformClick()
        f.Button55.PerformClick()
        Assert.Equal("6", f.TextBox25.Text)
    End Sub

    ' Save new with the database path box empty reports the error, page after page.
    <Fact>
    Public Sub SaveNewWithNoDatabasePathReportsTheError()
        f.TextBox85.Clear()
        For Each p In {(1, f.Button36), (2, f.Button38), (3, f.Button40), (8, f.Button44)}
            Reach(p.Item1)
            Dim seen = Answering(Sub() p.Item2.PerformClick())
            Assert.NotEmpty(seen)
            Assert.All(seen, Sub(s) Assert.StartsWith("Could not find file", s))
        Next
    End Sub

    ' A double-click on a row with empty cells (those the SQL above leaves out) fills the fields
    ' and opens the window with them, without the previous employee's photo; on a grid with no
    ' rows it does nothing.
    <Fact>
    Public Sub DoubleClickOnARowWithEmptyCellsOpensItsWindow()
        Forms.Form11.PictureBox4.Image = New Bitmap(2, 2)
        For Each p In {(3, f.Button63, f.DataGridView3, "TextBox24", "Desk", CType(Forms.Form10, Form)),
                       (5, f.Button65, f.DataGridView4, "TextBox92", "Eva", Forms.Form11),
                       (8, f.Button66, f.DataGridView5, "TextBox29", "Rent", Forms.Form12)}
            Reach(p.Item1)
            p.Item2.PerformClick()
            Raise(p.Item3, "OnDoubleClick", EventArgs.Empty)
            Assert.True(p.Item6.Visible)
            Assert.Equal(p.Item5, p.Item6.Controls.Find(p.Item4, True).Single().Text)
        Next
        Assert.Equal("", f.TextBox23.Text & f.TextBox75.Text & f.TextBox39.Text)
        Assert.Null(Forms.Form11.PictureBox4.Image)

        ' DataGridView7 fills Form7 from DataGridView3's current row.
        Raise(f.DataGridView7, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal("Desk", Forms.Form7.TextBox24.Text)
        Assert.Equal("", Forms.Form7.TextBox18.Text)

        For Each grid In {f.DataGridView2, f.DataGridView3, f.DataGridView5}
            grid.DataSource = Nothing
            Raise(grid, "OnDoubleClick", EventArgs.Empty)
        Next
    End Sub

    <Fact>
    Public Sub TasksSavedHoldWhatRemains()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            Dim text = Find(Of TextBox)("TextBox79"), tasks = Find(Of CheckedListBox)("CheckedListBox9")
            For Each task In {"Call the bank", "Order paper"}
                text.Text = task
                f.Button2.PerformClick()
            Next
            tasks.SelectedIndex = 0
            f.Button29.PerformClick()
            Assert.Equal({"Personal Tasks saved"}, Answering(Sub() f.Button1.PerformClick()))
            Using r As New BinaryReader(File.OpenRead("C:\ch.txt"))
                Assert.Equal("Order paper", r.ReadString())
                Assert.False(r.ReadBoolean())
                Assert.Equal(r.BaseStream.Length, r.BaseStream.Position)
            End Using
            ' In a folder where no file can be made, the save says why.
            Environment.CurrentDirectory = "/proc"
            Assert.DoesNotContain("Personal Tasks saved", Assert.Single(Answering(Sub() f.Button1.PerformClick())))
        Finally
            Environment.CurrentDirectory = before
        End Try
    End Sub

    ' Button58 stores the picked file's path in that file's Dbpath; cancelled, it stores nothing.
    <Fact>
    Public Sub Button58StoresThePickedPathInDbpathAndNothingWhenCancelled()
        Reach(7)
        Assert.Equal({"Open"}, Answering(Sub() Find(Of Button)("Button58").PerformClick()))
        Assert.Equal("", UI.Sql(database, "SELECT path1 FROM Dbpath WHERE dbid = '1';"))
        Dim seen = Answering(Sub() Find(Of Button)("Button58").PerformClick(), database)
        Assert.Equal("Updated Successfully!", seen.Last())
        Assert.Equal(database, UI.Sql(database, "SELECT path1 FROM Dbpath WHERE dbid = '1';"))
    End Sub

    <Fact>
    Public Sub Button67LoadsTheEmployeesAndACellClickFillsTheAdminFields()
        UI.Sql(database, "UPDATE Employees SET accessright = 'Administrator', username = 'eva', password = 'secret' WHERE employeeid = 6;")
        Reach(6)
        f.Button67.PerformClick()
        Dim grid = f.DataGridView6
        Assert.Equal("Novak", grid.Item(3, 0).Value)
        Press(grid, grid.GetCellDisplayRectangle(2, 0, False))
        Assert.Equal({"6", "Eva", "Maria", "Novak", "Clerk"}, {f.TextBox63.Text, f.TextBox49.Text, f.TextBox48.Text, f.TextBox47.Text, f.TextBox44.Text})
        Assert.Equal({"Administrator", "eva", "secret"}, {f.ComboBox13.Text, f.TextBox66.Text, f.TextBox67.Text})
    End Sub

    ' The orb's Exit, reached by the mouse, closes every window. Mono's Application.Exit also
    ' leaves a quit that ends the next message loop: DoEvents takes it here, so that later modal
    ' dialogs still run.
    <Fact>
    Public Sub OrbMenuExitClosesEveryWindow()
        Dim m = Forms.main, l = Forms.login
        ClickRibbon(f.Ribbon1, f.RibbonOrbMenuItem1)
        Assert.True(f.IsDisposed)
        Assert.True(m.IsDisposed)
        Assert.True(l.IsDisposed)
        Assert.Empty(Application.OpenForms)
        Application.DoEvents()
        Assert.Equal({"Personal Tasks saved"}, Answering(Sub() MsgBox("Personal Tasks saved")))
    End Sub

    <Fact>
    Public Sub LoadFillsTheTypedTablesFromTheDatabase()
        Assert.Equal("Alfa Trade", f.DatabaseDataSet2.Customers.Rows(0)("companyname"))
        Assert.Equal("INV-4", f.DatabaseDataSet1.Invoices.Rows(0)("invoicenumber"))
        Assert.Equal("Desk", f.DatabaseDataSet7.Inventory.Rows(0)("nameinventory"))
        Assert.Equal("Novak", f.DatabaseDataSet5.Employees.Rows(0)("surname"))
        Assert.Equal("Rent", f.DatabaseDataSet6.Expenses.Rows(0)("expense"))
    End Sub
End Class
