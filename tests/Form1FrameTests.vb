Imports System.IO
Imports Guifreaks.NavigationBar
Imports WindowsApplication5

' Form1's frame (issue 7), through Form1 as main's Sklad opens it: the ways to its pages, the
' main page's personal tasks, the settings and admin zone pages, and its Load.
Public Class Form1FrameTests
    Implements IDisposable

    Private ReadOnly f As Form1

    Public Sub New()
        f = New Form1()
        f.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
            w.Close()
        Next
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

    <Fact>
    Public Sub TasksSavedHoldWhatRemains()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "tasks" & Environment.TickCount)).FullName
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
        Finally
            Environment.CurrentDirectory = before
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
