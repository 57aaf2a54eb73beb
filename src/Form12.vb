''' <summary>
''' Collects one received-invoice expense record in text boxes and a combo box, then outputs it as a
''' printed page, a print preview or an Excel workbook. Printing and preview both rely on the single
''' PrintPage handler, which builds the page from the current control values, and the Excel export
''' writes the same fields in the same order into labelled cells. A scanned invoice image can be
''' attached. Its path is kept in TextBox39, so clicking the picture later opens that file. Two
''' ribbon buttons only show a message.
''' </summary>
Public Class Form12

    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These two choices become the value printed on the last field line and written to cell
        ' B19.
        ComboBox9.Items.Add("Regular")
        ComboBox9.Items.Add("Ad Hoc")
    End Sub

    Private Sub RibbonButton2_Click(sender As Object, e As EventArgs) Handles RibbonButton2.Click
        Close()
    End Sub

    Private Sub RibbonButton3_Click(sender As Object, e As EventArgs) Handles RibbonButton3.Click
        ' This prints straight to the printer through the PrintPage handler. Unlike the preview
        ' button, it does not check that the expense ID is filled.
        PrintDocument1.Print()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim FileToOpen As New OpenFileDialog()
        With FileToOpen
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            ' FilterIndex is 1-based, so 2 preselects the image-type entry instead of All Files.
            .FilterIndex = 2

            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                ' Image.FromFile keeps the file open while the image is shown, and the scan it
                ' replaces is disposed. A file that is not a readable image is reported.
                Try
                    Dim old As Image = PictureBox6.Image
                    PictureBox6.Image = Image.FromFile(.FileName)
                    If old IsNot Nothing Then old.Dispose()
                    ' The stored path is what PictureBox6_Click later hands to Process.Start.
                    TextBox39.Text = FileToOpen.FileName
                Catch ex As Exception
                    MsgBox("Unable to load the file.")
                End Try

            End If
        End With

    End Sub

    Private Sub RibbonButton4_Click(sender As Object, e As EventArgs) Handles RibbonButton4.Click
        ' Only the expense ID is required. Any other empty field is still printed as its label
        ' with nothing after it.
        If TextBox34.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        ' The preview is maximized and takes the form's icon so it looks like part of this window.
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.Icon = Icon
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The fonts are created for each page and disposed at the end of the handler. HasMorePages
        ' is never set, so each print job is exactly one page.
        Dim myFont As New Font("Segoe UI", 14, FontStyle.Regular)
        Dim myFontBold As New Font("Segoe UI", 16, FontStyle.Bold)
        Dim myFontLogo As New Font("Segoe UI", 11, FontStyle.Regular)
        ' DrawString honours the vbCrLf breaks, so this one string prints as a column of
        ' label/value lines starting at the body origin.
        Dim printString As String = "Expense ID: " & TextBox34.Text & vbCrLf &
"Expense: " & TextBox29.Text & vbCrLf &
"Quantity: " & TextBox33.Text & vbCrLf &
"Type of expense: " & TextBox32.Text & vbCrLf &
"Invoice number: " & TextBox43.Text & vbCrLf &
"Ammount: " & TextBox31.Text & vbCrLf &
"Tax %: " & TextBox30.Text & vbCrLf &
"Date received: " & DateTimePicker5.Text & vbCrLf &
"Due Date: " & DateTimePicker4.Text & vbCrLf &
"Name of the product/service: " & TextBox37.Text & vbCrLf &
"Created by: " & TextBox35.Text & vbCrLf &
"Paid to: " & TextBox36.Text & vbCrLf &
"Paid To Party Account Number: " & TextBox40.Text & vbCrLf &
"Address:  " & TextBox28.Text & vbCrLf &
"City: " & TextBox27.Text & vbCrLf &
"Country: " & TextBox1.Text & vbCrLf &
"Regular/Ad Hoc expense: " & ComboBox9.Text & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf

        ' Coordinates are in the printer's default hundredths of an inch. The body starts 1 inch
        ' down, the title sits above it at 0.3 inch, and the footer is drawn 10 inches down.
        e.Graphics.DrawString(printString, myFont, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Expenses - Invoices Received", myFontBold, Brushes.Black, 100, 30)
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.erp-vendor.example.", myFontLogo, Brushes.Black, 100, 1000)
        myFont.Dispose()
        myFontBold.Dispose()
        myFontLogo.Dispose()
    End Sub

    Private Sub RibbonButton5_Click(sender As Object, e As EventArgs) Handles RibbonButton5.Click
        Dim app As Object
        ' CreateObject starts Excel through COM by its ProgID. Because the variables are typed
        ' Object, every Workbooks, Range and SaveAs call is resolved at run time.
        app = CreateObject("Excel.Application")
        Dim wb As Object
        Dim ws As Object
        'create a new object for excel application
        wb = app.Workbooks.Add
        ' Excel collections are 1-based, so index 1 is the first sheet of the new workbook.
        ws = wb.Worksheets(1)
        'Header name of the form
        ws.Range("A1:B1").Font.Bold = True
        ws.Range("A1").Value = "Expenses - Invoices Received"

        ws.Range("A3").Value = "Expense ID: "
        ws.Range("B3").Value = TextBox34.Text

        ws.Range("A4").Value = "Expense: "
        ws.Range("B4").Value = TextBox29.Text

        ws.Range("A5").Value = "Quantity: "
        ws.Range("B5").Value = TextBox33.Text

        ws.Range("A6").Value = "Type of expense: "
        ws.Range("B6").Value = TextBox32.Text

        ws.Range("A7").Value = "Invoice number: "
        ws.Range("B7").Value = TextBox43.Text

        ws.Range("A8").Value = "Ammount: "
        ws.Range("B8").Value = TextBox31.Text

        ws.Range("A9").Value = "Tax %: "
        ws.Range("B9").Value = TextBox30.Text

        ws.Range("A10").Value = "Date received: "
        ws.Range("B10").Value = DateTimePicker5.Text

        ws.Range("A11").Value = "Due Date: "
        ws.Range("B11").Value = DateTimePicker4.Text

        ws.Range("A12").Value = "Name of the product/service: "
        ws.Range("B12").Value = TextBox37.Text

        ws.Range("A13").Value = "Created by: "
        ws.Range("B13").Value = TextBox35.Text

        ws.Range("A14").Value = "Paid to: "
        ws.Range("B14").Value = TextBox36.Text

        ws.Range("A15").Value = "Paid To Party Account Number: "
        ws.Range("B15").Value = TextBox40.Text

        ws.Range("A16").Value = "Address: "
        ws.Range("B16").Value = TextBox28.Text

        ws.Range("A17").Value = "City: "
        ws.Range("B17").Value = TextBox27.Text

        ws.Range("A18").Value = "Country: "
        ws.Range("B18").Value = TextBox1.Text

        ws.Range("A19").Value = "Regular/Ad Hoc expense: "
        ws.Range("B19").Value = ComboBox9.Text

        ws.Range("A22").Font.Size = "10"
        ws.Range("A22").Value = "Exported from CYLATRA Information System Software. http://www.erp-vendor.example."

        Using dlg As New SaveFileDialog()
            dlg.Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx"
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Try
                    ' Errors raised by Excel while saving, such as a locked or invalid path, are
                    ' caught here and their message is shown.
                    wb.SaveAs(dlg.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End Using
        ' References are dropped before Quit and GC.Collect so the COM wrappers can be released
        ' and Excel can exit. This runs even when the save dialog is cancelled or the file can't
        ' be written.
        ws = Nothing
        wb = Nothing
        ' Quit ends the Excel process started by CreateObject, which otherwise stays running in
        ' the background after the form moves on.
        app.Quit()
        app = Nothing
        GC.Collect()
    End Sub
    Private Sub RibbonButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton1.Click
        ' This is a placeholder: the button only shows a message.
        MsgBox("This function is not avaiable in the demo")
    End Sub
    Private Sub RibbonButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonButton7.Click
        ' This is a placeholder as well: the button only shows a message.
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Try
            ' The stored image path is opened with whatever program the shell associates with it.
            ' An empty path, or a file that has since been moved, raises an exception that the
            ' catch reports.
            Process.Start(TextBox39.Text)
        Catch ex As Exception
            MsgBox("Unable to load the file.")
        End Try
    End Sub

End Class
