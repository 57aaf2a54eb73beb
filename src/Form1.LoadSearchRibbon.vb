' Lets the user pick an Access database file, loads whole tables from it into grids, searches
' those grids, switches tabControl1 pages from the ribbon, and copies a chosen grid row into entry
' forms. TextBox85 is the shared state: Button58 fills it with the chosen file path, and every
' loader builds its ACE OLE DB connection string from it, so the loaders fail until it holds a
' usable path. Each loader opens its own connection, fills a new DataTable and binds it to one
' grid. The FindItems family searches only what a grid already holds, so a table must be loaded
' before its search can find anything. Row and ribbon handlers show a Visual Basic default form
' instance first and then write values into its fields.
Imports System.Data.OleDb
Imports System.Reflection.Assembly
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click


        ' If the dialog is cancelled, TextBox85 keeps its previous text and nothing is stored.
        Dim in_DB_Path As New OpenFileDialog
        With in_DB_Path
            ' CheckFileExists makes the dialog reject a typed name that does not exist, so
            ' TextBox85 only receives paths of existing files.
            .CheckFileExists = True
            .ShowReadOnly = False

            ''Filter Files
            .Filter = "All Files|*.*|Bitmap Files (*)|*.mdb;*.accdb;"
            ' Filter holds label|pattern pairs, and the second pair lists the .mdb and .accdb
            ' Access extensions. FilterIndex is 1-based, so 2 preselects that pair rather than All
            ' Files.
            .FilterIndex = 2

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' TextBox85 is set before the connection is tried, so it keeps the new path even
                ' if the update below fails, and every table loader uses it from now on.
                TextBox85.Text = in_DB_Path.FileName
            Else
                Exit Sub
            End If
        End With

        ''Database write connection
        Dim acc_db1 As OleDbConnection
        acc_db1 = New OleDbConnection
        ' The path is concatenated straight into the connection string. The ACE 12.0 provider must
        ' be installed with the same bitness as the process, or Open throws.
        acc_db1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_db1.Open()
            ' The chosen file must itself contain a Dbpath table, because the path is written into
            ' the database it points to. dbid is compared as the text '1'. If no such row exists,
            ' zero rows change and the success message still appears.
            Dim query As String = "UPDATE Dbpath SET path1 = ? where dbid='1'"
            Dim command As New OleDbCommand(query, acc_db1)
            ' OLE DB parameters are positional, so the ? takes the first parameter added and the
            ' name @path1 plays no part in the match.
            command.Parameters.AddWithValue("@path1", TextBox85.Text)
            command.ExecuteNonQuery()
            MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As OleDbException
            ' OleDbException is caught ahead of Exception because it derives from it, and the
            ' general handler would otherwise take it.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Close in Finally runs on success and failure alike. Calling Close on a connection
            ' that never opened does nothing, so a failed Open is covered too.
            acc_db1.Close()
        End Try

    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click

        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            ' With an empty TextBox85 the Data Source is empty, Open fails, and the handlers below
            ' report the error.
            acc_dbread1.Open()
            Dim sql8 As String = "select * from Customers"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            ' Fill reads every row and column of Customers. Each click binds a brand-new
            ' DataTable, so the grid shows a fresh snapshot, and nothing here writes grid edits
            ' back to the file.
            da1.Fill(dt1)
            DataGridView1.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try



    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' The Boolean result is ignored. A search with no match leaves the grid with nothing
        ' selected and shows no message.
        FindItems(TextBox41.Text)
    End Sub
    ''' <summary>
    ''' Returns True at the first cell, in row order and then column order, whose text contains the
    ''' search string, after highlighting it and making it current, and returns False if no cell
    ''' does. Because the scan always starts at the top, repeating the same search lands on the same
    ''' cell.
    ''' </summary>
    Private Function FindItems(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView1.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView1.Rows
            For Each cell As DataGridViewCell In r.Cells
                ' InStr returns the 1-based position of the match, or 0 if there is none, and a
                ' nonzero Integer converts to True. Example: cell "Smith" with search "mit" gives
                ' 2, which is a match. An empty search string makes InStr return 1, so the first
                ' non-empty cell matches. Case handling follows the Option Compare setting in
                ' effect.
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    ' Nothing here resets cell styles, so a cell highlighted by an earlier search
                    ' keeps its yellow background.
                    cell.Style.BackColor = Color.Yellow
                    ' Setting CurrentCell scrolls the cell into view and, with FullRowSelect,
                    ' selects its whole row after the ClearSelection above. It throws if the
                    ' cell's column is hidden.
                    DataGridView1.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Same search as FindItems, run against DataGridView2, which Button62 fills with Invoices.
    ''' </summary>
    Private Function FindItemsInvoices(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView2.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView2.Rows
            For Each cell As DataGridViewCell In r.Cells
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    cell.Style.BackColor = Color.Yellow
                    DataGridView2.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same search, run against DataGridView3, which Button63 fills with Inventory.
    ''' </summary>
    Private Function FindItemsInventory(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView3.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView3.Rows
            For Each cell As DataGridViewCell In r.Cells
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    cell.Style.BackColor = Color.Yellow
                    DataGridView3.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same search, run against DataGridView4, which Button65 fills with Employees.
    ''' </summary>
    Private Function FindItemsEmployees(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView4.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView4.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView4.Rows
            For Each cell As DataGridViewCell In r.Cells
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    cell.Style.BackColor = Color.Yellow
                    DataGridView4.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same search, run against DataGridView6, which Button67 fills with Employees.
    ''' </summary>
    Private Function FindItemsAdmin(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView6.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView6.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView6.Rows
            For Each cell As DataGridViewCell In r.Cells
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    cell.Style.BackColor = Color.Yellow
                    DataGridView6.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same search, run against DataGridView5, which Button66 fills with Expenses.
    ''' </summary>
    Private Function FindItemsExpenses(ByVal strSearchString As String) As Boolean
        ' set the selectionmode of your grid to FullRowSelect
        ' if you don’t the colourding that we will do,will look strange
        DataGridView5.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' clear any seleted cells
        DataGridView5.ClearSelection()

        ' search through the rows of your data grid
        For Each r As DataGridViewRow In DataGridView5.Rows
            For Each cell As DataGridViewCell In r.Cells
                If cell.Value IsNot Nothing AndAlso InStr(cell.Value.ToString(), strSearchString) Then

                    cell.Style.BackColor = Color.Yellow
                    DataGridView5.CurrentCell = cell
                    Return True
                End If
            Next
        Next
        Return False
    End Function


    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Each search button pairs one text box with one grid. Here TextBox42 searches the
        ' invoices grid.
        FindItemsInvoices(TextBox42.Text)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        FindItemsInventory(TextBox19.Text)
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        FindItemsEmployees(TextBox45.Text)
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        FindItemsExpenses(TextBox46.Text)
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click


        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_dbread1.Open()
            ' Same load pattern as Button59, with Invoices bound to DataGridView2.
            Dim sql8 As String = "select * from Invoices"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            da1.Fill(dt1)
            DataGridView2.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click

        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_dbread1.Open()
            ' Inventory goes to DataGridView3, which both FindItemsInventory and the DataGridView7
            ' double-click handler read.
            Dim sql8 As String = "select * from Inventory"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            da1.Fill(dt1)
            DataGridView3.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click

        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_dbread1.Open()
            ' Employees goes to DataGridView4.
            Dim sql8 As String = "select * from Employees"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            da1.Fill(dt1)
            DataGridView4.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click

        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_dbread1.Open()
            ' Reads the same Employees table as Button65 but binds it to DataGridView6, the grid
            ' FindItemsAdmin searches. The two grids hold separate DataTables.
            Dim sql8 As String = "select * from Employees"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            da1.Fill(dt1)
            DataGridView6.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click

        ''Database read connection
        Dim acc_dbread1 As OleDbConnection
        acc_dbread1 = New OleDbConnection
        acc_dbread1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text
        Try
            acc_dbread1.Open()
            ' Expenses goes to DataGridView5, the grid whose next id Button27 and RibbonButton22
            ' use.
            Dim sql8 As String = "select * from Expenses"

            Dim dt1 As New DataTable

            Dim da1 As New OleDbDataAdapter(sql8, acc_dbread1)
            da1.Fill(dt1)
            DataGridView5.DataSource = dt1
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            acc_dbread1.Close()
        End Try

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        FindItemsAdmin(TextBox87.Text)
    End Sub

    ''' <summary>
    ''' Prepares the expenses entry fields for a new record by writing the next id and blanking
    ''' every other field.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' The next id of the grid; the Integer is turned into text by implicit conversion.
        TextBox34.Text = NextId(DataGridView5)
        TextBox29.Clear()
        TextBox33.Clear()
        TextBox32.Clear()
        TextBox31.Clear()
        TextBox30.Clear()
        TextBox36.Clear()
        TextBox40.Clear()
        TextBox28.Clear()
        TextBox27.Clear()
        TextBox1.Clear()
        ' An empty Text does not blank a DateTimePicker, which always holds a date. It resets the
        ' picker to the current date and time.
        DateTimePicker5.Text = ""
        DateTimePicker4.Text = ""
        TextBox37.Clear()
        TextBox35.Clear()
        TextBox43.Clear()
        TextBox39.Clear()
        ComboBox9.Text = ""

    End Sub

    Private Sub NaviBand33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaviBand33.Click

    End Sub

    ''' <summary>
    ''' Selects page index 8, the same page RibbonTab5 selects.
    ''' </summary>
    Private Sub NaviBand34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaviBand34.Click
        tabControl1.SelectedIndex = 8
    End Sub

    Private Sub NaviBand35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaviBand35.Click

    End Sub

    Private Sub OProgrameToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OProgrameToolStripMenuItem1.Click
        ' Form6 is the default instance, so repeated clicks show the same window while it is open
        ' and a new one after it has been closed.
        Form6.Show()
    End Sub

    ''' <summary>
    ''' Each ribbon tab selects one page when its active state changes. The mapping does not follow
    ''' tab numbers: Tab8 to 0, Tab1 to 1, Tab2 to 2, Tab3 to 3, Tab9 to 4, Tab4 to 5, Tab10 to 6,
    ''' Tab6 to 7, Tab5 to 8, Tab11 to 9. Reordering pages therefore means checking every handler
    ''' here.
    ''' </summary>
    Private Sub RibbonTab2_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab2.ActiveChanged
        tabControl1.SelectedIndex = 2
    End Sub

    Private Sub RibbonTab3_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab3.ActiveChanged
        tabControl1.SelectedIndex = 3
    End Sub

    Private Sub RibbonTab4_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab4.ActiveChanged
        tabControl1.SelectedIndex = 5
    End Sub

    Private Sub RibbonTab5_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab5.ActiveChanged
        tabControl1.SelectedIndex = 8
    End Sub

    Private Sub RibbonTab8_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab8.ActiveChanged
        tabControl1.SelectedIndex = 0
    End Sub

    Private Sub RibbonTab1_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab1.ActiveChanged
        tabControl1.SelectedIndex = 1
    End Sub

    Private Sub RibbonTab9_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab9.ActiveChanged
        tabControl1.SelectedIndex = 4
    End Sub

    Private Sub RibbonTab10_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab10.ActiveChanged
        tabControl1.SelectedIndex = 6
    End Sub

    Private Sub RibbonTab6_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab6.ActiveChanged
        tabControl1.SelectedIndex = 7
    End Sub

    ''' <summary>
    ''' Application.Exit closes the open forms and ends the message loop once this handler returns.
    ''' </summary>
    Private Sub RibbonOrbMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonOrbMenuItem1.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Opens the same Form6 default instance as the menu item.
    ''' </summary>
    Private Sub RibbonButton27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton27.Click
        Form6.Show()
    End Sub

    Private Sub RibbonTab11_ActiveChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonTab11.ActiveChanged
        tabControl1.SelectedIndex = 9
    End Sub

    ''' <summary>
    ''' Cells are read by position, so columns 0 to 19 of the grid must stay in the order of the
    ''' fields written below.
    ''' </summary>
    Private Sub DataGridView7_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView7.CellDoubleClick
        ' Show comes first, so Form7's Load handler runs before any field is written and sees its
        ' previous values.
        Form7.Show()
        ' The values come from the current row of DataGridView3, not from the grid that was
        ' double-clicked. With no such row there is nothing to copy.
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = DataGridView3.CurrentRow.Index

        ' An assignment that throws, such as a date that does not parse, ends the block, which the
        ' Catch reports, and leaves the remaining Form7 fields unfilled. & "" makes a DBNull cell
        ' an empty text.
        Try
            Form7.TextBox25.Text = DataGridView3.Item(0, i).Value & ""
            Form7.TextBox24.Text = DataGridView3.Item(1, i).Value & ""
            Form7.TextBox23.Text = DataGridView3.Item(2, i).Value & ""
            Form7.TextBox22.Text = DataGridView3.Item(3, i).Value & ""
            Form7.TextBox102.Text = DataGridView3.Item(4, i).Value & ""
            Form7.ComboBox2.Text = DataGridView3.Item(5, i).Value & ""
            Form7.TextBox21.Text = DataGridView3.Item(6, i).Value & ""
            Form7.TextBox7.Text = DataGridView3.Item(7, i).Value & ""
            Form7.TextBox8.Text = DataGridView3.Item(8, i).Value & ""
            Form7.TextBox9.Text = DataGridView3.Item(9, i).Value & ""
            Form7.TextBox107.Text = DataGridView3.Item(10, i).Value & ""
            Form7.TextBox106.Text = DataGridView3.Item(11, i).Value & ""
            Form7.TextBox101.Text = DataGridView3.Item(12, i).Value & ""
            Form7.TextBox81.Text = DataGridView3.Item(13, i).Value & ""
            Form7.DateTimePicker3.Text = DataGridView3.Item(14, i).Value & ""
            Form7.DateTimePicker1.Text = DataGridView3.Item(15, i).Value & ""
            Form7.TextBox103.Text = DataGridView3.Item(16, i).Value & ""
            Form7.TextBox104.Text = DataGridView3.Item(17, i).Value & ""
            Form7.TextBox105.Text = DataGridView3.Item(18, i).Value & ""
            Form7.TextBox18.Text = DataGridView3.Item(19, i).Value & ""
            ' Column 13, copied into TextBox81 above, holds an image file path, and a missing or
            ' empty path leaves no picture. Image.FromFile keeps the file open until the image is
            ' disposed. An unreadable file throws into the Catch.
            Form7.PictureBox3.Image = If(IO.File.Exists(Form7.TextBox81.Text), Image.FromFile(Form7.TextBox81.Text), Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    Private Sub RibbonButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton2.Click
        Form8.Show()
        ' The form is shown before the id is written, so its Load handler runs without this
        ' value.
        Form8.TextBox20.Text = NextId(DataGridView1)
    End Sub

    ''' <summary>
    ''' Same pattern as RibbonButton2: Form9 receives the next id from DataGridView2. Each of these
    ''' buttons pairs an entry form with the grid whose ids it continues.
    ''' </summary>
    Private Sub RibbonButton10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton10.Click
        Form9.Show()
        Form9.TextBox58.Text = NextId(DataGridView2)
    End Sub

    ''' <summary>
    ''' Form10 continues the ids of DataGridView3.
    ''' </summary>
    Private Sub RibbonButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton14.Click
        Form10.Show()
        Form10.TextBox25.Text = NextId(DataGridView3)
    End Sub

    ''' <summary>
    ''' Form11 continues the ids of DataGridView4.
    ''' </summary>
    Private Sub RibbonButton18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton18.Click
        Form11.Show()
        Form11.TextBox93.Text = NextId(DataGridView4)
    End Sub

    ''' <summary>
    ''' Form12 takes its id from DataGridView5, the same source Button27 uses for TextBox34.
    ''' </summary>
    Private Sub RibbonButton22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton22.Click
        Form12.Show()
        Form12.TextBox34.Text = NextId(DataGridView5)
    End Sub

    Private Sub RibbonButton26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton26.Click
        Dim loc As String
        loc = "http://www.vendor.example/index.php/support"
        ' Process.Start hands the web address to the shell, which opens it with the default
        ' browser. This depends on shell execution being the default, as it is on .NET Framework.
        System.Diagnostics.Process.Start(loc)
    End Sub

    ''' <summary>
    ''' Opens the site's main page the same way as RibbonButton26.
    ''' </summary>
    Private Sub Label151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label151.Click
        Dim loc As String
        loc = "http://www.vendor.example"
        System.Diagnostics.Process.Start(loc)
    End Sub

    ''' <summary>
    ''' DoubleClick fires anywhere on the grid, headers included, and the handler uses whatever row
    ''' is current at that moment.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        ' With no current row there is nothing to copy.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim i As Integer = DataGridView1.CurrentRow.Index
        Try
            ' Columns 0 to 18 fill this form's own fields, and the same 19 values then go to the
            ' identically named fields on Form8. A row with fewer than 19 columns throws at the
            ' first missing index, and the fields after it keep their old text.
            TextBox20.Text = DataGridView1.Item(0, i).Value & ""
            TextBox6.Text = DataGridView1.Item(1, i).Value & ""
            TextBox95.Text = DataGridView1.Item(2, i).Value & ""
            TextBox2.Text = DataGridView1.Item(3, i).Value & ""
            TextBox3.Text = DataGridView1.Item(4, i).Value & ""
            TextBox4.Text = DataGridView1.Item(5, i).Value & ""
            TextBox5.Text = DataGridView1.Item(6, i).Value & ""
            TextBox26.Text = DataGridView1.Item(7, i).Value & ""
            TextBox99.Text = DataGridView1.Item(8, i).Value & ""
            TextBox98.Text = DataGridView1.Item(9, i).Value & ""
            TextBox97.Text = DataGridView1.Item(10, i).Value & ""
            TextBox96.Text = DataGridView1.Item(11, i).Value & ""
            TextBox94.Text = DataGridView1.Item(12, i).Value & ""
            TextBox69.Text = DataGridView1.Item(13, i).Value & ""
            ComboBox12.Text = DataGridView1.Item(14, i).Value & ""
            ComboBox11.Text = DataGridView1.Item(15, i).Value & ""
            TextBox65.Text = DataGridView1.Item(16, i).Value & ""
            TextBox64.Text = DataGridView1.Item(17, i).Value & ""
            TextBox62.Text = DataGridView1.Item(18, i).Value & ""

            ' Form8 is shown before its fields are written, as in RibbonButton2. There only a next
            ' id goes into TextBox20, while here the row's own id fills it.
            Form8.Show()
            Form8.TextBox20.Text = DataGridView1.Item(0, i).Value & ""
            Form8.TextBox6.Text = DataGridView1.Item(1, i).Value & ""
            Form8.TextBox95.Text = DataGridView1.Item(2, i).Value & ""
            Form8.TextBox2.Text = DataGridView1.Item(3, i).Value & ""
            Form8.TextBox3.Text = DataGridView1.Item(4, i).Value & ""
            Form8.TextBox4.Text = DataGridView1.Item(5, i).Value & ""
            Form8.TextBox5.Text = DataGridView1.Item(6, i).Value & ""
            Form8.TextBox26.Text = DataGridView1.Item(7, i).Value & ""
            Form8.TextBox99.Text = DataGridView1.Item(8, i).Value & ""
            Form8.TextBox98.Text = DataGridView1.Item(9, i).Value & ""
            Form8.TextBox97.Text = DataGridView1.Item(10, i).Value & ""
            Form8.TextBox96.Text = DataGridView1.Item(11, i).Value & ""
            Form8.TextBox94.Text = DataGridView1.Item(12, i).Value & ""
            Form8.TextBox69.Text = DataGridView1.Item(13, i).Value & ""
            Form8.ComboBox12.Text = DataGridView1.Item(14, i).Value & ""
            Form8.ComboBox11.Text = DataGridView1.Item(15, i).Value & ""
            Form8.TextBox65.Text = DataGridView1.Item(16, i).Value & ""
            Form8.TextBox64.Text = DataGridView1.Item(17, i).Value & ""
            Form8.TextBox62.Text = DataGridView1.Item(18, i).Value & ""


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves six events, from two ribbon panels and four ribbon buttons, and each of
    ''' them opens the same web page.
    ''' </summary>
    Private Sub RibbonButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonPanel5.Click, RibbonPanel7.Click, RibbonButton39.Click, RibbonButton40.Click, RibbonButton41.Click, RibbonButton42.Click
        Dim loc As String
        loc = "http://www.vendor.example/index.php/buy-now"
        System.Diagnostics.Process.Start(loc)
    End Sub
End Class
