' Updates and inserts employee and expense rows in a database file opened through the Microsoft
' ACE OLE DB provider, whose path is read from TextBox85 on every click. Each database handler
' builds its own connection, binds the form's field texts as command parameters, runs one UPDATE
' or INSERT, and then reloads the whole affected table into a grid, so the grid shows what the
' database now holds. Nothing is kept between clicks except the controls themselves, and the
' update handlers also write placeholder values back into those controls. A double-click on the
' invoice grid copies the chosen row into this form and into Form9.
Imports System.Data.OleDb



Partial Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Writes the employee fields back to the Employees row whose employeeid equals TextBox93, then
    ''' reloads the Employees table into DataGridView4. The connection is opened, used and closed
    ''' within this one click. Any error in the update or the reload is shown in a message box, and
    ''' the Finally still closes the connection.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click


        Dim objcon As New OleDbConnection

        ' Set on every click before the connection opens, so the grid is switched to edit on cell
        ' entry even when the update below fails.
        DataGridView4.EditMode = DataGridViewEditMode.EditOnEnter
        ' The data file path is appended exactly as typed in TextBox85, the same box every handler
        ' here reads. An empty or wrong path only shows up when Open throws, and the catches below
        ' report it.
        objcon.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text





        Try
            objcon.Open()

            ' Each empty field is replaced by the text "a" before binding. The replacement is
            ' written into the control itself, so after the click the user sees "a" in every field
            ' left blank. The ID box TextBox93 is treated the same way, so a blank ID is sent as
            ' "a".
            If TextBox93.Text = "" Then
                TextBox93.Text = "a"
            End If
            If TextBox92.Text = "" Then
                TextBox92.Text = "a"
            End If
            If TextBox91.Text = "" Then
                TextBox91.Text = "a"
            End If
            If TextBox90.Text = "" Then
                TextBox90.Text = "a"
            End If

            If TextBox110.Text = "" Then
                TextBox110.Text = "a"
            End If
            If TextBox109.Text = "" Then
                TextBox109.Text = "a"
            End If

            If TextBox108.Text = "" Then
                TextBox108.Text = "a"
            End If
            If TextBox83.Text = "" Then
                TextBox83.Text = "a"
            End If

            If TextBox82.Text = "" Then
                TextBox82.Text = "a"
            End If
            If DateTimePicker11.Text = "" Then
                DateTimePicker11.Text = "a"
            End If
            If ComboBox4.Text = "" Then
                ComboBox4.Text = "a"
            End If
            If ComboBox5.Text = "" Then
                ComboBox5.Text = "a"
            End If
            If DateTimePicker12.Text = "" Then
                DateTimePicker12.Text = "a"
            End If
            If TextBox86.Text = "" Then
                TextBox86.Text = "a"
            End If
            If TextBox78.Text = "" Then
                TextBox78.Text = "a"
            End If
            If TextBox73.Text = "" Then
                TextBox73.Text = "a"
            End If
            If TextBox77.Text = "" Then
                TextBox77.Text = "a"
            End If
            If TextBox72.Text = "" Then
                TextBox72.Text = "a"
            End If
            If ComboBox8.Text = "" Then
                ComboBox8.Text = "a"
            End If
            If ComboBox6.Text = "" Then
                ComboBox6.Text = "a"
            End If
            If ComboBox7.Text = "" Then
                ComboBox7.Text = "a"
            End If

            If TextBox71.Text = "" Then
                TextBox71.Text = "a"
            End If
            If TextBox74.Text = "" Then
                TextBox74.Text = "a"
            End If
            If TextBox76.Text = "" Then
                TextBox76.Text = "a"
            End If
            If TextBox75.Text = "" Then
                TextBox75.Text = "a"
            End If
            If TextBox84.Text = "" Then
                TextBox84.Text = "a"
            End If

            ' The OLE DB provider binds these @-named placeholders by position, not by name. The
            ' AddWithValue calls below must therefore stay in the same order as the placeholders
            ' in this text, and a new column needs its parameter added at the matching place.
            Dim sqlstr As String = "UPDATE Employees SET firstname = @firstname, middlename = @middlename, surname = @surname, jobposition = @jobposition, email = @email, country = @country, personalnumber = @personalnumber, businessnumber = @businessnumber, contractsince = @contractsince, isactive = @isactive, contractofindefiniteduration = @contractofindefiniteduration, endofcontract = @endofcontract, bruttoincome = @bruttoincome, costpermonth = @costpermonth, managersname = @managersname, location = @location,  department = @department, picture = @picture, fulltimeparttime = @fulltimeparttime, maritalstatus = @maritalstatus, sex = @sex, bankaccountnumber = @bankaccountnumber, socialsecuritynumber = @socialsecuritynumber, pernamentaddress = @pernamentaddress, correspondenceaddress = @correspondenceaddress  where employeeid = @employeeid"
            Dim objCMD As New OleDbCommand(sqlstr, objcon)
            ' Every value is a control's Text, so each parameter is bound as a string and any
            ' conversion to the column's type is left to the provider.
            objCMD.Parameters.AddWithValue("@firstname", TextBox92.Text)
            objCMD.Parameters.AddWithValue("@middlename", TextBox91.Text)
            objCMD.Parameters.AddWithValue("@surname", TextBox90.Text)
            objCMD.Parameters.AddWithValue("@jobposition", TextBox110.Text)
            objCMD.Parameters.AddWithValue("@email", TextBox109.Text)
            objCMD.Parameters.AddWithValue("@country", TextBox108.Text)
            objCMD.Parameters.AddWithValue("@personalnumber", TextBox83.Text)
            objCMD.Parameters.AddWithValue("@businessnumber", TextBox82.Text)
            objCMD.Parameters.AddWithValue("@contractsince", DateTimePicker11.Text)
            objCMD.Parameters.AddWithValue("@isactive", ComboBox4.Text)
            objCMD.Parameters.AddWithValue("@contractofindefiniteduration", ComboBox5.Text)
            objCMD.Parameters.AddWithValue("@endofcontract", DateTimePicker12.Text)
            objCMD.Parameters.AddWithValue("@bruttoincome", TextBox86.Text)
            objCMD.Parameters.AddWithValue("@costpermonth", TextBox78.Text)
            objCMD.Parameters.AddWithValue("@managersname", TextBox73.Text)
            objCMD.Parameters.AddWithValue("@location", TextBox77.Text)
            objCMD.Parameters.AddWithValue("@department", TextBox72.Text)
            objCMD.Parameters.AddWithValue("@picture", TextBox84.Text)
            objCMD.Parameters.AddWithValue("@fulltimeparttime", ComboBox8.Text)
            objCMD.Parameters.AddWithValue("@maritalstatus", ComboBox6.Text)
            objCMD.Parameters.AddWithValue("@sex", ComboBox7.Text)
            objCMD.Parameters.AddWithValue("@bankaccountnumber", TextBox71.Text)
            objCMD.Parameters.AddWithValue("@socialsecuritynumber", TextBox74.Text)
            objCMD.Parameters.AddWithValue("@pernamentaddress", TextBox76.Text)
            objCMD.Parameters.AddWithValue("@correspondenceaddress", TextBox75.Text)
            ' Added last because its placeholder is the last one, in the WHERE clause. Moved
            ' earlier, it would shift every following value one column over.
            objCMD.Parameters.AddWithValue("@employeeid", TextBox93.Text)
            ' The message appears once ExecuteNonQuery returns; no row changed means no row has that
            ' employeeid.
            If objCMD.ExecuteNonQuery() = 0 Then
                MessageBox.Show("No record has this ID.", "Register", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            'Show the Updated Data in Grid
            Dim sqlSTR2 As String = "select * from employees"


            ' The reload runs in the same Try, so it is skipped when the update throws, and the
            ' grid then keeps its previous contents.
            Dim objdataset As New DataTable
            Dim objDataAdapter As New OleDbDataAdapter(sqlSTR2, objcon)
            objDataAdapter.Fill(objdataset)
            ' A new DataTable replaces the grid's source each time, so the grid shows the whole
            ' Employees table as re-read, not just the edited row.
            DataGridView4.DataSource = objdataset
        Catch ex As OleDbException
            ' OleDbException is caught before the general Exception so provider errors get their
            ' own caption. The order of these Catch blocks matters, because the general one placed
            ' first would take both.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Runs on success and failure alike. The Fill above leaves the connection open because
            ' it was already open when Fill began.
            objcon.Close()
        End Try





    End Sub


    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

    End Sub


    ''' <summary>
    ''' Inserts a new expense row from the expense fields and then refreshes DataGridView5. The
    ''' insert and the refresh each have their own Try.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        'Create connction to data base
        Dim strProvider As String
        Dim strDataSource As String
        Dim strFullPath As String
        ' Declared outside the Try so the reload after it can reuse the same connection object,
        ' whether or not the insert succeeded.
        Dim objcon As New OleDbConnection




        Try
            ' The connection string is built in steps: the provider prefix, then the path from
            ' TextBox85 appended directly with no quoting.
            strProvider = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
            strDataSource = TextBox85.Text
            strFullPath = strProvider & strDataSource


            objcon.ConnectionString = strFullPath
            objcon.Open()


            ' The ID is passed through exactly as typed, so an empty TextBox34 is sent as an empty
            ' string rather than a default.
            Dim expenseID As String = TextBox34.Text
            Dim expense As String = TextBox29.Text

            ' Blank fields from here on are replaced by 0 in the local variable only. Unlike in
            ' the update handlers, the controls themselves keep their blank text.
            If expense = "" Then
                expense = "0"

            End If

            ' quantity takes its type from TextBox33.Text, and assigning 0 here stands in for a
            ' blank entry.
            Dim quantity = TextBox33.Text
            If quantity = "" Then
                quantity = 0
            End If

            Dim typeofexpense = TextBox32.Text
            If typeofexpense = "" Then
                typeofexpense = 0
            End If

            Dim ammount = TextBox31.Text
            If ammount = "" Then
                ammount = 0
            End If

            Dim tax = TextBox30.Text
            If tax = "" Then
                tax = 0
            End If

            Dim paidto = TextBox36.Text
            If paidto = "" Then
                paidto = 0
            End If

            Dim paidtopartyaccountnumber = TextBox40.Text
            If paidtopartyaccountnumber = "" Then
                paidtopartyaccountnumber = 0
            End If

            Dim adress = TextBox28.Text
            If adress = "" Then
                adress = "0"
            End If

            Dim city = TextBox27.Text
            If city = "" Then
                city = 0
            End If

            Dim country = TextBox1.Text
            If country = "" Then
                country = 0
            End If

            ' The pickers' displayed text is used, so the stored date follows the pickers' current
            ' display format. A blank text falls back to 0 like the other fields.
            Dim datereceived = DateTimePicker5.Text
            If datereceived = "" Then
                datereceived = 0
            End If

            Dim DueDate = DateTimePicker4.Text

            If DueDate = "" Then
                DueDate = 0
            End If

            Dim nameoftheproduct = TextBox37.Text
            If nameoftheproduct = "" Then
                nameoftheproduct = 0
            End If

            Dim createdby = TextBox35.Text
            If createdby = "" Then
                createdby = 0
            End If

            Dim receivedinvoicenumber = TextBox43.Text
            If receivedinvoicenumber = "" Then
                receivedinvoicenumber = 0
            End If

            Dim addscan = TextBox39.Text
            If addscan = "" Then
                addscan = 0
            End If

            Dim regularadhocexpense = ComboBox9.Text
            If regularadhocexpense = "" Then
                regularadhocexpense = 0
            End If


            ' Column names are bracketed and listed in the same order as the values. As in the
            ' updates, the parameters below are bound by position, so their Add order must match
            ' this VALUES list exactly.
            Dim query As String = "INSERT INTO Expenses  ([expenseID], [expense], [quantity], [typeofexpense], [ammount], [tax], [paidto], [paidtopartyaccountnumber], [adress], [city], [country], [datereceived], [DueDate], [nameoftheproduct], [createdby], [receivedinvoicenumber], [addscan], [regularadhocexpense]) values (@expenseID,@expense,@quantity,@typeofexpense,@ammount,@tax,@paidto,@paidtopartyaccountnumber,@adress,@city, @country,@datereceived,@DueDate,@nameoftheproduct,@createdby,@receivedinvoicenumber,@addscan,@regularadhocexpense)"


            Dim command As OleDbCommand
            command = New OleDbCommand(query, objcon)
            command.Parameters.AddWithValue("@expenseID", expenseID)
            command.Parameters.AddWithValue("@expense", expense)
            command.Parameters.AddWithValue("@quantity", quantity)
            command.Parameters.AddWithValue("@typeofexpense", typeofexpense)
            command.Parameters.AddWithValue("@ammount", ammount)
            command.Parameters.AddWithValue("@tax", tax)
            command.Parameters.AddWithValue("@paidto", paidto)
            command.Parameters.AddWithValue("@paidtopartyaccountnumber", paidtopartyaccountnumber)
            command.Parameters.AddWithValue("@adress", adress)
            command.Parameters.AddWithValue("@city", city)
            command.Parameters.AddWithValue("@country", country)
            command.Parameters.AddWithValue("@datereceived", datereceived)
            command.Parameters.AddWithValue("@DueDate", DueDate)
            command.Parameters.AddWithValue("@nameoftheproduct", nameoftheproduct)
            command.Parameters.AddWithValue("@createdby", createdby)
            command.Parameters.AddWithValue("@receivedinvoicenumber", receivedinvoicenumber)
            command.Parameters.AddWithValue("@addscan", addscan)
            command.Parameters.AddWithValue("@regularadhocexpense", regularadhocexpense)
            ' The affected-row count is not checked. A rejected insert throws and lands in a
            ' Catch, which skips the success message.
            command.ExecuteNonQuery()
            command.Dispose()

            ' The connection is closed here on the success path. If an exception is raised before
            ' this line, the connection stays open into the reload below, which closes it.
            objcon.Close()

            ' Shown only when every step above has finished without an exception.
            MessageBox.Show("Data Saved!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Catch oleEx As OleDb.OleDbException
            MsgBox(oleEx.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")

        End Try

        Dim sqlSTR2 As String = "select * from expenses"


        Dim objdataset As New DataTable
        ' The adapter gets the same connection object. On the success path that connection is
        ' already closed, and Fill opens it itself and closes it again when done, so the reload
        ' works either way.
        Dim objDataAdapter As New OleDbDataAdapter(sqlSTR2, objcon)
        Try
            ' Runs even after a failed insert, so the grid shows the table's current rows. If the
            ' connection itself is bad, this Fill fails too and a second error box appears.
            objDataAdapter.Fill(objdataset)
            DataGridView5.DataSource = objdataset
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Needed for the failure path, where the connection opened for the insert was never
            ' closed.
            objcon.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the expense fields to the Expenses row whose expenseID equals TextBox34, then reloads
    ''' the whole Expenses table into DataGridView5. It follows the same steps as the employee
    ''' update: placeholders for blanks, positional parameters, a row-count check, and a reload
    ''' inside the same Try.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click


        Dim objcon As New OleDbConnection

        DataGridView3.EditMode = DataGridViewEditMode.EditOnEnter
        objcon.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + TextBox85.Text





        Try
            objcon.Open()

            ' Blank fields get "0" here, written back into the controls, which matches the
            ' defaults the insert handler uses. A blank ID is therefore sent as "0".
            If TextBox34.Text = "" Then
                TextBox34.Text = "0"

            End If

            If TextBox29.Text = "" Then
                TextBox29.Text = "0"

            End If


            If TextBox33.Text = "" Then
                TextBox33.Text = "0"
            End If

            If TextBox32.Text = "" Then
                TextBox32.Text = "0"
            End If


            If TextBox31.Text = "" Then
                TextBox31.Text = "0"
            End If


            If TextBox30.Text = "" Then
                TextBox30.Text = "0"
            End If


            If TextBox36.Text = "" Then
                TextBox36.Text = "0"

            End If


            If TextBox40.Text = "" Then
                TextBox40.Text = "0"

            End If


            If TextBox28.Text = "" Then
                TextBox28.Text = "0"
            End If


            If TextBox27.Text = "" Then
                TextBox27.Text = "0"
            End If


            If TextBox1.Text = "" Then
                TextBox1.Text = "0"
            End If


            If DateTimePicker5.Text = "" Then
                DateTimePicker5.Text = "0"
            End If

            If DateTimePicker4.Text = "" Then
                DateTimePicker4.Text = "0"
            End If

            If TextBox37.Text = "" Then
                TextBox37.Text = "0"
            End If

            If TextBox35.Text = "" Then
                TextBox35.Text = "0"
            End If

            If TextBox43.Text = "" Then
                TextBox43.Text = "0"
            End If

            If TextBox39.Text = "" Then
                TextBox39.Text = "0"
            End If

            If ComboBox9.Text = "" Then
                ComboBox9.Text = "0"
            End If


            ' Every column except expenseID is set. The key comes last, in the WHERE clause, which
            ' is why its parameter is added last below.
            Dim sqlstr As String = "UPDATE Expenses SET expense = @expense, quantity = @quantity, typeofexpense = @typeofexpense, ammount = @ammount, tax = @tax, paidto = @paidto, paidtopartyaccountnumber = @paidtopartyaccountnumber, adress = @adress, city = @city, country = @country, datereceived = @datereceived, DueDate = @DueDate, nameoftheproduct = @nameoftheproduct, createdby = @createdby, receivedinvoicenumber = @receivedinvoicenumber, addscan = @addscan,  regularadhocexpense = @regularadhocexpense  where expenseID = @expenseID"
            Dim objCMD As New OleDbCommand(sqlstr, objcon)
            objCMD.Parameters.AddWithValue("@expense", TextBox29.Text)
            objCMD.Parameters.AddWithValue("@quantity", TextBox33.Text)
            objCMD.Parameters.AddWithValue("@typeofexpense", TextBox32.Text)
            objCMD.Parameters.AddWithValue("@ammount", TextBox31.Text)
            objCMD.Parameters.AddWithValue("@tax", TextBox30.Text)
            objCMD.Parameters.AddWithValue("@paidto", TextBox36.Text)
            objCMD.Parameters.AddWithValue("@paidtopartyaccountnumber", TextBox40.Text)
            objCMD.Parameters.AddWithValue("@adress", TextBox28.Text)
            objCMD.Parameters.AddWithValue("@city", TextBox27.Text)
            objCMD.Parameters.AddWithValue("@country", TextBox1.Text)
            objCMD.Parameters.AddWithValue("@datereceived", DateTimePicker5.Text)
            objCMD.Parameters.AddWithValue("@DueDate", DateTimePicker4.Text)
            objCMD.Parameters.AddWithValue("@nameoftheproduct", TextBox37.Text)
            objCMD.Parameters.AddWithValue("@createdby", TextBox35.Text)
            objCMD.Parameters.AddWithValue("@receivedinvoicenumber", TextBox43.Text)
            objCMD.Parameters.AddWithValue("@addscan", TextBox39.Text)
            objCMD.Parameters.AddWithValue("@regularadhocexpense", ComboBox9.Text)
            ' Must remain the final Add, matching the position of @expenseID in the WHERE clause.
            objCMD.Parameters.AddWithValue("@expenseID", TextBox34.Text)
            ' As with the employee update, no row changed means no expense row has the given ID.
            If objCMD.ExecuteNonQuery() = 0 Then
                MessageBox.Show("No record has this ID.", "Register", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            'Show the Updated Data in Grid
            Dim sqlSTR2 As String = "select * from expenses"


            Dim objdataset As New DataTable
            Dim objDataAdapter As New OleDbDataAdapter(sqlSTR2, objcon)
            ' Filled while the connection is still open from the update, so Fill leaves it open
            ' and the Finally closes it.
            objDataAdapter.Fill(objdataset)
            DataGridView5.DataSource = objdataset
        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            objcon.Close()
        End Try

    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click

        ' Only shows a message; this handler touches neither the database nor any field.
        MsgBox("This function is not avaiable in the demo")

    End Sub

    ''' <summary>
    ''' Copies the double-clicked invoice row into this form's fields and into the matching fields
    ''' of Form9.
    ''' </summary>
    Private Sub DataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView2.DoubleClick

        ' CurrentRow is Nothing when the grid has no current row, such as when it is empty, so the
        ' copy is skipped instead of failing on .Index.
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        ' Only the row index is kept, and each cell is read through Item(column, row). The grid's
        ' columns must therefore stay in the order the fields below expect, from 0 for TextBox58
        ' through 24 for ComboBox3.
        Dim row As Integer = DataGridView2.CurrentRow.Index
        ' Each .Value is an Object converted to text on assignment, a database null to an empty
        ' text by & "". A value a field can't take, such as a date that does not parse, throws;
        ' the Catch then stops the copy at that cell and reports it, so later fields keep their
        ' old values. Form9 is not shown if the failure comes before Form9.Show.
        Try


            ' Columns 0 to 22 map one to one, in order, onto these controls; the two pickers take
            ' columns 6 and 7.
            TextBox58.Text = DataGridView2.Item(0, row).Value & ""
            TextBox17.Text = DataGridView2.Item(1, row).Value & ""
            TextBox16.Text = DataGridView2.Item(2, row).Value & ""
            TextBox15.Text = DataGridView2.Item(3, row).Value & ""
            TextBox14.Text = DataGridView2.Item(4, row).Value & ""
            TextBox13.Text = DataGridView2.Item(5, row).Value & ""
            DateTimePicker2.Text = DataGridView2.Item(6, row).Value & ""
            DateTimePicker9.Text = DataGridView2.Item(7, row).Value & ""
            TextBox54.Text = DataGridView2.Item(8, row).Value & ""
            TextBox53.Text = DataGridView2.Item(9, row).Value & ""
            TextBox52.Text = DataGridView2.Item(10, row).Value & ""
            TextBox55.Text = DataGridView2.Item(11, row).Value & ""
            TextBox11.Text = DataGridView2.Item(12, row).Value & ""
            TextBox10.Text = DataGridView2.Item(13, row).Value & ""
            TextBox70.Text = DataGridView2.Item(14, row).Value & ""
            TextBox59.Text = DataGridView2.Item(15, row).Value & ""
            TextBox12.Text = DataGridView2.Item(16, row).Value & ""
            TextBox51.Text = DataGridView2.Item(17, row).Value & ""
            TextBox50.Text = DataGridView2.Item(18, row).Value & ""
            TextBox60.Text = DataGridView2.Item(19, row).Value & ""
            ComboBox10.Text = DataGridView2.Item(20, row).Value & ""
            TextBox56.Text = DataGridView2.Item(21, row).Value & ""
            TextBox61.Text = DataGridView2.Item(22, row).Value & ""

            ' Column 23 is not copied into any field. Index 24 goes to ComboBox3 here and to
            ' Form9's ComboBox3 below.
            ComboBox3.Text = DataGridView2.Item(24, row).Value & ""
            ' Form9 is shown before its fields are filled, so it is already visible while the same
            ' cells are copied into its controls of the same names. This mapping mirrors the one
            ' above, column for column.
            Form9.Show()
            Form9.TextBox58.Text = DataGridView2.Item(0, row).Value & ""
            Form9.TextBox17.Text = DataGridView2.Item(1, row).Value & ""
            Form9.TextBox16.Text = DataGridView2.Item(2, row).Value & ""
            Form9.TextBox15.Text = DataGridView2.Item(3, row).Value & ""
            Form9.TextBox14.Text = DataGridView2.Item(4, row).Value & ""
            Form9.TextBox13.Text = DataGridView2.Item(5, row).Value & ""
            Form9.DateTimePicker2.Text = DataGridView2.Item(6, row).Value & ""
            Form9.DateTimePicker9.Text = DataGridView2.Item(7, row).Value & ""
            Form9.TextBox54.Text = DataGridView2.Item(8, row).Value & ""
            Form9.TextBox53.Text = DataGridView2.Item(9, row).Value & ""
            Form9.TextBox52.Text = DataGridView2.Item(10, row).Value & ""
            Form9.TextBox55.Text = DataGridView2.Item(11, row).Value & ""
            Form9.TextBox11.Text = DataGridView2.Item(12, row).Value & ""
            Form9.TextBox10.Text = DataGridView2.Item(13, row).Value & ""
            Form9.TextBox70.Text = DataGridView2.Item(14, row).Value & ""
            Form9.TextBox59.Text = DataGridView2.Item(15, row).Value & ""
            Form9.TextBox12.Text = DataGridView2.Item(16, row).Value & ""
            Form9.TextBox51.Text = DataGridView2.Item(17, row).Value & ""
            Form9.TextBox50.Text = DataGridView2.Item(18, row).Value & ""
            Form9.TextBox60.Text = DataGridView2.Item(19, row).Value & ""
            Form9.ComboBox10.Text = DataGridView2.Item(20, row).Value & ""
            Form9.TextBox56.Text = DataGridView2.Item(21, row).Value & ""
            Form9.TextBox61.Text = DataGridView2.Item(22, row).Value & ""

            Form9.ComboBox3.Text = DataGridView2.Item(24, row).Value & ""

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub

End Class
