' Four click handlers on Form1 write form input to a Microsoft Access database through the ACE OLE
' DB provider. One updates an invoice, one inserts an inventory item, one updates an inventory
' item and one inserts an employee. Each handler builds its own connection from the database path
' typed into TextBox85, fills a parameterized command straight from the form's controls and
' reports the outcome in a message box. It then reloads the whole affected table into a grid:
' DataGridView2 for invoices, DataGridView3 for inventory and DataGridView4 for employees. Besides
' TextBox85, the shared input is login.username, which is stamped onto invoice and inventory rows.
' OLE DB binds parameters by position, not by name, so each command's AddWithValue calls must stay
' in the same order as the placeholders in its SQL text.
Imports Guifreaks.NavigationBar
Imports System.Net.Mail
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Updates the Invoices row chosen by the customer ID in TextBox58 and writes the other invoice
    ''' fields from the form. It then warns if no row matched and rebinds DataGridView2 to a fresh
    ''' copy of the table. Several empty controls are first filled with "a" before the command is
    ''' built.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Dim objcon2 As New OleDbConnection
        ' EditOnEnter puts a grid cell into edit mode as soon as it gets focus. It is set before
        ' the connection is tried, so it takes effect even when the update later fails.
        DataGridView2.EditMode = DataGridViewEditMode.EditOnEnter
        ' The path comes straight from TextBox85. An empty or wrong path makes Open throw, which
        ' lands in one of the Catch blocks before any control has been changed.
        objcon2.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            objcon2.Open()
            ' Each empty control here is overwritten with the literal "a" in place. The user sees
            ' "a" in the form afterwards, and where the control feeds a parameter below, "a" is
            ' what gets stored. For the key in TextBox58, an empty ID becomes "a": unless some row
            ' has customerid "a", ExecuteNonQuery returns 0 and the warning below is shown.
            If TextBox58.Text = "" Then TextBox58.Text = "a"
            If TextBox17.Text = "" Then TextBox17.Text = "a"
            If TextBox16.Text = "" Then TextBox16.Text = "a"
            If TextBox15.Text = "" Then TextBox15.Text = "a"
            If TextBox14.Text = "" Then TextBox14.Text = "a"
            If TextBox13.Text = "" Then TextBox13.Text = "a"
            If DateTimePicker2.Text = "" Then DateTimePicker2.Text = "a"
            If TextBox26.Text = "" Then TextBox26.Text = "a"
            If TextBox99.Text = "" Then TextBox99.Text = "a"
            If TextBox98.Text = "" Then TextBox98.Text = "a"
            If TextBox97.Text = "" Then TextBox97.Text = "a"
            If TextBox96.Text = "" Then TextBox96.Text = "a"
            If TextBox94.Text = "" Then TextBox94.Text = "a"
            If ComboBox12.Text = "" Then ComboBox12.Text = "a"
            If ComboBox11.Text = "" Then ComboBox11.Text = "a"
            If TextBox65.Text = "" Then TextBox65.Text = "a"
            If TextBox64.Text = "" Then TextBox64.Text = "a"
            If TextBox62.Text = "" Then TextBox62.Text = "a"
            ' The placeholders have names but are bound in order. The 23 SET values come first and
            ' @customerid comes last, matching the AddWithValue sequence below. Reordering one
            ' list without the other would write values into the wrong columns. invoicenumber is
            ' in the SET list, so it can be changed; customerid only selects the row.
            Dim strsql As String = "UPDATE Invoices SET invoicenumber = @invoicenumber, billtoparty = @billtoparty, billtopartyaddress = @billtopartyaddress, billtopartycity = @billtopartycity, billtopartycountry = @billtopartycountry, dateinvoices = @dateinvoices, duedate = @duedate, shiptoparty = @shiptoparty, shiptopartyaddress = @shiptopartyaddress, shiptopartycity = @shiptopartycity, shiptopartycountry = @shiptopartycountry, nameoftheproduct = @nameoftheproduct, description = @description, createdby = @createdby, ponumber = @ponumber, quantity = @quantity, unitammount = @unitammount,  taxpercentage = @taxpercentage, totalammount = @totalammount, alreadypaid = @alreadypaid, additionalinfo = @additionalinfo, addscan = @addscan, status = @status where  customerid = @customerid"
            Dim objcommand As OleDbCommand = New OleDbCommand(strsql, objcon2)
            ' Every value is bound as text taken from a control's Text property, so the column
            ' types decide how the database interprets each string.
            objcommand.Parameters.AddWithValue("@invoicenumber", TextBox17.Text)
            objcommand.Parameters.AddWithValue("@billtoparty", TextBox16.Text)
            objcommand.Parameters.AddWithValue("@billtopartyaddress", TextBox15.Text)
            objcommand.Parameters.AddWithValue("@billtopartycity", TextBox14.Text)
            objcommand.Parameters.AddWithValue("@billtopartycountry", TextBox13.Text)
            ' A DateTimePicker's Text is its formatted display string, so the stored dates follow
            ' the controls' current display format.
            objcommand.Parameters.AddWithValue("@dateinvoices", DateTimePicker2.Text)
            objcommand.Parameters.AddWithValue("@duedate", DateTimePicker9.Text)
            objcommand.Parameters.AddWithValue("@shiptoparty", TextBox54.Text)
            objcommand.Parameters.AddWithValue("@shiptopartyaddress", TextBox53.Text)
            objcommand.Parameters.AddWithValue("@shiptopartycity", TextBox52.Text)
            objcommand.Parameters.AddWithValue("@shiptopartycountry", TextBox55.Text)
            objcommand.Parameters.AddWithValue("@nameoftheproduct", TextBox11.Text)
            objcommand.Parameters.AddWithValue("@description", TextBox10.Text)
            ' createdby always comes from login.username and not from the form, so every update overwrites
            ' it.
            objcommand.Parameters.AddWithValue("@createdby", login.username)
            objcommand.Parameters.AddWithValue("@ponumber", TextBox59.Text)
            objcommand.Parameters.AddWithValue("@quantity", TextBox12.Text)
            objcommand.Parameters.AddWithValue("@unitammount", TextBox51.Text)
            objcommand.Parameters.AddWithValue("@taxpercentage", TextBox50.Text)
            objcommand.Parameters.AddWithValue("@totalammount", TextBox60.Text)
            objcommand.Parameters.AddWithValue("@alreadypaid", ComboBox10.Text)
            objcommand.Parameters.AddWithValue("@additionalinfo", TextBox56.Text)
            objcommand.Parameters.AddWithValue("@addscan", TextBox61.Text)
            objcommand.Parameters.AddWithValue("@status", ComboBox3.Text)
            ' @customerid is added last because it fills the WHERE placeholder, which is the last
            ' one in the statement.
            objcommand.Parameters.AddWithValue("@customerid", TextBox58.Text)
            ' If no row has this customerid, zero rows change and the user is told so.
            If objcommand.ExecuteNonQuery() = 0 Then
                MessageBox.Show("No record has this ID.", "Register", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The reload reuses the still-open connection, so Fill leaves it open and Finally
            ' closes it. It runs only when the update did not throw; after an error the grid keeps
            ' its old rows.
            Dim DataSql4 As String = "select * from Invoices"
            Dim dt4 As New DataTable
            Dim adp4 As New OleDbDataAdapter(DataSql4, objcon2)
            adp4.Fill(dt4)
            DataGridView2.DataSource = dt4
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Close runs on every path, including when Open itself failed; closing a connection
            ' that is not open has no effect.
            objcon2.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a new Inventory row from the form, then reloads the Inventory table into
    ''' DataGridView3. Unlike the update handlers, it leaves the controls untouched and replaces
    ''' empty inputs only in local copies.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim connection As OleDbConnection = New OleDbConnection()

        Try
            Dim providerstring, filepath, filestring As String

            providerstring = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
            filepath = TextBox85.Text

            filestring = providerstring & filepath
            connection.ConnectionString = filestring
            connection.Open()

            Dim strsql As String
            ' itemid is the only field that is not defaulted, so an empty TextBox25 is inserted as
            ' an empty string.
            Dim itemid As String = TextBox25.Text
            ' Assigning the Integer 0 to a String variable converts it implicitly, so an empty
            ' field is sent as "0". For example, a blank TextBox24 sends "0" as nameinventory
            ' while the text box itself stays blank.
            Dim nameinventory As String = TextBox24.Text : If nameinventory = "" Then nameinventory = 0
            Dim internaldescription As String = TextBox23.Text : If internaldescription = "" Then internaldescription = 0
            Dim code As String = TextBox22.Text : If code = "" Then code = 0
            Dim manufacturer As String = TextBox102.Text : If manufacturer = "" Then manufacturer = 0
            Dim category As String = ComboBox2.Text : If category = "" Then category = 0
            Dim purchaseunitprice As String = TextBox21.Text : If purchaseunitprice = "" Then purchaseunitprice = 0
            Dim margin As String = TextBox7.Text : If margin = "" Then margin = 0
            Dim sellingprice As String = TextBox8.Text : If sellingprice = "" Then sellingprice = 0
            Dim profitmargin As String = TextBox9.Text : If profitmargin = "" Then profitmargin = 0
            Dim tax As String = TextBox107.Text : If tax = "" Then tax = 0
            Dim currency1 As String = TextBox106.Text : If currency1 = "" Then currency1 = 0
            Dim quantity As String = TextBox101.Text : If quantity = "" Then quantity = 0
            Dim picture As String = TextBox81.Text : If picture = "" Then picture = 0
            Dim datemodified As String = DateTimePicker3.Text : If datemodified = "" Then datemodified = 0
            Dim endofwarranty As String = DateTimePicker1.Text : If endofwarranty = "" Then endofwarranty = 0
            Dim countryoforigin As String = TextBox103.Text : If countryoforigin = "" Then countryoforigin = 0
            Dim warehouse As String = TextBox104.Text : If warehouse = "" Then warehouse = 0
            Dim location As String = TextBox105.Text : If location = "" Then location = 0

            ' If login.username is empty, submitedby becomes "0" like the other fields.
            Dim submitedby As String = login.username : If submitedby = "" Then submitedby = 0

            ' Twenty columns and twenty placeholders run in the same order. The AddWithValue calls
            ' below follow that order, and the order is what binds each value to its column.
            strsql = "INSERT INTO Inventory  ([itemid], [nameinventory], [internaldescription], [code], [manufacturer], [category], [purchaseunitprice], [margin], [sellingprice], [profitmargin], [tax], [currency1], [quantity], [picture], [datemodified], [endofwarranty], [countryoforigin], [warehouse], [location], [submitedby]) values (@itemid,@nameinventory,@internaldescription,@code,@manufacturer,@category,@purchaseunitprice,@margin,@sellingprice,@profitmargin, @tax,@currency1,@quantity,@picture,@datemodified,@endofwarranty,@countryoforigin,@warehouse,@location,@submitedby)"
            Dim command As OleDbCommand = New OleDbCommand(strsql, connection)
            ' OLE DB ignores parameter names here, so the trailing space in "@itemid " and the
            ' capital in "@Margin" have no effect; only position counts.
            command.Parameters.AddWithValue("@itemid ", itemid)
            command.Parameters.AddWithValue("@nameinventory", nameinventory)
            command.Parameters.AddWithValue("@internaldescription", internaldescription)
            command.Parameters.AddWithValue("@code", code)
            command.Parameters.AddWithValue("@manufacturer", manufacturer)
            command.Parameters.AddWithValue("@category", category)
            command.Parameters.AddWithValue("@purchaseunitprice", purchaseunitprice)
            command.Parameters.AddWithValue("@Margin", margin)
            command.Parameters.AddWithValue("@sellingprice", sellingprice)
            command.Parameters.AddWithValue("@profitmargin", profitmargin)
            command.Parameters.AddWithValue("@tax", tax)
            command.Parameters.AddWithValue("@currency1", currency1)
            command.Parameters.AddWithValue("@quantity", quantity)
            command.Parameters.AddWithValue("@picture", picture)
            command.Parameters.AddWithValue("@datemodified", datemodified)
            command.Parameters.AddWithValue("@endofwarranty", endofwarranty)
            command.Parameters.AddWithValue("@countryoforigin", countryoforigin)
            command.Parameters.AddWithValue("@warehouse", warehouse)
            command.Parameters.AddWithValue("@location", location)
            command.Parameters.AddWithValue("@submitedby", submitedby)

            ' If this throws, the Dispose, Close and success message are skipped and control goes
            ' to the Catch blocks.
            command.ExecuteNonQuery()
            command.Dispose()
            connection.Close()
            ' The success message only follows a completed ExecuteNonQuery; it does not check how
            ' many rows were written.
            MessageBox.Show("Data Saved!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex2 As Exception
            MsgBox(ex2.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        ' This reload runs after a successful insert and after a caught error alike. Fill opens
        ' the closed connection itself and closes it again; one left open by a failed insert is
        ' closed by Finally. An error here is reported by its own Catch.
        Dim sSql4 As String = "select * from Inventory"
        Dim dt4 As New DataTable
        Dim adp4 As New OleDbDataAdapter(sSql4, connection)
        Try
            ' If the insert failed because the connection could not be opened, for example with an
            ' empty TextBox85, Fill fails the same way. A second error message then follows the
            ' first.
            adp4.Fill(dt4)
            Me.DataGridView3.DataSource = dt4
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            connection.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Updates the Inventory row whose itemid is in TextBox25, using the same fill-with-"a" step as
    ''' the invoice update. It then rebinds DataGridView3 to a fresh copy of the table.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Dim objcon2 As New OleDbConnection
        DataGridView3.EditMode = DataGridViewEditMode.EditOnEnter
        objcon2.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            objcon2.Open()

            ' Unlike the insert handler's local copies, these replacements change the controls
            ' themselves. An empty item ID becomes "a", so the WHERE clause matches only a row
            ' whose itemid is "a"; otherwise the no-record warning appears.
            If TextBox25.Text = "" Then TextBox25.Text = "a"
            If TextBox24.Text = "" Then TextBox24.Text = "a"
            If TextBox23.Text = "" Then TextBox23.Text = "a"
            If TextBox22.Text = "" Then TextBox22.Text = "a"
            If TextBox102.Text = "" Then TextBox102.Text = "a"
            If ComboBox2.Text = "" Then ComboBox2.Text = "a"
            If TextBox21.Text = "" Then TextBox21.Text = "a"
            If TextBox7.Text = "" Then TextBox7.Text = "a"
            If TextBox8.Text = "" Then TextBox8.Text = "a"
            If TextBox9.Text = "" Then TextBox9.Text = "a"
            If TextBox107.Text = "" Then TextBox107.Text = "a"
            If TextBox106.Text = "" Then TextBox106.Text = "a"
            If TextBox101.Text = "" Then TextBox101.Text = "a"
            If TextBox81.Text = "" Then TextBox81.Text = "a"
            If DateTimePicker3.Text = "" Then DateTimePicker3.Text = "a"
            If DateTimePicker1.Text = "" Then DateTimePicker1.Text = "a"
            If TextBox103.Text = "" Then TextBox103.Text = "a"
            If TextBox104.Text = "" Then TextBox104.Text = "a"
            If TextBox105.Text = "" Then TextBox105.Text = "a"
            If TextBox18.Text = "" Then TextBox18.Text = "a"



            ' itemid appears only in the WHERE clause, so this update cannot change an item's ID.
            ' The 19 SET placeholders come before @itemid, and the parameters below follow the
            ' same order.
            Dim strsql As String = "UPDATE Inventory SET nameinventory = @nameinventory, internaldescription = @internaldescription, code = @code, manufacturer = @manufacturer, category = @category, purchaseunitprice = @purchaseunitprice, Margin = @Margin, sellingprice = @sellingprice, profitmargin = @profitmargin, tax = @tax, currency1 = @currency1,quantity = @quantity, picture = @picture, datemodified = @datemodified, endofwarranty = @endofwarranty, countryoforigin = @countryoforigin,  warehouse = @warehouse, location = @location, submitedby = @submitedby  where itemid = @itemid"

            Dim objcommand As OleDbCommand = New OleDbCommand(strsql, objcon2)
            objcommand.Parameters.AddWithValue("@nameinventory", TextBox24.Text)
            objcommand.Parameters.AddWithValue("@internaldescription", TextBox23.Text)
            objcommand.Parameters.AddWithValue("@code", TextBox22.Text)
            objcommand.Parameters.AddWithValue("@manufacturer", TextBox102.Text)
            objcommand.Parameters.AddWithValue("@category", ComboBox2.Text)
            objcommand.Parameters.AddWithValue("@purchaseunitprice", TextBox21.Text)
            objcommand.Parameters.AddWithValue("@Margin", TextBox7.Text)
            objcommand.Parameters.AddWithValue("@sellingprice", TextBox8.Text)
            objcommand.Parameters.AddWithValue("@profitmargin", TextBox9.Text)
            objcommand.Parameters.AddWithValue("@tax", TextBox107.Text)
            objcommand.Parameters.AddWithValue("@currency1", TextBox106.Text)
            objcommand.Parameters.AddWithValue("@quantity", TextBox101.Text)
            objcommand.Parameters.AddWithValue("@picture", TextBox81.Text)
            objcommand.Parameters.AddWithValue("@datemodified", DateTimePicker3.Text)
            objcommand.Parameters.AddWithValue("@endofwarranty", DateTimePicker1.Text)
            objcommand.Parameters.AddWithValue("@countryoforigin", TextBox103.Text)
            objcommand.Parameters.AddWithValue("@warehouse", TextBox104.Text)
            objcommand.Parameters.AddWithValue("@location", TextBox105.Text)
            ' submitedby always comes from login.username, so each update overwrites the stored value.
            objcommand.Parameters.AddWithValue("@submitedby", login.username)
            ' Added last to fill the WHERE placeholder; moving it earlier would shift every later
            ' value into the wrong column.
            objcommand.Parameters.AddWithValue("@itemid", TextBox25.Text)
            ' If no row has this itemid, nothing is updated and the user is told so.
            If objcommand.ExecuteNonQuery() = 0 Then
                MessageBox.Show("No record has this ID.", "Register", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' As in the invoice update, this reload reuses the open connection and is skipped
            ' whenever the update threw.
            Dim DataSql4 As String = "select * from Inventory"
            Dim dt4 As New DataTable
            Dim adp4 As New OleDbDataAdapter(DataSql4, objcon2)
            adp4.Fill(dt4)
            DataGridView3.DataSource = dt4
        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            objcon2.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Inserts a new Employees row from 26 form controls, then reloads the table into
    ''' DataGridView4. It follows the inventory insert step for step but records no submitting user.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Dim connection As OleDbConnection = New OleDbConnection()

        Try
            Dim providerstring, filepath, filestring As String

            providerstring = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
            filepath = TextBox85.Text

            filestring = providerstring & filepath
            connection.ConnectionString = filestring
            connection.Open()

            Dim strsql As String
            ' employeeid is not defaulted, so an empty TextBox93 inserts an empty string as the
            ' ID.
            Dim employeeid As String = TextBox93.Text
            ' Each blank field below becomes "0" through implicit Integer-to-String conversion;
            ' the controls themselves are left unchanged.
            Dim firstname As String = TextBox92.Text : If firstname = "" Then firstname = 0
            Dim middlename As String = TextBox91.Text : If middlename = "" Then middlename = 0
            Dim surname As String = TextBox90.Text : If surname = "" Then surname = 0
            Dim jobposition As String = TextBox110.Text : If jobposition = "" Then jobposition = 0
            Dim email As String = TextBox109.Text : If email = "" Then email = 0
            Dim country As String = TextBox108.Text : If country = "" Then country = 0
            Dim personalnumber As String = TextBox83.Text : If personalnumber = "" Then personalnumber = 0
            Dim businessnumber As String = TextBox82.Text : If businessnumber = "" Then businessnumber = 0
            Dim contractsince As String = DateTimePicker11.Text : If contractsince = "" Then contractsince = 0
            Dim isactive As String = ComboBox4.Text : If isactive = "" Then isactive = 0
            Dim contractofindefiniteduration As String = ComboBox5.Text : If contractofindefiniteduration = "" Then contractofindefiniteduration = 0
            Dim endofcontract As String = DateTimePicker12.Text : If endofcontract = "" Then endofcontract = 0
            Dim bruttoincome As String = TextBox86.Text : If bruttoincome = "" Then bruttoincome = 0
            Dim costpermonth As String = TextBox78.Text : If costpermonth = "" Then costpermonth = 0
            Dim managersname As String = TextBox73.Text : If managersname = "" Then managersname = 0
            Dim location As String = TextBox77.Text : If location = "" Then location = 0
            Dim department As String = TextBox72.Text : If department = "" Then department = 0
            Dim fulltimeparttime As String = ComboBox8.Text : If fulltimeparttime = "" Then fulltimeparttime = 0
            Dim maritalstatus As String = ComboBox6.Text : If maritalstatus = "" Then maritalstatus = 0
            Dim sex As String = ComboBox7.Text : If sex = "" Then sex = 0
            Dim bankaccountnumber As String = TextBox71.Text : If bankaccountnumber = "" Then bankaccountnumber = 0
            Dim socialsecuritynumber As String = TextBox74.Text : If socialsecuritynumber = "" Then socialsecuritynumber = 0
            Dim pernamentaddress As String = TextBox76.Text : If pernamentaddress = "" Then pernamentaddress = 0
            Dim correspondenceaddress As String = TextBox75.Text : If correspondenceaddress = "" Then correspondenceaddress = 0
            Dim picture As String = TextBox84.Text : If picture = "" Then picture = 0


            ' The column list, the placeholder list and the AddWithValue calls all run in the same
            ' 26-item order. A column added to one must be added at the same position in the other
            ' two.
            strsql = "INSERT INTO Employees  ([employeeid], [firstname], [middlename], [surname], [jobposition], [email], [country], [personalnumber], [businessnumber], [contractsince], [isactive], [contractofindefiniteduration], [endofcontract], [bruttoincome], [costpermonth], [managersname], [location], [department], [fulltimeparttime], [maritalstatus], [sex], [bankaccountnumber], [socialsecuritynumber], [pernamentaddress], [correspondenceaddress], [picture]) values (@employeeid,@firstname,@middlename,@surname,@jobposition,@email,@country,@personalnumber,@businessnumber,@contractsince, @isactive,@contractofindefiniteduration,@endofcontract,@bruttoincome,@costpermonth,@managersname,@location,@department,@fulltimeparttime,@maritalstatus,@sex,@bankaccountnumber,@socialsecuritynumber,@pernamentaddress,@correspondenceaddress,@picture)"
            Dim command As OleDbCommand = New OleDbCommand(strsql, connection)
            command.Parameters.AddWithValue("@employeeid", employeeid)
            command.Parameters.AddWithValue("@firstname", firstname)
            command.Parameters.AddWithValue("@middlename", middlename)
            command.Parameters.AddWithValue("@surname", surname)
            command.Parameters.AddWithValue("@jobposition", jobposition)
            command.Parameters.AddWithValue("@email", email)
            command.Parameters.AddWithValue("@country", country)
            command.Parameters.AddWithValue("@personalnumber", personalnumber)
            command.Parameters.AddWithValue("@businessnumber", businessnumber)
            command.Parameters.AddWithValue("@contractsince", contractsince)
            command.Parameters.AddWithValue("@isactive", isactive)
            command.Parameters.AddWithValue("@contractofindefiniteduration", contractofindefiniteduration)
            command.Parameters.AddWithValue("@endofcontract", endofcontract)
            command.Parameters.AddWithValue("@bruttoincome", bruttoincome)
            command.Parameters.AddWithValue("@costpermonth", costpermonth)
            command.Parameters.AddWithValue("@managersname", managersname)
            command.Parameters.AddWithValue("@location", location)
            command.Parameters.AddWithValue("@department", department)
            command.Parameters.AddWithValue("@fulltimeparttime", fulltimeparttime)
            command.Parameters.AddWithValue("@maritalstatus", maritalstatus)
            command.Parameters.AddWithValue("@sex", sex)
            command.Parameters.AddWithValue("@bankaccountnumber", bankaccountnumber)
            command.Parameters.AddWithValue("@socialsecuritynumber", socialsecuritynumber)
            command.Parameters.AddWithValue("@pernamentaddress", pernamentaddress)
            command.Parameters.AddWithValue("@correspondenceaddress", correspondenceaddress)
            command.Parameters.AddWithValue("@picture", picture)


            ' The row count returned here is ignored; success is assumed whenever no exception is
            ' thrown.
            command.ExecuteNonQuery()
            command.Dispose()
            connection.Close()
            MessageBox.Show("Data Saved!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As OleDb.OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex2 As Exception
            MsgBox(ex2.Message, MsgBoxStyle.Critical, "General Error")
        End Try

        ' Access table names are not case-sensitive, so "employees" reads the table that was
        ' inserted into as "Employees". As in the inventory insert, this reload runs whether or
        ' not the insert succeeded. A connection that never opened makes it fail again with a
        ' second message.
        Dim sSql4 As String = "select * from employees"
        Dim dt4 As New DataTable
        Dim adp4 As New OleDbDataAdapter(sSql4, connection)
        Try
            adp4.Fill(dt4)
            Me.DataGridView4.DataSource = dt4
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Close here also covers the case where the insert threw after Open and left the
            ' connection open.
            connection.Close()
        End Try

    End Sub

End Class
