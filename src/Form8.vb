''' <summary>
''' Shows one customer record typed into this form's text and combo boxes and turns it into either a
''' printed page or an Excel workbook. Load fills the two combo boxes with their choices. The
''' preview button requires a company ID before it opens the preview dialog; both preview and direct
''' printing lay out the page through the PrintPage handler. The export button copies the same
''' fields, except the company ID, into label and value cells of a new worksheet through late-bound
''' COM automation, offers a save dialog, and then releases Excel. No state is kept between calls,
''' so each output reads the controls at the moment it runs.
''' </summary>
Public Class Form8
    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These items are added on every Load. Print and export read each combo box's Text, so
        ' whatever text the box shows is what gets output.
        ComboBox11.Items.Add("Married")
        ComboBox11.Items.Add("Single")
        ComboBox12.Items.Add("Male")
        ComboBox12.Items.Add("Female")
    End Sub

    Private Sub RibbonButton2_Click(sender As Object, e As EventArgs) Handles RibbonButton2.Click
        Me.Close()
    End Sub

    Private Sub RibbonButton3_Click(sender As Object, e As EventArgs) Handles RibbonButton3.Click
        ' This prints without the empty-field check that the preview button makes.
        PrintDocument1.Print()
    End Sub

    Private Sub RibbonButton4_Click(sender As Object, e As EventArgs) Handles RibbonButton4.Click
        ' Only the company ID box is checked. Any other empty field still prints, as a label with
        ' nothing after it.
        If TextBox20.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        ' ShowDialog blocks until the preview closes, and rendering the preview raises PrintPage.
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.Icon = Me.Icon
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' HasMorePages is never set, so the document is always a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printFont = New Font("Segoe UI", 14, FontStyle.Regular)
        Dim printFont2 = New Font("Segoe UI", 16, FontStyle.Bold)
        Dim printFont3 = New Font("Segoe UI", 11, FontStyle.Regular)
        ' All fields are joined into one newline-separated string and drawn in one call, so each
        ' line sits one line height below the previous one. The Representative name line has no
        ' value and serves as a heading for the four name lines after it.
        Dim text = "Company ID: " & TextBox20.Text & vbNewLine & _
               "Companyname: " & TextBox6.Text & vbNewLine & _
               "Street: " & TextBox5.Text & vbNewLine & _
               "City: " & TextBox26.Text & vbNewLine & _
               "ZIP Code: " & TextBox99.Text & vbNewLine & _
               "Country: " & TextBox98.Text & vbNewLine & _
               "Telephone " & TextBox97.Text & vbNewLine & _
               "Mobile: " & TextBox96.Text & vbNewLine & _
               "Website: " & TextBox94.Text & vbNewLine & _
               "Representative name: " & vbNewLine & _
               "Title: " & TextBox95.Text & vbNewLine & _
               "First name: " & TextBox2.Text & vbNewLine & _
               "Middle name: " & TextBox3.Text & vbNewLine & _
               "Surname: " & TextBox4.Text & vbNewLine & _
               "Gender: " & ComboBox12.Text & vbNewLine & _
               "Marital Status:  " & ComboBox11.Text & vbNewLine & _
               "Billing account: " & TextBox69.Text & vbNewLine & _
               "No. of Employees: " & TextBox65.Text & vbNewLine & _
               "Orders: " & TextBox64.Text & vbNewLine & _
               "Details: " & TextBox62.Text & vbNewLine & _
               vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine

        ' Coordinates are in hundredths of an inch from the top-left of the page. The body starts
        ' at y=100, the title sits above it at y=30, and the footer is at y=1000, about ten inches
        ' down.
        e.Graphics.DrawString(text, printFont, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Customers - Customers Data", printFont2, Brushes.Black, 100, 30)
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.product-site.example.", printFont3, Brushes.Black, 100, 1000)
        ' The fonts are created anew for each page and disposed only after all drawing is done.
        printFont.Dispose()
        printFont2.Dispose()
        printFont3.Dispose()

    End Sub

    Private Sub RibbonButton5_Click(sender As Object, e As EventArgs) Handles RibbonButton5.Click
        ' Untyped variables make every Excel call late-bound, so member names resolve only at run
        ' time. CreateObject throws if Excel cannot be started.
        Dim xlapp, xlwb, xlws
        xlapp = CreateObject("Excel.Application")
        xlwb = xlapp.Workbooks.Add
        xlws = xlwb.Worksheets(1)


        ' Column A holds the labels and column B the values, one field per row from row 3 to row
        ' 21. Row 11 is label-only, matching the heading on the printed page.
        xlws.Range("A1:B1").Font.Bold = True
        xlws.Range("A1").Value = "Customers - Customer Data"
        xlws.Range("A3").Value = "Companyname: "
        xlws.Range("B3").Value = TextBox6.Text
        xlws.Range("A4").Value = "Street: "
        xlws.Range("B4").Value = TextBox5.Text
        xlws.Range("A5").Value = "City: "
        xlws.Range("B5").Value = TextBox26.Text
        xlws.Range("A6").Value = "ZIP Code: "
        xlws.Range("B6").Value = TextBox99.Text
        xlws.Range("A7").Value = "Country: "
        xlws.Range("B7").Value = TextBox98.Text
        xlws.Range("A8").Value = "Telephone: "
        xlws.Range("B8").Value = TextBox97.Text
        xlws.Range("A9").Value = "Mobile: "
        xlws.Range("B9").Value = TextBox96.Text
        xlws.Range("A10").Value = "Website: "
        xlws.Range("B10").Value = TextBox94.Text
        xlws.Range("A11").Value = "Representative name: "
        xlws.Range("A12").Value = "Title: "
        xlws.Range("B12").Value = TextBox95.Text
        xlws.Range("A13").Value = "First name: "
        xlws.Range("B13").Value = TextBox2.Text
        xlws.Range("A14").Value = "Middle name: "
        xlws.Range("B14").Value = TextBox3.Text
        xlws.Range("A15").Value = "Surname: "
        xlws.Range("B15").Value = TextBox4.Text
        xlws.Range("A16").Value = "Gender: "
        xlws.Range("B16").Value = ComboBox12.Text
        xlws.Range("A17").Value = "Marital Status: "
        xlws.Range("B17").Value = ComboBox11.Text
        xlws.Range("A18").Value = "Billing account: "
        xlws.Range("B18").Value = TextBox69.Text
        xlws.Range("A19").Value = "No. of Employees: "
        xlws.Range("B19").Value = TextBox65.Text
        xlws.Range("A20").Value = "Orders: "
        xlws.Range("B20").Value = TextBox64.Text
        xlws.Range("A21").Value = "Details: "
        xlws.Range("B21").Value = TextBox62.Text

        ' The footer goes in A25, which leaves rows 22 to 24 blank.
        xlws.Range("A25").Font.Size = "10"
        xlws.Range("A25").Value = "Exported from CYLATRA Information System Software. http://www.product-site.example."

        Using SFD As New SaveFileDialog
            SFD.Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx"
            ' If the dialog is cancelled, nothing is saved, but the cleanup below still runs.
            If SFD.ShowDialog = DialogResult.OK Then
                ' A file that can't be written is reported, and Excel still quits below.
                Try
                    xlwb.SaveAs(SFD.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End Using
        ' The references are dropped and Quit is called so the Excel process can exit. GC.Collect
        ' then lets the runtime finalize the COM wrappers that were still held.
        xlws = Nothing
        xlwb = Nothing
        xlapp.Quit()
        xlapp = Nothing
        GC.Collect()

    End Sub

    Private Sub RibbonButton1_Click(sender As Object, e As EventArgs) Handles RibbonButton1.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub RibbonButton7_Click(sender As Object, e As EventArgs) Handles RibbonButton7.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub
End Class
