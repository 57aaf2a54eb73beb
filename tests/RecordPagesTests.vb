' Form1's Inventory, Employees and Expenses pages, worked through their own buttons on the
' database beside the tests. Each test deletes the rows it adds.
Public Class RecordPagesTests
    Implements IDisposable

    Private ReadOnly forms As WindowsApplication5.My.MyProject.MyForms = WindowsApplication5.My.MyProject.Forms
    ''' <summary>
    ''' Not ReadOnly, because InventoryRowIsFoundAndOpensForm10AndForm7 closes Form1 and points f at
    ''' the instance the menu opens next.
    ''' </summary>
    Private f As Form1

    Public Sub New()
        ' Unlike StartTests and Form1FrameTests, nothing is copied and DataDirectory is left
        ' alone, so each test must delete every row it adds.
        StartTests.LogIn("admin", "admin")
        forms.main.SkladToolStripMenuItem.PerformClick()
        f = forms.Form1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, since each Close removes a form from OpenForms while the
        ' loop runs.
        For Each w As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            w.Close()
        Next
        forms.login.Close()
    End Sub

    ' The cells of the grid's row whose first cell is id (Nothing where the database holds none).
    Private Shared Function Cells(g As DataGridView, id As String) As String()
        ' Single fails the test when no row has the id or several do; the grid's new-row line is
        ' skipped because its cells hold no record.
        Dim r = g.Rows.Cast(Of DataGridViewRow)().Single(Function(x) Not x.IsNewRow AndAlso CStr(x.Cells(0).Value) = id)
        ' DBNull is turned into Nothing before CStr, which would throw on it; other values come
        ' back as text, so a number 0 reads as "0".
        Return r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(IsDBNull(c.Value), Nothing, CStr(c.Value))).ToArray()
    End Function

    ' A small picture file, as the picture buttons pick.
    Private Shared Function Picture() As String
        ' A fixed name in the temp folder, so each call overwrites the same 8 by 8 blank bitmap;
        ' the Bitmap is disposed once saved, and only the file on disk is used.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "picture.bmp")
        Using b As New Bitmap(8, 8)
            b.Save(file, Imaging.ImageFormat.Bmp)
        End Using
        Return file
    End Function

    ' Shows the page, so that the mouse can reach its controls.
    Private Sub Reach(page As Integer)
        f.tabControl1.SelectedIndex = page
        ' DoEvents lets the tab switch and its layout run before the test goes on.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Shared Function Ids(g As DataGridView) As List(Of String)
        ' The ids come back in the grid's row order, as text, without the new-row line.
        Return g.Rows.Cast(Of DataGridViewRow)().Where(Function(x) Not x.IsNewRow).Select(Function(x) CStr(x.Cells(0).Value)).ToList()
    End Function

    ' Opens the page, loads its grid, and saves a new record through New and Save new; returns its id.
    Private Function SaveNew(page As Integer, load As Button, [new] As Button, id As TextBox, field As TextBox, value As String, save As Button) As String
        Reach(page)
        ' Load comes before New, since New proposes its id from the rows loaded.
        load.PerformClick()
        [new].PerformClick()
        field.Text = value
        ' Exactly one message, "Data Saved!", must appear; any other message fails the test before
        ' an id is returned.
        Assert.Equal({"Data Saved!"}, UI.Answering(Sub() save.PerformClick()))
        Return id.Text
    End Function

    Private Sub Delete(id As TextBox, value As String, delete As Button)
        ' Delete works from the id in the text box, so the id is put there first; the row need not
        ' be selected.
        id.Text = value
        Assert.Equal({"Record is deleted"}, UI.Answering(Sub() delete.PerformClick()))
    End Sub

    <Fact>
    Public Sub InventoryNewSaveNewUpdateDelete()
        Reach(3)
        f.Button63.PerformClick()
        f.Button55.PerformClick()
        Dim id = f.TextBox25.Text
        ' This holds only while the id New proposes equals the grid's row count as reported after
        ' Load.
        Assert.Equal(CStr(f.DataGridView3.RowCount), id)
        f.TextBox24.Text = "Drill"
        f.TextBox23.Text = "cordless"
        f.TextBox81.Text = "drill.bmp"
        Assert.Equal({"Data Saved!"}, UI.Answering(Sub() f.Button40.PerformClick()))
        Dim saved = Cells(f.DataGridView3, id)
        ' Skip(1) drops the id column; the two fields left empty in the form are stored as 0.
        Assert.Equal({"Drill", "cordless", "0", "0"}, saved.Skip(1).Take(4))
        ' The 14th cell holds the picture path as typed, and the 20th the name the test logged in
        ' with.
        Assert.Equal("drill.bmp", saved(13))
        Assert.Equal("admin", saved(19))

        f.TextBox24.Text = "Hammer"
        f.TextBox23.Clear()
        Assert.Equal({"Updated Successfully!"}, UI.Answering(Sub() f.Button41.PerformClick()))
        ' No Load is clicked after the update, so the grid itself must already show the updated
        ' row.
        Assert.Equal({"Hammer", "a", "a"}, Cells(f.DataGridView3, id).Skip(1).Take(3))

        Delete(f.TextBox25, id, f.Button54)
        ' The grid no longer lists the id, so Delete refreshes the grid as well as the database.
        Assert.DoesNotContain(id, Ids(f.DataGridView3))
    End Sub

    <Fact>
    Public Sub EmployeesNewSaveNewUpdateDelete()
        Reach(5)
        f.Button65.PerformClick()
        f.Button57.PerformClick()
        Dim id = f.TextBox93.Text
        Assert.Equal(CStr(f.DataGridView4.RowCount), id)
        f.TextBox92.Text = "Eva"
        f.TextBox91.Text = "Maria"
        Assert.Equal({"Data Saved!"}, UI.Answering(Sub() f.Button42.PerformClick()))
        Assert.Equal({"Eva", "Maria", "0", "0"}, Cells(f.DataGridView4, id).Skip(1).Take(4))

        f.TextBox92.Text = "Ida"
        f.TextBox91.Clear()
        Assert.Equal({"Updated Successfully!"}, UI.Answering(Sub() f.Button43.PerformClick()))
        Assert.Equal({"Ida", "a", "a"}, Cells(f.DataGridView4, id).Skip(1).Take(3))

        Delete(f.TextBox93, id, f.Button56)
        Assert.DoesNotContain(id, Ids(f.DataGridView4))
    End Sub

    <Fact>
    Public Sub ExpensesNewSaveNewUpdateDelete()
        Reach(8)
        f.Button66.PerformClick()
        f.Button27.PerformClick()
        Dim id = f.TextBox34.Text
        Assert.Equal(CStr(f.DataGridView5.RowCount), id)
        f.TextBox29.Text = "Rent"
        f.TextBox33.Text = "12"
        Assert.Equal({"Data Saved!"}, UI.Answering(Sub() f.Button44.PerformClick()))
        ' The amount is kept as "12"; the third field, left empty, is stored as 0.
        Assert.Equal({"Rent", "12", "0"}, Cells(f.DataGridView5, id).Skip(1).Take(3))

        f.TextBox29.Text = "Power"
        f.TextBox33.Clear()
        Assert.Equal({"Updated Successfully!"}, UI.Answering(Sub() f.Button45.PerformClick()))
        ' With the amount cleared, the update stores "0".
        Assert.Equal({"Power", "0", "0"}, Cells(f.DataGridView5, id).Skip(1).Take(3))

        Delete(f.TextBox34, id, f.Button48)
        Assert.DoesNotContain(id, Ids(f.DataGridView5))
    End Sub

    ' An update of an id that no row has says so, and the updates leave no connection open.
    <Fact>
    Public Sub UpdateOfAnUnknownIdSaysSoAndLeavesNoConnectionOpen()
        ' Connections that earlier work left to the collector are let go first.
        GC.Collect()
        ' WaitForPendingFinalizers lets the finalizers queued by Collect finish, so connections
        ' nobody holds close their files before the count is taken.
        GC.WaitForPendingFinalizers()
        Dim before = OpenDatabaseFiles()
        Reach(5)
        ' Id 0 is taken to match no row, so the update must report it and not save.
        f.TextBox93.Text = "0"
        Assert.Equal({"No record has this ID."}, UI.Answering(Sub() f.Button43.PerformClick()))
        Reach(8)
        f.TextBox34.Text = "0"
        Assert.Equal({"No record has this ID."}, UI.Answering(Sub() f.Button45.PerformClick()))
        ' The same count before and after means both updates closed the connections they opened,
        ' even on the path where no row was found.
        Assert.Equal(before, OpenDatabaseFiles())
    End Sub

    ' How many of this process's open files are the database beside the tests.
    Private Shared Function OpenDatabaseFiles() As Integer
        ' ls -l lists /proc/<pid>/fd, one line per open descriptor, each ending with the path it
        ' points to; RedirectStandardOutput needs UseShellExecute False. This only works where
        ' /proc exists, as on Linux.
        Dim p = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The output is read to the end before WaitForExit, so a full pipe cannot stall ls while
        ' the test waits.
        Dim listing = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        ' Lines are split on LF and counted when they end with the full path of the database
        ' beside the tests; two descriptors on that file give 2.
        Return listing.Split(ChrW(10)).Count(Function(l) l.EndsWith(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database.accdb")))
    End Function

    <Fact>
    Public Sub InventoryRowIsFoundAndOpensForm10AndForm7()
        Dim id = SaveNew(3, f.Button63, f.Button55, f.TextBox25, f.TextBox24, "Lathe", f.Button40)
        Try
            f.TextBox19.Text = "Lathe"
            f.Button25.PerformClick()
            Assert.Equal(id, CStr(f.DataGridView3.CurrentRow.Cells(0).Value))
            ' Search marks the found cell with a yellow background as well as making its row
            ' current.
            Assert.Equal(Color.Yellow, f.DataGridView3.CurrentCell.Style.BackColor)

            ' The field is emptied so that only the double-click can put the name back.
            f.TextBox24.Clear()
            Raise(f.DataGridView3, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("Lathe", f.TextBox24.Text)
            Assert.True(forms.Form10.Visible)
            Assert.Equal({id, "Lathe", "admin"}, {forms.Form10.TextBox25.Text, forms.Form10.TextBox24.Text, forms.Form10.TextBox18.Text})

            UI.ClickRibbon(f.Ribbon1, f.RibbonTab3)
            UI.ClickRibbon(f.Ribbon1, f.RibbonButton14)
            ' The ribbon button's window gets a new id, which the test expects to equal the grid's
            ' row count.
            Assert.Equal(CStr(f.DataGridView3.RowCount), forms.Form10.TextBox25.Text)

            ' With its picture stored, and Form1 reopened, the item stands in DataGridView7, whose
            ' double-click fills Form7 from DataGridView3's current row, the picture too.
            f.TextBox81.Text = Picture()
            ' The update stores the picture path; its messages are not checked here.
            UI.Answering(Sub() f.Button41.PerformClick())
            f.Close()
            forms.main.SkladToolStripMenuItem.PerformClick()
            ' After Close, the menu opens Form1 again, so f must be pointed at the instance now
            ' open.
            f = forms.Form1
            Reach(3)
            f.Button63.PerformClick()
            f.TextBox19.Text = "Lathe"
            f.Button25.PerformClick()
            Raise(f.DataGridView7, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
            Assert.True(forms.Form7.Visible)
            Assert.Equal({id, "Lathe", "admin"}, {forms.Form7.TextBox25.Text, forms.Form7.TextBox24.Text, forms.Form7.TextBox18.Text})
            ' The picture path saved by the update is loaded into Form7's picture box.
            Assert.NotNull(forms.Form7.PictureBox3.Image)
        Finally
            ' Finally deletes the row even when an assertion failed, through whichever Form1 f
            ' points at by then.
            Delete(f.TextBox25, id, f.Button54)
        End Try
    End Sub

    <Fact>
    Public Sub EmployeeRowIsFoundAndOpensForm11()
        Dim id = SaveNew(5, f.Button65, f.Button57, f.TextBox93, f.TextBox92, "Olga", f.Button42)
        Try
            ' Load fills the emptied grid from the database; Search selects the saved row.
            f.DataGridView4.DataSource = Nothing
            f.Button65.PerformClick()
            f.TextBox45.Text = "Olga"
            f.Button64.PerformClick()
            Assert.Equal(id, CStr(f.DataGridView4.CurrentRow.Cells(0).Value))

            f.TextBox92.Clear()
            Raise(f.DataGridView4, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("Olga", f.TextBox92.Text)
            Assert.True(forms.Form11.Visible)
            ' The id and the name saved are carried over into Form11.
            Assert.Equal({id, "Olga", "0"}, {forms.Form11.TextBox93.Text, forms.Form11.TextBox92.Text, forms.Form11.TextBox84.Text})

            UI.ClickRibbon(f.Ribbon1, f.RibbonTab4)
            UI.ClickRibbon(f.Ribbon1, f.RibbonButton18)
            ' As on the Inventory page, the button's id equals the grid's row count.
            Assert.Equal(CStr(f.DataGridView4.RowCount), forms.Form11.TextBox93.Text)
        Finally
            Delete(f.TextBox93, id, f.Button56)
        End Try
    End Sub

    <Fact>
    Public Sub ExpenseRowIsFoundAndOpensForm12()
        Dim id = SaveNew(8, f.Button66, f.Button27, f.TextBox34, f.TextBox29, "Fuel", f.Button44)
        Try
            ' Load fills the emptied grid from the database; Search selects the saved row.
            f.DataGridView5.DataSource = Nothing
            f.Button66.PerformClick()
            f.TextBox46.Text = "Fuel"
            f.Button30.PerformClick()
            Assert.Equal(id, CStr(f.DataGridView5.CurrentRow.Cells(0).Value))

            f.TextBox29.Clear()
            Raise(f.DataGridView5, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal("Fuel", f.TextBox29.Text)
            Assert.True(forms.Form12.Visible)
            ' Form12 receives the id and name; ComboBox9 shows 0 for the field left empty.
            Assert.Equal({id, "Fuel", "0"}, {forms.Form12.TextBox34.Text, forms.Form12.TextBox29.Text, forms.Form12.ComboBox9.Text})

            UI.ClickRibbon(f.Ribbon1, f.RibbonTab5)
            UI.ClickRibbon(f.Ribbon1, f.RibbonButton22)
            Assert.Equal(CStr(f.DataGridView5.RowCount), forms.Form12.TextBox34.Text)
        Finally
            Delete(f.TextBox34, id, f.Button48)
        End Try
    End Sub

    ' The binding navigators' save buttons write the typed tables that Form1's Load filled.
    <Fact>
    Public Sub NavigatorsSaveTheirTables()
        ' Each tuple holds the page, its navigator, the navigator's save button, the column to
        ' fill, the page's Load button, its grid, id box and Delete button.
        Dim pages = {(3, f.BindingNavigator3, f.ToolStripButton17, "nameinventory", f.Button63, f.DataGridView3, f.TextBox25, f.Button54),
                     (5, f.BindingNavigator5, f.ToolStripButton45, "firstname", f.Button65, f.DataGridView4, f.TextBox93, f.Button56),
                     (8, f.BindingNavigator4, f.ToolStripButton31, "expense", f.Button66, f.DataGridView5, f.TextBox34, f.Button48)}
        For Each p In pages
            Reach(p.Item1)
            ' AddNewItem adds a row to the navigator's binding source, which Current then returns
            ' as a DataRowView for the column to be set.
            p.Item2.AddNewItem.PerformClick()
            CType(p.Item2.BindingSource.Current, DataRowView)(p.Item4) = "navigator"
            ' The navigator's save reports "Data Saved" without the "!" that the page's Save new
            ' button shows.
            Assert.Equal({"Data Saved"}, UI.Answering(Sub() p.Item3.PerformClick()))
            ' Load reads the table back, so the saved row shows with the id the database gave it.
            p.Item5.PerformClick()
            ' Single fails if a "navigator" row is left over from an earlier run, as well as when
            ' the save wrote nothing.
            Dim saved = p.Item6.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = "navigator")
            Delete(p.Item7, CStr(saved.Cells(0).Value), p.Item8)
        Next
    End Sub

    ' Each picture button shows the chosen file and keeps its path; a click on the picture opens
    ' the window that shows it.
    <Fact>
    Public Sub PictureButtonsShowTheFileAndOpenItsWindow()
        ' One file serves all three pages; each tuple holds the page, its picture button, picture
        ' box, path box and the window type a click opens.
        Dim file = Picture()
        Dim pages = {(3, f.Button24, f.PictureBox3, f.TextBox81, GetType(Form3)),
                     (5, f.Button12, f.PictureBox4, f.TextBox84, GetType(Form4)),
                     (8, f.Button10, f.PictureBox6, f.TextBox39, GetType(Form5))}
        For Each p In pages
            Reach(p.Item1)
            UI.Answering(Sub() p.Item2.PerformClick(), file)
            Assert.Equal(file, p.Item4.Text)
            Assert.NotNull(p.Item3.Image)
            Raise(p.Item3, "OnClick", EventArgs.Empty)
            ' A visible window of the page's type must be open after the click.
            Assert.Contains(System.Windows.Forms.Application.OpenForms.Cast(Of Form)(), Function(w) w.GetType() Is p.Item5 AndAlso w.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ExpenseWithoutIdShowsTheOleDbErrorAndStillReloads()
        Reach(8)
        f.Button66.PerformClick()
        Dim before = Ids(f.DataGridView5)
        ' The grid is emptied so that the comparison at the end can only pass if the page reloaded
        ' it after the failed save.
        f.DataGridView5.DataSource = Nothing
        f.Button27.PerformClick()
        ' With the id box cleared, the save fails and the single message shown is the database
        ' error, whose text includes "mismatch".
        f.TextBox34.Clear()
        Dim seen = UI.Answering(Sub() f.Button44.PerformClick())
        Assert.Single(seen)
        Assert.Contains("mismatch", seen(0))
        ' The reloaded grid lists the same ids as before, so nothing was saved.
        Assert.Equal(before, Ids(f.DataGridView5))
    End Sub
End Class
