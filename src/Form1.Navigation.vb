' Drives a multi-page form: clicking a tree-view node chooses a page of tabControl1 by matching
' the node's text; toolbar and button clicks write edited Customers, Invoices, Inventory,
' Employees and Expenses rows back through their binding sources and table adapters; a checked
' task list is written to a binary file; and picture boxes show images picked in file dialogs.
' Navigation uses two fixed text-to-index tables, and the handlers that share a table behave
' identically for the same node text. Each save calls EndEdit before Update, because Update only
' sends changes that have already reached the DataTable. TextBox61 holds the path of the
' PictureBox5 image, so Button33 (or typed text) must fill it before Button5 can reload that
' picture.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms.DataVisualization


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps a node selected with the mouse to a page by its exact, case-sensitive text, using the
    ''' older table: Customers 2, Income 3, Storage 4, Graphs 5, Employees 6, Invoices 9. Any other
    ''' text, such as "customers" or a parent node's caption, leaves the current page as it is.
    ''' </summary>
    Private Sub TreeView4_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' The six checks are independent, but the texts all differ, so at most one assignment runs
        ' per event. A selection made from code arrives as TreeViewAction.Unknown, and one made
        ' with the arrow keys arrives as ByKeyboard, so neither changes the page.
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same table as TreeView4_AfterSelect, so a mouse click on "Invoices" selects page 9 here, not
    ''' page 2 as in the handlers whose table starts with Main.
    ''' </summary>
    Private Sub TreeView7_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    Private Sub NaviBand21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaviBand21.Click


    End Sub

    Private Sub NaviBand29_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaviBand29.Click

    End Sub

    ''' <summary>
    ''' Uses the older table: "Storage" selects page 4 and "Graphs" selects page 5, while "Main",
    ''' "Inventory" and "Expenses" change nothing.
    ''' </summary>
    Private Sub TreeView2_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same older table: for example, a mouse click on "Employees" shows page 6 and one on "Income"
    ''' shows page 3.
    ''' </summary>
    Private Sub TreeView3_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    ''' <summary>
    ''' Older table again: "Customers" gives page 2, and text that is missing from the table, like
    ''' "Inventory", falls through every check.
    ''' </summary>
    Private Sub TreeView4_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    ''' <summary>
    ''' Older table: each match sets tabControl1.SelectedIndex directly, so the page change raises
    ''' tabControl1's SelectedIndexChanged like a tab click would.
    ''' </summary>
    Private Sub TreeView5_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    ''' <summary>
    ''' Through its Handles list this handler serves TreeView6, TreeView1, TreeView8 and TreeView9,
    ''' and CheckedListBox6 calls it directly. It uses the newer table: Main 0, Customers 1,
    ''' Invoices 2, Inventory 3, Graphs 4, Employees 5, Expenses 8. The sender is never read, so the
    ''' same text gives the same page whoever calls.
    ''' </summary>
    Private Sub TreeView6_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView6.AfterSelect, TreeView1.AfterSelect, TreeView8.AfterSelect, TreeView9.AfterSelect
        ' Only TreeViewAction.ByMouse passes; this is why CheckedListBox6 has to pass ByMouse when
        ' it forwards a selection here.
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        ' No text in this table leads to pages 6 or 7; "Expenses" goes straight to page 8.
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If


    End Sub

    ''' <summary>
    ''' The list box reuses the tree navigation. Its Text, which is the display text of the selected
    ''' item, becomes a throwaway TreeNode, and ByMouse is passed so the guard lets it through.
    ''' Selecting "Graphs" therefore shows page 4, and an item whose text is not in the table
    ''' changes nothing.
    ''' </summary>
    Private Sub CheckedListBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox6.SelectedIndexChanged
        TreeView6_AfterSelect(sender, New TreeViewEventArgs(New TreeNode(CheckedListBox6.Text), TreeViewAction.ByMouse))
    End Sub


    ''' <summary>
    ''' Older table: "Invoices" selects page 9 and "Customers" selects page 2.
    ''' </summary>
    Private Sub TreeView7_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 2
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Income") Then
                tabControl1.SelectedIndex = 3
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Storage") Then
                tabControl1.SelectedIndex = 4
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 6
            End If
        End If
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 9
            End If
        End If

    End Sub

    Private Sub textBoxButtonHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabPage1.Click

    End Sub

    Private Sub naviGroup4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControl1.SelectedIndexChanged

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' EndEdit first moves any unfinished cell edit in the bound Customers view into its DataRow.
    ''' Update then sends each added, modified and deleted row of DatabaseDataSet2.Customers to the
    ''' database and accepts each row it writes. Any failure shows only the generic message and
    ''' drops the exception text; the row that failed and any rows after it keep their pending state
    ''' for the next save.
    ''' </summary>
    Private Sub SaveToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripButton.Click
        Try
            CustomersBindingSource.EndEdit()
            CustomersTableAdapter.Update(Me.DatabaseDataSet2.Customers)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try
    End Sub


    ''' <summary>
    ''' Saves DatabaseDataSet1.Invoices the same way SaveToolStripButton_Click saves Customers:
    ''' EndEdit first, so a cell still being edited is included, then InvoicesTableAdapter.Update.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Try

            InvoicesBindingSource.EndEdit()
            InvoicesTableAdapter.Update(DatabaseDataSet1.Invoices)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try


        Dim da As SqlDataAdapter


        CustomersBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(da)

        ' Anything this second Try raises is discarded without a message, so the user sees only
        ' the outcome of the first Try.
        Try
            da.Update(DatabaseDataSet1.Invoices)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps as Button13_Click, so the toolbar button and Button13 save Invoices in
    ''' the same way.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        Try

            InvoicesBindingSource.EndEdit()
            InvoicesTableAdapter.Update(DatabaseDataSet1.Invoices)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try


        Dim da As SqlDataAdapter


        CustomersBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(da)

        Try
            da.Update(DatabaseDataSet1.Invoices)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clicks BindingNavigator2's Add New button from code. The navigator then adds a blank record
    ''' through the binding source it is attached to and makes that record current, just as if the
    ''' user had pressed the button.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Me.BindingNavigator2.AddNewItem.PerformClick()


    End Sub

    Private Sub BindingNavigator3_RefreshItems(sender As System.Object, e As System.EventArgs) Handles BindingNavigator3.RefreshItems

        If (TextBox81.Text = "") Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' Commits the Inventory edit and writes DatabaseDataSet7.Inventory through
    ''' InventoryTableAdapter. On failure only the generic message appears.
    ''' </summary>
    Private Sub ToolStripButton17_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton17.Click
        Try

            InventoryBindingSource.EndEdit()
            InventoryTableAdapter.Update(DatabaseDataSet7.Inventory)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try


        Dim da As SqlDataAdapter


        InventoryBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(da)

        Try
            da.Update(DatabaseDataSet7.Inventory)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Commits the Employees binding source and sends DatabaseDataSet5.Employees through
    ''' EmployeesTableAdapter. On any exception the user sees only "Error occured".
    ''' </summary>
    Private Sub ToolStripButton45_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton45.Click
        Try

            EmployeesBindingSource.EndEdit()
            EmployeesTableAdapter.Update(DatabaseDataSet5.Employees)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try


        Dim da As SqlDataAdapter


        InventoryBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(da)

        Try
            da.Update(DatabaseDataSet5.Employees)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Commits the Expenses binding source and sends DatabaseDataSet6.Expenses through
    ''' ExpensesTableAdapter. The message box tells the user whether that first update succeeded.
    ''' </summary>
    Private Sub ToolStripButton31_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton31.Click
        Try

            ExpensesBindingSource.EndEdit()
            ExpensesTableAdapter.Update(DatabaseDataSet6.Expenses)

            MsgBox("Data Saved")
        Catch ex As Exception
            MsgBox("Error occured")
        End Try


        Dim da As SqlDataAdapter


        InventoryBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(da)

        Try
            da.Update(DatabaseDataSet6.Expenses)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click

    End Sub

    ''' <summary>
    ''' Newer table, handling TreeView2 only: for example, a mouse click on "Main" returns to page
    ''' 0.
    ''' </summary>
    Private Sub TreeView2_AfterSelect_2(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterSelect
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If
    End Sub


    ''' <summary>
    ''' Newer table for TreeView3: "Inventory" selects page 3.
    ''' </summary>
    Private Sub TreeView3_AfterSelect_2(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView3.AfterSelect
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If
    End Sub

    ''' <summary>
    ''' Newer table for TreeView4: "Graphs" selects page 4, and "Income" or "Storage" change nothing
    ''' here.
    ''' </summary>
    Private Sub TreeView4_AfterSelect_2(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView4.AfterSelect
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If
    End Sub

    ''' <summary>
    ''' Newer table for TreeView5: "Employees" selects page 5.
    ''' </summary>
    Private Sub TreeView5_AfterSelect_2(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView5.AfterSelect
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If
    End Sub

    ''' <summary>
    ''' Newer table for TreeView7: "Expenses" selects page 8.
    ''' </summary>
    Private Sub TreeView7_AfterSelect_2(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView7.AfterSelect
        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Main") Then
                tabControl1.SelectedIndex = 0
            End If
        End If


        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Customers") Then
                tabControl1.SelectedIndex = 1
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Invoices") Then
                tabControl1.SelectedIndex = 2
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Inventory") Then
                tabControl1.SelectedIndex = 3
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Graphs") Then
                tabControl1.SelectedIndex = 4
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Employees") Then
                tabControl1.SelectedIndex = 5
            End If
        End If

        If e.Action = TreeViewAction.ByMouse Then
            If e.Node.Text.Equals("Expenses") Then
                tabControl1.SelectedIndex = 8
            End If
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' In order, this saves CheckedListBox1 to C:\ch.txt as text/Boolean pairs, removes the
    ''' selected item, and then reports every checked item twice, once by index and once by item.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs)

        Dim myList As List(Of String) = New List(Of String)
        Dim sCheckedItems As String = "Checked Items: "
        Dim i As Integer
        ' IndexOf returns the first equal item and +1 makes the number one-based, so a checked
        ' third item "Milk" produces "Checked Items: Item 3 = Milk".
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            myList.Add(sCheckedItems & "Item " & (CheckedListBox1.Items.IndexOf(CheckedListBox1.CheckedItems(i)) + 1).ToString() & " = " & CheckedListBox1.GetItemText(CheckedListBox1.CheckedItems(i)))
        Next i

        ' FileMode.Create replaces any existing file, so each call leaves only the current items
        ' in it.
        Dim F As New FileStream("C:\ch.txt", FileMode.Create)
        Dim BW As New BinaryWriter(F)


        For I = 0 To CheckedListBox1.Items.Count - 1
            BW.Write(CStr(CheckedListBox1.Items(I)))
            BW.Write(CheckedListBox1.GetItemChecked(I))
        Next


        ' Close flushes the writer and also closes F, so the Dispose that follows has nothing left
        ' to write.
        BW.Close()
        F.Dispose()


        ' The removal happens after the file is written, so the saved file still lists the removed
        ' item.
        CheckedListBox1.Items.Remove(CheckedListBox1.SelectedItem)



        ' CheckedIndices includes Indeterminate items as well as Checked ones, so either state can
        ' appear in the message.
        For Each i In CheckedListBox1.CheckedIndices
            MessageBox.Show("Index#: " & i.ToString() & ", is checked. Checked state is:" & _
        CheckedListBox1.GetItemCheckState(i).ToString() & ".")
        Next i

        ' Loop through and list the checked item. 
        Dim c As Object
        ' IndexOf(c) finds the first item equal to c. When two items share a text and only the
        ' second is checked, this message shows the state of the first one, Unchecked.
        For Each c In CheckedListBox1.CheckedItems
            MessageBox.Show("Item with title: """ & c.ToString() & _
        """, is checked. Checked state is: " & CheckedListBox1.GetItemCheckState(CheckedListBox1.Items.IndexOf(c)).ToString() & ".")
        Next c


    End Sub


    Private Sub Button1_Click_2(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' This uses the same fixed path and pair format as Button1_Click_1. FileMode.Create
        ' truncates the file, so after this it holds only CheckedListBox9's items. The content is
        ' binary despite the .txt name. A file that can't be written is reported.
        Try
            Dim F As New FileStream("C:\ch.txt", FileMode.Create)
            Dim BW As New BinaryWriter(F)


            ' Pairs follow list order, so "Call" unchecked and "Mail" checked are stored as Call,
            ' False, Mail, True.
            For I = 0 To CheckedListBox9.Items.Count - 1
                BW.Write(CStr(CheckedListBox9.Items(I)))
                BW.Write(CheckedListBox9.GetItemChecked(I))

            Next

            BW.Close()
            F.Dispose()

            MsgBox("Personal Tasks saved")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        ' Only the selected item is removed, along with its checked state; C:\ch.txt keeps the old
        ' list until Button1 saves again.
        CheckedListBox9.Items.Remove(CheckedListBox9.SelectedItem)

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The text is added as it stands, so an empty box or a repeated entry becomes a separate,
        ' unchecked item.
        CheckedListBox9.Items.Add(TextBox79.Text)

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim myStream As Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog()

        ' With Filter set to Nothing every file type is listed, and FilterIndex has no entry to
        ' choose.
        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.Filter = Nothing

        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        openFileDialog1.FileName = ""


        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' This read-only stream only confirms that the file opens and is closed in
                ' Finally; the picture itself is loaded again from the path.
                myStream = openFileDialog1.OpenFile()
                If (myStream IsNot Nothing) Then

                    ' The path box is cleared first, so a failed load leaves it empty while
                    ' PictureBox1 keeps its previous picture.
                    TextBox57.Text = ""

                    Dim path As String
                    path = openFileDialog1.FileName

                    ' Image.FromFile keeps the file open for as long as the image exists, so the
                    ' file stays locked while it is shown, and the picture it replaces is disposed.
                    ' A file that is not a valid image makes it throw, which the Catch below reports.
                    Dim old As Image = PictureBox1.Image
                    PictureBox1.Image = Image.FromFile(path)
                    If old IsNot Nothing Then old.Dispose()

                    ' This line is reached only after a successful load, so TextBox57 shows the
                    ' file that is actually displayed.
                    TextBox57.Text = openFileDialog1.FileName

                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If
    End Sub



    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Dim openFileDialog1 As OpenFileDialog = New OpenFileDialog()


        With openFileDialog1

            ' CheckFileExists makes the dialog refuse a name that does not exist, so FromFile only
            ' gets files that exist, though they may not be images.
            .CheckFileExists = True
            .ShowReadOnly = False

            ' FilterIndex is one-based, so 2 selects the second pair: the dialog opens listing
            ' only .bmp, .gif and .jpg files, and the user can switch to All Files.
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            .FilterIndex = 2

            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then

                ' The file stays locked while this image is in PictureBox5, because Image.FromFile
                ' keeps it open. A file that is not a valid image is reported.
                Try
                    PictureBox5.Image = Image.FromFile(.FileName)
                    ' TextBox61 is set only after the image loads, so Button5 later reloads that
                    ' same file.
                    TextBox61.Text = openFileDialog1.FileName
                Catch Ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
                End Try

            End If
        End With
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' TextBox61 must hold the path of an existing image file. An empty or missing path makes
        ' Image.FromFile throw, which is reported.
        Try
            PictureBox5.Image = Image.FromFile(TextBox61.Text)
        Catch Ex As Exception
            MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
        End Try
    End Sub


    Private Sub DataGridView2_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        If (TextBox61.Text = "") Then
        Else
        End If

    End Sub

    Private Sub DataGridView3_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseClick
        If (TextBox81.Text = "") Then
        Else
        End If
    End Sub

    Private Sub DataGridView4_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView4.CellMouseClick
        If (TextBox84.Text = "") Then
        Else
        End If
    End Sub

    Private Sub DataGridView5_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView5.CellMouseClick
        If (TextBox39.Text = "") Then
        Else
        End If
    End Sub

    Private Sub BindingNavigator2_RefreshItems(sender As System.Object, e As System.EventArgs) Handles BindingNavigator2.RefreshItems
        If (TextBox61.Text = "") Then
        Else
        End If
    End Sub
End Class
