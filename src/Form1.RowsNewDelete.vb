' Copies a grid's current row into this form's entry fields and, for three of the grids, into a
' detail window as well. It also fills a page's id box with a proposed new id and blanks that
' page's other entry fields. Finally, it deletes the record whose id is in that box and reloads
' the page's grid. The id text boxes tie these steps together: a double-click or a new-record
' button fills the id box, and the matching delete button reads it. Cells are read by column
' position, so each grid's column order must line up with the controls it feeds. Each delete opens
' its own connection from the path in TextBox85 and closes it before returning.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Fills this form's inventory fields from the current row, then opens Form10 and fills its
    ''' same-named fields. Column i goes to the same control in both halves, so a column added to
    ''' the table needs a line in each half.
    ''' </summary>
    Private Sub DataGridView3_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView3.DoubleClick
        ' Needs a current row; with none there is nothing to copy.
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        ' The row comes from CurrentRow, not from the clicked point, so a double-click on a header
        ' or an empty area still copies whichever row is current.
        Dim row As Integer = DataGridView3.CurrentRow.Index
        Try
            ' Cells are read by position. Reordering the bound table's columns shifts every field
            ' by the same amount, and no error is raised.
            TextBox25.Text = DataGridView3.Item(0, row).Value & ""
            TextBox24.Text = DataGridView3.Item(1, row).Value & ""
            TextBox23.Text = DataGridView3.Item(2, row).Value & ""
            TextBox22.Text = DataGridView3.Item(3, row).Value & ""
            TextBox102.Text = DataGridView3.Item(4, row).Value & ""
            ComboBox2.Text = DataGridView3.Item(5, row).Value & ""
            TextBox21.Text = DataGridView3.Item(6, row).Value & ""
            TextBox7.Text = DataGridView3.Item(7, row).Value & ""
            TextBox8.Text = DataGridView3.Item(8, row).Value & ""
            TextBox9.Text = DataGridView3.Item(9, row).Value & ""
            TextBox107.Text = DataGridView3.Item(10, row).Value & ""
            TextBox106.Text = DataGridView3.Item(11, row).Value & ""
            TextBox101.Text = DataGridView3.Item(12, row).Value & ""
            TextBox81.Text = DataGridView3.Item(13, row).Value & ""
            ' The cell value is parsed as a date in the current culture. A value that does not
            ' parse throws, and the Catch stops the copy here and reports it, leaving later fields
            ' unchanged. & "" makes a database null an empty text.
            DateTimePicker3.Text = DataGridView3.Item(14, row).Value & ""
            DateTimePicker1.Text = DataGridView3.Item(15, row).Value & ""
            TextBox103.Text = DataGridView3.Item(16, row).Value & ""
            TextBox104.Text = DataGridView3.Item(17, row).Value & ""
            TextBox105.Text = DataGridView3.Item(18, row).Value & ""
            TextBox18.Text = DataGridView3.Item(19, row).Value & ""

            ' Form10 is shown only after all 20 fields of this form are filled without error, so a
            ' failure above leaves it unopened. As the VB default instance, a window that is
            ' already open is reused and its fields are overwritten.
            Form10.Show()

            ' The grid is read again instead of copying from the fields above, so Form10 gets the
            ' raw cell text and not a control's reformatted version of it.
            Form10.TextBox25.Text = DataGridView3.Item(0, row).Value & ""
            Form10.TextBox24.Text = DataGridView3.Item(1, row).Value & ""
            Form10.TextBox23.Text = DataGridView3.Item(2, row).Value & ""
            Form10.TextBox22.Text = DataGridView3.Item(3, row).Value & ""
            Form10.TextBox102.Text = DataGridView3.Item(4, row).Value & ""
            Form10.ComboBox2.Text = DataGridView3.Item(5, row).Value & ""
            Form10.TextBox21.Text = DataGridView3.Item(6, row).Value & ""
            Form10.TextBox7.Text = DataGridView3.Item(7, row).Value & ""
            Form10.TextBox8.Text = DataGridView3.Item(8, row).Value & ""
            Form10.TextBox9.Text = DataGridView3.Item(9, row).Value & ""
            Form10.TextBox107.Text = DataGridView3.Item(10, row).Value & ""
            Form10.TextBox106.Text = DataGridView3.Item(11, row).Value & ""
            Form10.TextBox101.Text = DataGridView3.Item(12, row).Value & ""
            Form10.TextBox81.Text = DataGridView3.Item(13, row).Value & ""
            Form10.DateTimePicker3.Text = DataGridView3.Item(14, row).Value & ""
            Form10.DateTimePicker1.Text = DataGridView3.Item(15, row).Value & ""
            Form10.TextBox103.Text = DataGridView3.Item(16, row).Value & ""
            Form10.TextBox104.Text = DataGridView3.Item(17, row).Value & ""
            Form10.TextBox105.Text = DataGridView3.Item(18, row).Value & ""
            Form10.TextBox18.Text = DataGridView3.Item(19, row).Value & ""


        Catch ex As Exception
            ' A grid with fewer than 20 columns throws at the first missing index and ends up
            ' here; fields set before that keep their new values.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the employee grid: columns 0 to 25, 26 in all, go to this form
    ''' and then to Form11, and the photo path in column 25 comes last.
    ''' </summary>
    Private Sub DataGridView4_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView4.DoubleClick
        If DataGridView4.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = DataGridView4.CurrentRow.Index
        Try
            TextBox93.Text = DataGridView4.Item(0, row).Value & ""
            TextBox92.Text = DataGridView4.Item(1, row).Value & ""
            TextBox91.Text = DataGridView4.Item(2, row).Value & ""
            TextBox90.Text = DataGridView4.Item(3, row).Value & ""
            TextBox110.Text = DataGridView4.Item(4, row).Value & ""
            TextBox109.Text = DataGridView4.Item(5, row).Value & ""
            TextBox108.Text = DataGridView4.Item(6, row).Value & ""
            TextBox83.Text = DataGridView4.Item(7, row).Value & ""
            TextBox82.Text = DataGridView4.Item(8, row).Value & ""
            ' Columns 9 and 12 are dates parsed by the pickers. A value that does not parse stops
            ' the copy at that line.
            DateTimePicker11.Text = DataGridView4.Item(9, row).Value & ""
            ComboBox4.Text = DataGridView4.Item(10, row).Value & ""
            ComboBox5.Text = DataGridView4.Item(11, row).Value & ""
            DateTimePicker12.Text = DataGridView4.Item(12, row).Value & ""
            TextBox86.Text = DataGridView4.Item(13, row).Value & ""
            TextBox78.Text = DataGridView4.Item(14, row).Value & ""
            TextBox73.Text = DataGridView4.Item(15, row).Value & ""
            TextBox77.Text = DataGridView4.Item(16, row).Value & ""
            TextBox72.Text = DataGridView4.Item(17, row).Value & ""
            ComboBox8.Text = DataGridView4.Item(18, row).Value & ""
            ComboBox6.Text = DataGridView4.Item(19, row).Value & ""
            ComboBox7.Text = DataGridView4.Item(20, row).Value & ""
            TextBox71.Text = DataGridView4.Item(21, row).Value & ""
            TextBox74.Text = DataGridView4.Item(22, row).Value & ""
            TextBox76.Text = DataGridView4.Item(23, row).Value & ""
            TextBox75.Text = DataGridView4.Item(24, row).Value & ""
            TextBox84.Text = DataGridView4.Item(25, row).Value & ""

            ' Form11 opens only once all 26 fields of this form are set.
            Form11.Show()

            Form11.TextBox93.Text = DataGridView4.Item(0, row).Value & ""
            Form11.TextBox92.Text = DataGridView4.Item(1, row).Value & ""
            Form11.TextBox91.Text = DataGridView4.Item(2, row).Value & ""
            Form11.TextBox90.Text = DataGridView4.Item(3, row).Value & ""
            Form11.TextBox110.Text = DataGridView4.Item(4, row).Value & ""
            Form11.TextBox109.Text = DataGridView4.Item(5, row).Value & ""
            Form11.TextBox108.Text = DataGridView4.Item(6, row).Value & ""
            Form11.TextBox83.Text = DataGridView4.Item(7, row).Value & ""
            Form11.TextBox82.Text = DataGridView4.Item(8, row).Value & ""
            Form11.DateTimePicker11.Text = DataGridView4.Item(9, row).Value & ""
            Form11.ComboBox4.Text = DataGridView4.Item(10, row).Value & ""
            Form11.ComboBox5.Text = DataGridView4.Item(11, row).Value & ""
            Form11.DateTimePicker12.Text = DataGridView4.Item(12, row).Value & ""
            Form11.TextBox86.Text = DataGridView4.Item(13, row).Value & ""
            Form11.TextBox78.Text = DataGridView4.Item(14, row).Value & ""
            Form11.TextBox73.Text = DataGridView4.Item(15, row).Value & ""
            Form11.TextBox77.Text = DataGridView4.Item(16, row).Value & ""
            Form11.TextBox72.Text = DataGridView4.Item(17, row).Value & ""
            Form11.ComboBox8.Text = DataGridView4.Item(18, row).Value & ""
            Form11.ComboBox6.Text = DataGridView4.Item(19, row).Value & ""
            Form11.ComboBox7.Text = DataGridView4.Item(20, row).Value & ""
            Form11.TextBox71.Text = DataGridView4.Item(21, row).Value & ""
            Form11.TextBox74.Text = DataGridView4.Item(22, row).Value & ""
            Form11.TextBox76.Text = DataGridView4.Item(23, row).Value & ""
            Form11.TextBox75.Text = DataGridView4.Item(24, row).Value & ""
            Form11.TextBox84.Text = DataGridView4.Item(25, row).Value & ""

            ' Loads the photo from the path just copied into TextBox84; with no such file the box
            ' shows no picture, not the previous employee's. All text fields are set before this
            ' line. Image.FromFile keeps the file locked while the image is in use.
            Form11.PictureBox4.Image = If(IO.File.Exists(TextBox84.Text), Image.FromFile(TextBox84.Text), Nothing)

        Catch ex As Exception
            ' Also catches a file that exists but cannot be read as an image; by then every text
            ' field of both forms is already set. A grid with fewer than 26 columns also ends
            ' here.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Expense grid: columns 0 to 17, 18 in all, go to this form and then to Form12. Column 16
    ''' holds the path of the picture loaded at the end.
    ''' </summary>
    Private Sub DataGridView5_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView5.DoubleClick
        If DataGridView5.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = DataGridView5.CurrentRow.Index
        Try
            TextBox34.Text = DataGridView5.Item(0, row).Value & ""
            TextBox29.Text = DataGridView5.Item(1, row).Value & ""
            TextBox33.Text = DataGridView5.Item(2, row).Value & ""
            TextBox32.Text = DataGridView5.Item(3, row).Value & ""
            TextBox31.Text = DataGridView5.Item(4, row).Value & ""
            TextBox30.Text = DataGridView5.Item(5, row).Value & ""
            TextBox36.Text = DataGridView5.Item(6, row).Value & ""
            TextBox40.Text = DataGridView5.Item(7, row).Value & ""
            TextBox28.Text = DataGridView5.Item(8, row).Value & ""
            TextBox27.Text = DataGridView5.Item(9, row).Value & ""
            TextBox1.Text = DataGridView5.Item(10, row).Value & ""
            ' Columns 11 and 12 are parsed as dates; a value that does not parse stops the copy
            ' here, before Form12 opens.
            DateTimePicker5.Text = DataGridView5.Item(11, row).Value & ""
            DateTimePicker4.Text = DataGridView5.Item(12, row).Value & ""
            TextBox37.Text = DataGridView5.Item(13, row).Value & ""
            TextBox35.Text = DataGridView5.Item(14, row).Value & ""
            TextBox43.Text = DataGridView5.Item(15, row).Value & ""
            TextBox39.Text = DataGridView5.Item(16, row).Value & ""
            ComboBox9.Text = DataGridView5.Item(17, row).Value & ""
            ' Form12 opens only after this form's 18 fields are filled.
            Form12.Show()

            Form12.TextBox34.Text = DataGridView5.Item(0, row).Value & ""
            Form12.TextBox29.Text = DataGridView5.Item(1, row).Value & ""
            Form12.TextBox33.Text = DataGridView5.Item(2, row).Value & ""
            Form12.TextBox32.Text = DataGridView5.Item(3, row).Value & ""
            Form12.TextBox31.Text = DataGridView5.Item(4, row).Value & ""
            Form12.TextBox30.Text = DataGridView5.Item(5, row).Value & ""
            Form12.TextBox36.Text = DataGridView5.Item(6, row).Value & ""
            Form12.TextBox40.Text = DataGridView5.Item(7, row).Value & ""
            Form12.TextBox28.Text = DataGridView5.Item(8, row).Value & ""
            Form12.TextBox27.Text = DataGridView5.Item(9, row).Value & ""
            Form12.TextBox1.Text = DataGridView5.Item(10, row).Value & ""
            Form12.DateTimePicker5.Text = DataGridView5.Item(11, row).Value & ""
            Form12.DateTimePicker4.Text = DataGridView5.Item(12, row).Value & ""
            Form12.TextBox37.Text = DataGridView5.Item(13, row).Value & ""
            Form12.TextBox35.Text = DataGridView5.Item(14, row).Value & ""
            Form12.TextBox43.Text = DataGridView5.Item(15, row).Value & ""
            Form12.TextBox39.Text = DataGridView5.Item(16, row).Value & ""
            Form12.ComboBox9.Text = DataGridView5.Item(17, row).Value & ""

            ' Runs after every field, including ComboBox9, has been filled; with no such file the
            ' box shows no picture.
            Form12.PictureBox6.Image = If(IO.File.Exists(TextBox39.Text), Image.FromFile(TextBox39.Text), Nothing)

        Catch ex As Exception
            ' A grid with fewer than 18 columns throws at the first missing index and is reported
            ' here.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a single click and opens no detail window. Only columns 0 to 4 and 26 to 28 are
    ''' copied, so the grid needs at least 29 columns. With fewer, the Catch reports it, leaving
    ''' columns 0 to 4 filled and the rest untouched.
    ''' </summary>
    Private Sub DataGridView6_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView6.CellClick
        ' CellClick also fires for header cells, whose row index is -1. Reading CurrentRow instead
        ' of e.RowIndex avoids that index, and a header click simply re-copies the current row.
        If DataGridView6.CurrentRow Is Nothing Then Exit Sub
        Dim row As Integer = DataGridView6.CurrentRow.Index
        Try
            TextBox63.Text = DataGridView6.Item(0, row).Value & ""
            TextBox49.Text = DataGridView6.Item(1, row).Value & ""
            TextBox48.Text = DataGridView6.Item(2, row).Value & ""
            TextBox47.Text = DataGridView6.Item(3, row).Value & ""
            TextBox44.Text = DataGridView6.Item(4, row).Value & ""

            ' Columns 5 to 25 are not read by this handler.
            ComboBox13.Text = DataGridView6.Item(26, row).Value & ""
            TextBox66.Text = DataGridView6.Item(27, row).Value & ""
            TextBox67.Text = DataGridView6.Item(28, row).Value & ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

    ''' <summary>
    ''' The id proposed for a new record of a page: one past the highest id in the first column of
    ''' its grid, so that it is no id in use even after deletions. An empty grid gives 1.
    ''' </summary>
    Private Function NextId(ByVal grid As DataGridView) As Integer
        ' Starting at 0 means an empty grid, or one whose ids are all non-numeric, yields 1.
        Dim id As Integer = 0
        For Each r As DataGridViewRow In grid.Rows
            ' Val reads the leading number of the text, so "12a" counts as 12, and blank or "abc"
            ' counts as 0; CInt then rounds. Ids must fit in Integer, or CInt throws. The
            ' placeholder row for new entries is skipped. Example: ids 3, blank and 7 give a
            ' maximum of 7, so the function returns 8.
            If Not r.IsNewRow Then id = Math.Max(id, CInt(Val(r.Cells(0).Value & "")))
        Next
        Return id + 1
    End Function

    ''' <summary>
    ''' Prepares the Customers page for a new record. Nothing is written to the database here; the
    ''' values take effect only when something else saves them.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click

        TextBox20.Clear()
        ' The proposed id is one past the highest existing id. For example, records 1, 2 and 5
        ' give 6.
        TextBox20.Text = NextId(DataGridView1)

        ' TextBox20 is also the key Button51 deletes by. After this button it holds an id absent
        ' from DataGridView1, so a delete right away matches no row.
        TextBox6.Clear()
        TextBox95.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox26.Clear()
        TextBox99.Clear()
        TextBox98.Clear()
        TextBox97.Clear()
        TextBox96.Clear()
        TextBox94.Clear()
        TextBox69.Clear()
        ' Setting Text to an empty string clears what the box shows; the item list is left as it
        ' is.
        ComboBox12.Text = ""
        ComboBox11.Text = ""
        TextBox65.Clear()
        TextBox64.Clear()
        TextBox62.Clear()
    End Sub

    ''' <summary>
    ''' Blanks the Invoices entry fields for a new record. The two date pickers are reset instead of
    ''' emptied.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click

        ' TextBox58 is the customerid that Button52 deletes by. It is seeded with DataGridView2's
        ' next id.
        TextBox58.Text = NextId(DataGridView2)

        TextBox17.Clear()
        TextBox16.Clear()
        TextBox15.Clear()
        TextBox14.Clear()
        TextBox13.Clear()
        ' A DateTimePicker always holds a date. An empty Text resets it to the current date and
        ' time, not to a blank.
        DateTimePicker2.Text = ""
        DateTimePicker9.Text = ""
        TextBox54.Clear()
        TextBox53.Clear()
        TextBox52.Clear()
        TextBox55.Clear()
        TextBox11.Clear()
        TextBox10.Clear()
        TextBox59.Clear()
        TextBox12.Clear()
        TextBox51.Clear()
        TextBox50.Clear()
        TextBox60.Clear()
        ComboBox10.Text =""
        TextBox56.Clear()
        TextBox61.Clear()
        ComboBox3.Text = ""
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click

        ' The new itemid is the next id of DataGridView3. TextBox18 (column 19) is not cleared
        ' here.
        TextBox25.Text = NextId(DataGridView3)

        TextBox24.Clear()
        TextBox23.Clear()
        TextBox22.Clear()
        TextBox102.Clear()
        ComboBox2.Text=""
        TextBox21.Clear()
        TextBox7.Clear()
        TextBox8.Clear()
        TextBox9.Clear()
        TextBox107.Clear()
        TextBox106.Clear()
        TextBox101.Clear()
        TextBox81.Clear()
        ' As on the Invoices page, these two pickers fall back to the current date and time.
        DateTimePicker3.Text = ""
        DateTimePicker1.Text = ""
        TextBox103.Clear()
        TextBox104.Clear()
        TextBox105.Clear()
    End Sub

    ''' <summary>
    ''' Prepares the Employees page. TextBox93, the key Button56 deletes by, gets DataGridView4's
    ''' next id, and the 25 other fields that the double-click fills are emptied.
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click

        TextBox93.Text = NextId(DataGridView4)

        TextBox92.Clear()
        TextBox91.Clear()
        TextBox90.Clear()
        TextBox110.Clear()
        TextBox109.Clear()
        TextBox108.Clear()
        TextBox83.Clear()
        TextBox82.Clear()
        DateTimePicker11.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        DateTimePicker12.Text = ""
        TextBox86.Clear()
        TextBox78.Clear()
        TextBox73.Clear()
        TextBox77.Clear()
        TextBox72.Clear()
        ComboBox8.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        TextBox71.Clear()
        TextBox74.Clear()
        TextBox76.Clear()
        TextBox75.Clear()
        ' Clearing the photo path does not touch Form11; a picture already shown there stays until
        ' the next double-click replaces it.
        TextBox84.Clear()
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

    End Sub

    ''' <summary>
    ''' Deletes the customer whose companyid equals TextBox20, then reloads the whole Customers
    ''' table into DataGridView1. Both the button and a ribbon button run this handler.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click, RibbonButton5.Click
        ' A fresh connection is made per call. The Finally closes it on every path, including when
        ' Open fails, because Close on an unopened connection does nothing.
        Dim con As New OleDbConnection
        ' TextBox85 must hold the database file path, and the ACE OLE DB provider must be
        ' installed. Otherwise Open throws, which the Catch reports.
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            ' OleDb binds ? markers by position, so the parameter's name is not used. The text is
            ' passed as a string for the provider to convert to the column's type, and a value
            ' that does not convert raises an OleDbException.
            Dim command As New OleDbCommand("delete from Customers where companyid=? ", con)
            command.Parameters.AddWithValue("?", TextBox20.Text)
            ' The count of deleted rows is not read, so the message below appears whether one row,
            ' several or none matched.
            command.ExecuteNonQuery()
            MsgBox("Record is deleted")
            Dim sel As String = "select * from Customers"
            Dim dt = New DataTable
            ' The adapter uses the connection that is already open and leaves it open. The grid is
            ' then bound to a new DataTable, so the deleted row drops out of view.
            Dim da = New OleDbDataAdapter(sel, con)
            da.Fill(dt)
            DataGridView1.DataSource = dt
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Removes every invoice whose customerid matches TextBox58, so a customer with several
    ''' invoices loses all of them, and then reloads DataGridView2.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click, RibbonButton13.Click
        Dim con As New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            Dim command As New OleDbCommand("delete from Invoices where customerid=? ", con)
            command.Parameters.AddWithValue("?", TextBox58.Text)
            command.ExecuteNonQuery()
            MsgBox("Record is deleted")
            Dim sel As String = "select * from Invoices"
            Dim dt = New DataTable
            Dim da = New OleDbDataAdapter(sel, con)
            da.Fill(dt)
            DataGridView2.DataSource = dt
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the inventory item whose id is in TextBox25 and reloads DataGridView3. Rebinding
    ''' resets the grid's column order to the table's, which the double-click's index mapping relies
    ''' on.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click, RibbonButton17.Click
        Dim con As New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            ' TextBox25 is filled from column 0 on a double-click, or with the next id by Button55.
            Dim command As New OleDbCommand("delete from Inventory where itemid=? ", con)
            command.Parameters.AddWithValue("?", TextBox25.Text)
            command.ExecuteNonQuery()
            MsgBox("Record is deleted")
            Dim sel As String = "select * from Inventory"
            Dim dt = New DataTable
            Dim da = New OleDbDataAdapter(sel, con)
            da.Fill(dt)
            DataGridView3.DataSource = dt
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the employee whose employeeid is in TextBox93 and reloads DataGridView4. Only the
    ''' database row is removed; the photo file named in that record is not touched.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click, RibbonButton21.Click
        Dim con As New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            ' TextBox93 is filled from column 0 of DataGridView4, or with its next id by Button57.
            Dim command As New OleDbCommand("delete from Employees where employeeid=? ", con)
            command.Parameters.AddWithValue("?", TextBox93.Text)
            command.ExecuteNonQuery()
            MsgBox("Record is deleted")
            ' Access matches table names regardless of case, so the lowercase name reads the same
            ' Employees table.
            Dim sel As String = "select * from employees"
            Dim dt = New DataTable
            Dim da = New OleDbDataAdapter(sel, con)
            da.Fill(dt)
            DataGridView4.DataSource = dt
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the expense whose expenseid equals TextBox34, which the DataGridView5 double-click
    ''' fills from column 0, and then reloads DataGridView5.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click, RibbonButton25.Click
        Dim con As New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            Dim command As New OleDbCommand("delete from Expenses where expenseid=? ", con)
            command.Parameters.AddWithValue("?", TextBox34.Text)
            command.ExecuteNonQuery()
            MsgBox("Record is deleted")
            Dim sel As String = "select * from expenses"
            Dim dt = New DataTable
            Dim da = New OleDbDataAdapter(sel, con)
            da.Fill(dt)
            DataGridView5.DataSource = dt
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try

    End Sub

End Class
