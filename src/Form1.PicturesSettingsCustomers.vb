' Event handlers on Form1 cover four jobs: picking pictures, opening other forms, styling the
' navigation bar and switching tabs, and writing customers and invoices to a database file through
' OLE DB. The customer update and insert handlers read the same set of boxes and combo boxes, so
' one filled-in screen can be sent either as an update of an existing companyid or as a new row.
' Each database handler builds its own connection from the file path in TextBox85, runs one
' parameterized command, then reloads the whole table into a grid so the user sees the result.
' TextBox85 must hold a readable file path before any database button is used; otherwise Open
' fails and an error box is shown.
Imports System.Data.SqlClient
Imports Guifreaks.NavigationBar
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits Form


    Private Sub BindingNavigator4_RefreshItems(sender As Object, e As EventArgs) Handles BindingNavigator4.RefreshItems

        If (TextBox39.Text = "") Then
            'Nic
        Else

        End If

    End Sub

    Private Sub PictureBox5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox5.MouseLeave
    End Sub

    ''' <summary>
    ''' Form2 is used through its default instance, so repeated clicks reuse the same modeless
    ''' window unless it was closed, in which case a fresh one is created.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

        Form2.Show()

    End Sub
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' A new dialog is created on each click, so nothing such as the last folder or filter is
        ' kept in this object between clicks.
        Dim OpenFileDialog1 As New OpenFileDialog()

        With OpenFileDialog1
            .CheckFileExists = True
            .ShowReadOnly = False
            ' The filter string alternates label and pattern separated by bars, giving two
            ' entries: all files, and the three image extensions joined by semicolons.
            .Filter = _
                "All Files|*.*|" & _
                "Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            ' FilterIndex counts from 1, so 2 selects the image entry rather than "All Files" when
            ' the dialog opens.
            .FilterIndex = 2


            If .ShowDialog() = DialogResult.OK Then
                Try
                    ' Image.FromFile keeps the file open for as long as the image lives. A file
                    ' that is not a supported image raises an exception here, which the Catch
                    ' below turns into a message instead of a crash.
                    PictureBox3.Image = Image.FromFile(.FileName)
                    ' The path is written only after the image loads, so a failed load leaves both
                    ' the picture and the path box as they were.
                    TextBox81.Text = OpenFileDialog1.FileName
                Catch Ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
                End Try
            End If
        End With
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click

        Form3.Show()
    End Sub

    ''' <summary>
    ''' Same flow as Button24, but it fills PictureBox4 and records the chosen path in TextBox84.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim OpenFileDialog1 As New OpenFileDialog()

        With OpenFileDialog1
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = _
                "All Files|*.*|" & _
                "Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            .FilterIndex = 2


            If .ShowDialog() = DialogResult.OK Then
                Try
                    ' A failure here skips the next line, so TextBox84 keeps its previous path
                    ' whenever the image can't be loaded.
                    PictureBox4.Image = Image.FromFile(.FileName)
                    TextBox84.Text = OpenFileDialog1.FileName
                Catch Ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
                End Try
            End If
        End With
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

        Form4.Show()
    End Sub
    ''' <summary>
    ''' Same picker flow again, targeting PictureBox6 and TextBox39.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        Dim OpenFileDialog1 As New OpenFileDialog()

        With OpenFileDialog1
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = _
                "All Files|*.*|" & _
                "Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            .FilterIndex = 2


            If .ShowDialog() = DialogResult.OK Then
                Try
                    PictureBox6.Image = Image.FromFile(.FileName)
                    ' The path goes into TextBox39, the same box that the RefreshItems handler of
                    ' BindingNavigator4 checks.
                    TextBox39.Text = OpenFileDialog1.FileName
                Catch Ex As Exception
                    MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
                End Try
            End If
        End With
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Form5.Show()
    End Sub

    Private Sub ToolStripButton59_Click(sender As Object, e As EventArgs) Handles ToolStripButton59.Click

        Try

            ' EndEdit commits the row being edited through the binding source into the dataset;
            ' without it, the current row's pending changes would not be seen by Update.
            Me.EmployeesBindingSource.EndEdit()
            ' The table adapter sends only rows marked added, changed or deleted; if nothing
            ' changed, nothing is written, and the "Data Saved" box still appears.
            Me.EmployeesTableAdapter.Update(Me.DatabaseDataSet5.Employees)
            MsgBox("Data Saved")

        Catch ex As Exception
            ' Any failure in the save, whether connection, constraint or concurrency, ends up in
            ' this one generic message, and the exception text is not shown.
            MsgBox("Error occured")

        End Try
        Dim sdap As SqlClient.SqlDataAdapter

        Me.InventoryBindingSource.EndEdit()

        Dim Cb As New SqlCommandBuilder(sdap)
        Try

            sdap.Update(Me.DatabaseDataSet5.Employees)
        Catch ex As Exception


        End Try

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The text of the selected item is matched against the exact strings below, so an item
        ' whose wording differs by even one character falls through and leaves the layout style
        ' unchanged.
        Select Case ComboBox1.SelectedItem.ToString

            Case "Office 2003 Blue"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2003Blue

            Case "Office 2003 Green"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2003Green

            Case "Office 2003 Silver"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2003Silver
            Case "Office 2007 Blue"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2007Blue
            Case "Office 2007 Black"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2007Black
            Case "Office 2007 Silver"
                NaviBar9.LayoutStyle = NaviLayoutStyle.Office2007Silver
            Case "Office 2010"
            Case "Office Guifreaks"
        End Select

    End Sub

    Private Sub ZoznamUžívateľovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZoznamUžívateľovToolStripMenuItem.Click
        ' Index 6 is selected and every other page from 0 to 7 is hidden, so the tab control must
        ' have at least eight pages; a smaller count throws when the index is out of range.
        Me.tabControl1.SelectedIndex = 6
        Me.tabControl1.TabPages(0).Hide()
        Me.tabControl1.TabPages(1).Visible = False
        Me.tabControl1.TabPages(2).Visible = False
        Me.tabControl1.TabPages(3).Visible = False
        Me.tabControl1.TabPages(4).Visible = False
        Me.tabControl1.TabPages(5).Visible = False
        Me.tabControl1.TabPages(7).Visible = False

    End Sub

    Private Sub ShowSettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowSettingsToolStripMenuItem.Click
        ' Jumps straight to page 7 and hides no other pages.
        Me.tabControl1.SelectedIndex = 7
    End Sub

    ''' <summary>
    ''' Form8 is opened through its default instance as a modeless window.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Form8.Show()
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click

    End Sub

    ''' <summary>
    ''' Updates the customer whose companyid is in TextBox20 with every field from the customer
    ''' boxes, then reloads the Customers table into DataGridView1.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Dim con As New OleDbConnection
        ' EditMode is set on every click; EditOnEnter puts a cell into edit mode as soon as it
        ' gets focus.
        DataGridView1.EditMode = DataGridViewEditMode.EditOnEnter
        ' The whole text of TextBox85 is appended as the data source, so it must be a plain file
        ' path; an empty box gives a connection that fails at Open.
        con.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & TextBox85.Text
        Try
            con.Open()
            ' Empty fields are replaced with "a" before the command is built, and the replacement
            ' is written back into the boxes, so the user sees "a" afterwards. For example, a
            ' blank city is stored as "a".
            If TextBox20.Text = "" Then
                ' With a blank id the WHERE clause looks for companyid "a", so unless such a row
                ' exists nothing is updated and the warning below is shown.
                TextBox20.Text = "a"
            End If
            If TextBox6.Text = "" Then
                TextBox6.Text = "a"
            End If
            If TextBox95.Text = "" Then
                TextBox95.Text = "a"
            End If
            If TextBox2.Text = "" Then
                TextBox2.Text = "a"
            End If
            If TextBox3.Text = "" Then
                TextBox3.Text = "a"
            End If
            If TextBox4.Text = "" Then
                TextBox4.Text = "a"
            End If
            If TextBox5.Text = "" Then
                TextBox5.Text = "a"
            End If
            If TextBox26.Text = "" Then
                TextBox26.Text = "a"
            End If
            If TextBox99.Text = "" Then
                TextBox99.Text = "a"
            End If
            If TextBox98.Text = "" Then
                TextBox98.Text = "a"
            End If
            If TextBox97.Text = "" Then
                TextBox97.Text = "a"
            End If
            If TextBox96.Text = "" Then
                TextBox96.Text = "a"
            End If
            If TextBox94.Text = "" Then
                TextBox94.Text = "a"
            End If
            If ComboBox12.Text = "" Then
                ComboBox12.Text = "a"
            End If
            If ComboBox11.Text = "" Then
                ComboBox11.Text = "a"
            End If
            If TextBox65.Text = "" Then
                TextBox65.Text = "a"
            End If
            If TextBox64.Text = "" Then
                TextBox64.Text = "a"
            End If
            If TextBox62.Text = "" Then
                TextBox62.Text = "a"
            End If

            ' Placeholders appear in this order: the eighteen SET columns first, then companyid in
            ' the WHERE clause. The AddWithValue calls below follow exactly that order.
            Dim strsql As String = "UPDATE Customers SET companyname = @companyname, title = @title, firstname = @firstname, middlename = @middlename, surname = @surname, street = @street, city = @city, zipcode = @zipcode, country = @country, telephone = @telephone, mobile = @mobile, website = @website, billingaccount = @billingaccount, gender = @gender, maritalstatus = @maritalstatus, noofemployees = @noofemployees, orders = @orders, details = @details where companyid=@companyid"

            Dim cmd As OleDbCommand = New OleDbCommand(strsql, con)
            ' OLE DB binds command parameters by position, not by name, so the order of these
            ' calls must match the order of the placeholders in strsql. Swapping two lines would
            ' silently store values in the wrong columns.
            cmd.Parameters.AddWithValue("@companyname", TextBox6.Text)
            cmd.Parameters.AddWithValue("@title", TextBox95.Text)
            cmd.Parameters.AddWithValue("@firstname", TextBox2.Text)
            cmd.Parameters.AddWithValue("@middlename", TextBox3.Text)
            cmd.Parameters.AddWithValue("@surname", TextBox4.Text)
            cmd.Parameters.AddWithValue("@street", TextBox5.Text)
            cmd.Parameters.AddWithValue("@city", TextBox26.Text)
            cmd.Parameters.AddWithValue("@zipcode", TextBox99.Text)
            cmd.Parameters.AddWithValue("@country", TextBox98.Text)
            cmd.Parameters.AddWithValue("@telephone", TextBox97.Text)
            cmd.Parameters.AddWithValue("@mobile", TextBox96.Text)
            cmd.Parameters.AddWithValue("@website", TextBox94.Text)
            cmd.Parameters.AddWithValue("@billingaccount", TextBox69.Text)
            cmd.Parameters.AddWithValue("@gender", ComboBox12.Text)
            cmd.Parameters.AddWithValue("@maritalstatus", ComboBox11.Text)
            cmd.Parameters.AddWithValue("@noofemployees", TextBox65.Text)
            cmd.Parameters.AddWithValue("@orders", TextBox64.Text)
            cmd.Parameters.AddWithValue("@details", TextBox62.Text)
            ' companyid is added last because its placeholder is the last one in the statement, in
            ' the WHERE clause.
            cmd.Parameters.AddWithValue("@companyid", TextBox20.Text)
            ' ExecuteNonQuery returns the number of rows changed: none when no row has this companyid.
            If cmd.ExecuteNonQuery() = 0 Then
                MessageBox.Show("No record has this ID.", "Register", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Updated Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' con is still open here, and Fill leaves a connection that is already open as it is;
            ' Finally closes it.
            Dim selectsql As String = "select * from Customers"
            Dim dt As DataTable = New DataTable
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(selectsql, con)
            da.Fill(dt)
            ' A new DataTable replaces the grid's source on each update, so edits made directly in
            ' the grid before this are discarded from view.
            DataGridView1.DataSource = dt
        Catch ex As OleDbException
            ' OleDbException is caught before the general Exception because the first matching
            ' Catch wins; reversing them would route every OLE DB error to the general handler.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            con.Close()
        End Try


    End Sub



    ''' <summary>
    ''' Inserts one customer row built from the same boxes as the update handler, then reloads
    ''' Customers into DataGridView1 whether or not the insert worked.
    ''' </summary>
    Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Dim con As New OleDbConnection
        Try
            Dim providerstring As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
            Dim filepath As String = TextBox85.Text

            Dim filestring As String = providerstring & filepath
            con.ConnectionString = filestring
            ' Open throws when the path in TextBox85 is missing or not a readable database. That
            ' skips the insert and lands in a Catch below; the reload after the Try is still
            ' attempted and fails in the same way.
            con.Open()
            Dim strsql, companyid, companyname, title, firstname, middlename, surname, street, city, zipcode, country, telephone, mobile, website, billingaccount, gender, maritalstatus, noofemployees, orders, details As String
            ' companyid gets no default, so an empty TextBox20 sends an empty string as the id.
            companyid = TextBox20.Text
            companyname = TextBox6.Text
            If companyname = "" Then
                ' The variable is a String, so the integer 0 is converted to the text "0". A blank
                ' company name is therefore stored as "0" here, while the update handler would
                ' store "a". Unlike the update handler, the boxes themselves are left blank.
                companyname = 0
            End If
            title = TextBox95.Text
            If title = "" Then
                title = 0
            End If
            firstname = TextBox2.Text
            If firstname = "" Then
                firstname = 0
            End If
            middlename = TextBox3.Text
            If middlename = "" Then
                middlename = 0
            End If
            surname = TextBox4.Text
            If surname = "" Then
                surname = 0
            End If
            street = TextBox5.Text
            If street = "" Then
                street = 0
            End If
            city = TextBox26.Text
            If city = "" Then
                city = 0
            End If
            zipcode = TextBox99.Text
            If zipcode = "" Then
                zipcode = 0
            End If
            country = TextBox98.Text
            If country = "" Then
                country = 0
            End If
            telephone = TextBox97.Text
            If telephone = "" Then
                telephone = 0
            End If
            mobile = TextBox96.Text
            If mobile = "" Then
                mobile = 0
            End If
            website = TextBox94.Text
            If website = "" Then
                website = 0
            End If

            billingaccount = TextBox69.Text
            If billingaccount = "" Then
                billingaccount = 0
            End If
            gender = ComboBox12.Text
            If gender = "" Then
                gender = 0
            End If
            maritalstatus = ComboBox11.Text
            If maritalstatus = "" Then
                maritalstatus = 0
            End If
            noofemployees = TextBox65.Text
            If noofemployees = "" Then
                noofemployees = 0
            End If
            orders = TextBox64.Text
            If orders = "" Then
                orders = 0
            End If
            details = TextBox62.Text
            If details = "" Then
                details = 0
            End If

            ' The column list and the values list are in the same order, and the parameters below
            ' follow that order too, since binding is positional.
            strsql = "INSERT INTO customers " & _
                 " ([companyid], [companyname], [title], [firstname], [middlename], [surname], [street], [city], [zipcode], [country], [telephone], [mobile], [website], [billingaccount], [gender], [maritalstatus], [noofemployees], [orders], [details])" & _
                 " values (@companyid,@companyname,@title,@firstname," & _
                 "@middlename,@surname,@street,@city,@zipcode,@country," & _
                 "@telephone,@mobile,@website,@billingaccount,@gender," & _
                 "@maritalstatus,@noofemployees,@orders,@details)"
            ' The command runs on the connection opened above; it has no transaction, so the
            ' single insert is committed as soon as it runs.
            Dim cmd As New OleDbCommand(strsql, con)
            cmd.Parameters.AddWithValue("@companyid", companyid)
            cmd.Parameters.AddWithValue("@companyname", companyname)
            cmd.Parameters.AddWithValue("@title", title)
            cmd.Parameters.AddWithValue("@firstname", firstname)
            cmd.Parameters.AddWithValue("@middlename", middlename)
            cmd.Parameters.AddWithValue("@surname", surname)
            cmd.Parameters.AddWithValue("@street", street)
            cmd.Parameters.AddWithValue("@city", city)
            cmd.Parameters.AddWithValue("@zipcode", zipcode)
            cmd.Parameters.AddWithValue("@country", country)
            cmd.Parameters.AddWithValue("@telephone", telephone)
            cmd.Parameters.AddWithValue("@mobile", mobile)
            cmd.Parameters.AddWithValue("@website", website)
            cmd.Parameters.AddWithValue("@billingaccount", billingaccount)
            cmd.Parameters.AddWithValue("@gender", gender)
            cmd.Parameters.AddWithValue("maritalstatus", maritalstatus)
            cmd.Parameters.AddWithValue("@noofemployees", noofemployees)
            cmd.Parameters.AddWithValue("@orders", orders)
            cmd.Parameters.AddWithValue("@details", details)

            ' The connection is closed here on the success path. A failure jumps to the Catch
            ' blocks with con still in whatever state it reached, and the reload below closes it.
            cmd.ExecuteNonQuery()
            ' Dispose and Close run only when ExecuteNonQuery returns without throwing; on
            ' failure, closing is left to the reload's Finally.
            cmd.Dispose()
            con.Close()
            MessageBox.Show("Saved Successfully!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As OleDbException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
  

        ' This runs after the Try block whether or not the insert succeeded. After a successful
        ' insert con is closed, and Fill opens a closed connection itself and closes it again when
        ' done. A database that can't be read is reported here too.
        Dim selectsql As String = "select * from Customers"
       

        Dim dt As DataTable = New DataTable
       
        ' The adapter reuses the same connection object as the insert, so the reload reads the
        ' database file named in TextBox85 at the time of the click.
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(selectsql, con)
        Try
            da.Fill(dt)
            DataGridView1.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Close on a connection that is already closed does nothing, so this is harmless after
            ' a successful insert, where it was closed earlier.
            con.Close()
        End Try


    End Sub
    '---------------------------------------------INVOICE-----------------------------------------

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ' Inserts one invoice row built from the invoice boxes, pickers and combo boxes, then
        ' reloads Invoices into DataGridView2.
        Dim con As New OleDbConnection
        Try
            Dim providerstring As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source ="
            Dim filepath As String = TextBox85.Text

            Dim filestring As String = providerstring & filepath
            con.ConnectionString = filestring
            ' A bad or empty path makes Open throw here. The insert is skipped and an error box is
            ' shown, and then the reload below raises its own error box.
            con.Open()
            ' Every value, including dates, amounts and quantities, is held as a String, so the
            ' database receives text and must convert it for non-text columns; text it can't
            ' convert makes the insert fail with an OLE DB error.
            Dim strsql, customerid, invoicenumber, billtoparty, billtopartyaddress, billtopartycity, billtopartycountry, dateinvoices, duedate, shiptoparty, shiptopartyaddress, shiptopartycity, shiptopartycountry, nameoftheproduct, description, createdby, ponumber, quantity, unitammount, taxpercentage, totalammount, alreadypaid, additionalinfo, addscan, scanpreview, status As String
            ' customerid has no default, so an empty TextBox58 inserts an empty string.
            customerid = TextBox58.Text
            invoicenumber = TextBox17.Text
            If invoicenumber = "" Then
                ' The integer 0 becomes the string "0" on assignment, so a blank invoice number is
                ' stored as "0".
                invoicenumber = 0
            End If
            billtoparty = TextBox16.Text
            If billtoparty = "" Then
                billtoparty = 0
            End If
            billtopartyaddress = TextBox15.Text
            If billtopartyaddress = "" Then
                billtopartyaddress = 0
            End If
            billtopartycity = TextBox14.Text
            If billtopartycity = "" Then
                billtopartycity = 0
            End If
            billtopartycountry = TextBox13.Text
            If billtopartycountry = "" Then
                billtopartycountry = 0
            End If
            ' DateTimePicker.Text gives the date as displayed text in the control's format, not as
            ' a DateTime value, so what is stored depends on that format.
            dateinvoices = DateTimePicker2.Text
            If dateinvoices = "" Then
                dateinvoices = 0
            End If
            duedate = DateTimePicker9.Text
            If duedate = "" Then
                duedate = 0
            End If
            shiptoparty = TextBox54.Text
            If shiptoparty = "" Then
                shiptoparty = 0
            End If
            shiptopartyaddress = TextBox53.Text
            If shiptopartyaddress = "" Then
                shiptopartyaddress = 0
            End If
            shiptopartycity = TextBox52.Text
            If shiptopartycity = "" Then
                shiptopartycity = 0
            End If
            shiptopartycountry = TextBox55.Text
            If shiptopartycountry = "" Then
                shiptopartycountry = 0
            End If
            nameoftheproduct = TextBox11.Text
            If nameoftheproduct = "" Then
                nameoftheproduct = 0
            End If
            description = TextBox10.Text
            If description = "" Then
                description = 0
            End If
            ' createdby comes from login.username, not from a box on this form.
            createdby = login.username
            If createdby = "" Then
                createdby = 0
            End If
            ponumber = TextBox59.Text
            If ponumber = "" Then
                ponumber = 0
            End If
            ' Quantity, unit amount, tax and total are taken as typed and not computed or checked
            ' against one another here. A total of "120" is stored even if the quantity and price
            ' give a different figure.
            quantity = TextBox12.Text
            If quantity = "" Then
                quantity = 0
            End If
            unitammount = TextBox51.Text
            If unitammount = "" Then
                unitammount = 0
            End If
            taxpercentage = TextBox50.Text
            If taxpercentage = "" Then
                taxpercentage = 0
            End If
            totalammount = TextBox60.Text
            If totalammount = "" Then
                totalammount = 0
            End If
            ' The combo box text is used, so a typed value not in its list is stored just the
            ' same.
            alreadypaid = ComboBox10.Text
            If alreadypaid = "" Then
                alreadypaid = 0
            End If
            additionalinfo = TextBox56.Text
            If additionalinfo = "" Then
                additionalinfo = 0
            End If
            addscan = TextBox61.Text
            If addscan = "" Then
                addscan = 0
            End If
            ' scanpreview is always "0" here, because it is set from the constant rather than from
            ' a control.
            scanpreview = 0
            If scanpreview = "" Then
                scanpreview = 0
            End If
            status = ComboBox3.Text
            If status = "" Then
                status = 0
            End If

            ' Twenty-five columns and twenty-five placeholders appear in matching order; the
            ' parameters below must keep that order because binding is positional.
            strsql = "INSERT INTO Invoices " & _
                " ([customerid], [invoicenumber], [billtoparty], [billtopartyaddress], [billtopartycity]," & _
                " [billtopartycountry], [dateinvoices], [duedate], [shiptoparty], [shiptopartyaddress], [shiptopartycity]," & _
                " [shiptopartycountry], [nameoftheproduct], [description], [createdby], [ponumber], [quantity]," & _
                " [unitammount], [taxpercentage], [totalammount], [alreadypaid], [additionalinfo], [addscan], [scanpreview]," & _
                " [status]) values (@customerid,@invoicenumber,@billtoparty,@billtopartyaddress,@billtopartycity,@billtopartycountry," & _
                "@dateinvoices,@duedate,@shiptoparty,@shiptopartyaddress, @shiptopartycity,@shiptopartycountry,@nameoftheproduct,@description," & _
                "@createdby,@ponumber,@quantity,@unitammount,@taxpercentage,@totalammount,@alreadypaid, @additionalinfo,@addscan,@scanpreview,@status)"
            Dim cmd As New OleDbCommand(strsql, con)
            ' Each AddWithValue infers a string parameter type, since every variable passed here
            ' is a String.
            cmd.Parameters.AddWithValue("@customerid", customerid)
            cmd.Parameters.AddWithValue("@invoicenumber", invoicenumber)
            cmd.Parameters.AddWithValue("@billtoparty", billtoparty)
            cmd.Parameters.AddWithValue("@billtopartyaddress", billtopartyaddress)
            cmd.Parameters.AddWithValue("@billtopartycity", billtopartycity)
            cmd.Parameters.AddWithValue("@billtopartycountry", billtopartycountry)
            cmd.Parameters.AddWithValue("@dateinvoices", dateinvoices)
            cmd.Parameters.AddWithValue("@duedate", duedate)
            cmd.Parameters.AddWithValue("@shiptoparty", shiptoparty)
            cmd.Parameters.AddWithValue("@shiptopartyaddress", shiptopartyaddress)
            cmd.Parameters.AddWithValue("@shiptopartycity", shiptopartycity)
            cmd.Parameters.AddWithValue("@shiptopartycountry", shiptopartycountry)
            cmd.Parameters.AddWithValue("@nameoftheproduct", nameoftheproduct)
            cmd.Parameters.AddWithValue("@description", description)
            cmd.Parameters.AddWithValue("@createdby", createdby)
            cmd.Parameters.AddWithValue("@ponumber", ponumber)
            cmd.Parameters.AddWithValue("@quantity", quantity)
            cmd.Parameters.AddWithValue("@unitammount", unitammount)
            cmd.Parameters.AddWithValue("@taxpercentage", taxpercentage)
            cmd.Parameters.AddWithValue("@totalammount", totalammount)
            cmd.Parameters.AddWithValue("@alreadypaid", alreadypaid)
            cmd.Parameters.AddWithValue("@additionalinfo", additionalinfo)
            cmd.Parameters.AddWithValue("@addscan", addscan)
            cmd.Parameters.AddWithValue("@scanpreview", scanpreview)
            cmd.Parameters.AddWithValue("@status", status)


            ' The return value is not checked; a successful insert adds exactly one row, and any
            ' failure throws instead.
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            con.Close()
            ' This box appears only when ExecuteNonQuery, Dispose and Close all finished without
            ' throwing.
            MessageBox.Show("Data Saved!", "Register", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As OleDbException
            ' OLE DB errors, such as a column that can't take the given text or a duplicate key,
            ' get a separate title from the other exceptions caught below.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Oledb Error")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try


        ' This runs whether or not the insert succeeded. Fill opens the closed connection itself
        ' and closes it afterwards; one left open by a failed insert is closed by Finally.
        Dim selectsql As String = "select * from Invoices"
        Dim dt As DataTable = New DataTable
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(selectsql, con)
        Try
            da.Fill(dt)
            ' The invoice grid is bound to a fresh table each time, so it shows every row in
            ' Invoices, including the one just inserted.
            DataGridView2.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' This runs whether Fill succeeded or not, so the connection is never left open when
            ' the handler returns.
            con.Close()
        End Try
    End Sub


End Class
