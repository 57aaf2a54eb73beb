' Collects invoice details from text boxes, date pickers and two combo boxes, and sends them to
' one of three outputs: a printed or previewed page, an Excel workbook built through late-bound
' automation, or the shell for an attached scan. The print and export paths repeat the same labels
' and fields in the same order, so a field added to one should be added to the other to keep the
' two outputs matching. The attachment path is shared state: loading an image stores its file path
' in TextBox61, which the picture click later reads to open it.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing

Public Class Form9
    ''' <summary>
    ''' Load runs once per form instance, so each combo box gets its two choices exactly once.
    ''' </summary>
    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ComboBox10.Items.Add("YES")
        ComboBox10.Items.Add("NO")
        ComboBox3.Items.Add("Sent")
        ComboBox3.Items.Add("Draft")

    End Sub

    Private Sub RibbonButton2_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton2.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Lets the user attach an image and remembers its path so the picture can be reopened later.
    ''' </summary>
    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click

        Dim fd As OpenFileDialog = New OpenFileDialog()
        With fd
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            ' FilterIndex is 1-based, so 2 selects the image filter rather than "All Files".
            .FilterIndex = 2
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Image.FromFile keeps the file open for as long as the image is in use; the scan
                ' it replaces is disposed, which releases its file.
                Try
                    ' The old image is disposed only after the new one is assigned. If FromFile
                    ' throws on an unreadable or non-image file, the previous picture and path
                    ' stay in place.
                    Dim old As Image = PictureBox5.Image
                    PictureBox5.Image = Image.FromFile(.FileName)
                    If old IsNot Nothing Then old.Dispose()
                    ' TextBox61 is set only on success, so PictureBox5_Click never gets the path
                    ' of a file that failed to load.
                    TextBox61.Text = fd.FileName
                Catch ex As Exception
                    MsgBox("Unable to load the file.")
                End Try

            End If
        End With
    End Sub

    Private Sub RibbonButton3_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton3.Click
        ' Prints straight away with no check for empty fields; only the preview button checks.
        PrintDocument1.Print()
    End Sub

    Private Sub RibbonButton4_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton4.Click
        ' The Customer ID box is the only one checked. Any other empty field just prints its label
        ' with nothing after it.
        If TextBox58.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        PrintPreviewDialog1.WindowState = System.Windows.Forms.FormWindowState.Maximized
        PrintPreviewDialog1.Icon = Me.Icon
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Draws the whole invoice on one page. HasMorePages is never set, so the job always ends after
    ''' this page. Coordinates use the printer's default unit of hundredths of an inch: the title at
    ''' y=30 sits above the body at y=100, and the footer sits near the bottom at y=1000.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printFont As New Drawing.Font("Segoe UI", 14, FontStyle.Regular)
        Dim printFont2 As New Drawing.Font("Segoe UI", 16, FontStyle.Bold)
        Dim printFont3 As New Drawing.Font("Segoe UI", 11, FontStyle.Regular)

        ' Each field becomes one "Label: value" line. A value that contains line breaks pushes
        ' every later line down.
        Dim s As String = "Customer ID: " + TextBox58.Text + ControlChars.NewLine _
        + "Invoice number: " + TextBox17.Text + ControlChars.NewLine _
        + "P.O. Number: " + TextBox59.Text + ControlChars.NewLine _
         + "Bill to Party: " + TextBox16.Text + ControlChars.NewLine _
         + "Address: " + TextBox15.Text + ControlChars.NewLine _
         + "City: " + TextBox14.Text + ControlChars.NewLine _
         + "Country: " + TextBox13.Text + ControlChars.NewLine _
         + "Date: " + DateTimePicker2.Text + ControlChars.NewLine _
         + "Due Date: " + DateTimePicker9.Text + ControlChars.NewLine _
         + "Ship to party: " + TextBox54.Text + ControlChars.NewLine _
         + "Address: " + TextBox53.Text + ControlChars.NewLine _
         + "City: " + TextBox52.Text + ControlChars.NewLine _
         + "Country: " + TextBox55.Text + ControlChars.NewLine _
         + "Name of the product:  " + TextBox11.Text + ControlChars.NewLine _
         + "Description: " + TextBox10.Text + ControlChars.NewLine _
         + "Quantity: " + TextBox12.Text + ControlChars.NewLine _
         + "Unit ammount: " + TextBox51.Text + ControlChars.NewLine _
         + "Tax Percentage: " + TextBox50.Text + ControlChars.NewLine _
         + "Total Ammount: " + TextBox60.Text + ControlChars.NewLine _
         + "Additional Info: " + TextBox56.Text + ControlChars.NewLine _
         + "Sent: " + ComboBox3.Text + ControlChars.NewLine _
         + "Already paid: " + ComboBox10.Text + ControlChars.NewLine _
         + "Created by: " + TextBox70.Text + ControlChars.NewLine _
         + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
         + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
         + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine _
         + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine + ControlChars.NewLine

        e.Graphics.DrawString(s, printFont, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Income - Invoices issued", printFont2, Brushes.Black, 100, 30)
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.vendor.example.", printFont3, Brushes.Black, 100, 1000)
        ' The fonts are created on every page event, so they are disposed here once the drawing is
        ' done.
        printFont.Dispose()
        printFont2.Dispose()
        printFont3.Dispose()
    End Sub

    ''' <summary>
    ''' The Excel calls are late-bound through Object variables, so member names are resolved only
    ''' at run time. This needs Option Strict Off, and a misspelt member fails only when the button
    ''' is pressed.
    ''' </summary>
    Private Sub RibbonButton5_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton5.Click
        Dim objApp As Object
        Dim objBook As Object
        Dim objSheet As Object

        ' Throws if Excel can't be started, and nothing here catches that, so the error reaches
        ' the caller before any workbook exists.
        objApp = CreateObject("Excel.Application", "")
        objBook = objApp.Workbooks.Add
        objSheet = objBook.Worksheets(1)

        ' Rows 3 to 25 hold label and value pairs in the same order as the printed page, with
        ' labels in column A and values in column B. Row 2 and row 26 are left blank as spacers.
        objSheet.Range("A1:B1").Font.Bold = True
        objSheet.Range("A1").Value = "Income - Invoices issued"
        objSheet.Range("A3").Value = "Customer ID: "
        objSheet.Range("B3").Value = TextBox58.Text
        objSheet.Range("A4").Value = "Invoice number: "
        objSheet.Range("B4").Value = TextBox17.Text
        objSheet.Range("A5").Value = "P.O. Number: "
        objSheet.Range("B5").Value = TextBox59.Text
        objSheet.Range("A6").Value = "Bill to Party: "
        objSheet.Range("B6").Value = TextBox16.Text
        objSheet.Range("A7").Value = "Address: "
        objSheet.Range("B7").Value = TextBox15.Text
        objSheet.Range("A8").Value = "City: "
        objSheet.Range("B8").Value = TextBox14.Text
        objSheet.Range("A9").Value = "Country: "
        objSheet.Range("B9").Value = TextBox13.Text
        objSheet.Range("A10").Value = "Date: "
        objSheet.Range("B10").Value = DateTimePicker2.Text
        objSheet.Range("A11").Value = "Due Date: "
        objSheet.Range("B11").Value = DateTimePicker9.Text
        objSheet.Range("A12").Value = "Ship to party: "
        objSheet.Range("B12").Value = TextBox54.Text
        objSheet.Range("A13").Value = "Address: "
        objSheet.Range("B13").Value = TextBox53.Text
        objSheet.Range("A14").Value = "City: "
        objSheet.Range("B14").Value = TextBox52.Text
        objSheet.Range("A15").Value = "Country: "
        objSheet.Range("B15").Value = TextBox55.Text
        objSheet.Range("A16").Value = "Name of the product: "
        objSheet.Range("B16").Value = TextBox11.Text
        objSheet.Range("A17").Value = "Description: "
        objSheet.Range("B17").Value = TextBox10.Text
        objSheet.Range("A18").Value = "Quantity: "
        objSheet.Range("B18").Value = TextBox12.Text
        objSheet.Range("A19").Value = "Unit ammount: "
        objSheet.Range("B19").Value = TextBox51.Text
        objSheet.Range("A20").Value = "Tax Percentage: "
        objSheet.Range("B20").Value = TextBox50.Text
        objSheet.Range("A21").Value = "Total Ammount: "
        objSheet.Range("B21").Value = TextBox60.Text
        objSheet.Range("A22").Value = "Additional Info: "
        objSheet.Range("B22").Value = TextBox56.Text
        objSheet.Range("A23").Value = "Sent: "
        objSheet.Range("B23").Value = ComboBox3.Text
        objSheet.Range("A24").Value = "Already paid: "
        objSheet.Range("B24").Value = ComboBox10.Text
        objSheet.Range("A25").Value = "Created by: "
        objSheet.Range("B25").Value = TextBox70.Text
        ' Row 27 holds a smaller footer line, matching the footer on the printed page.
        objSheet.Range("A27").Font.Size = "10"
        objSheet.Range("A27").Value = "Exported from CYLATRA Information System Software. http://www.vendor.example."


        Using sfd As New SaveFileDialog()
            sfd.Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx"

            ' If the dialog is cancelled, nothing is saved, but the cleanup below still runs.
            If sfd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' A file that can't be written is reported, and Excel is still shut down below.
                Try
                    objBook.SaveAs(sfd.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End Using
        ' The references are cleared and a collection is forced so that the runtime can release
        ' its COM wrappers for the sheet, book and application after Quit.
        objSheet = Nothing
        objBook = Nothing
        objApp.Quit()
        objApp = Nothing
        GC.Collect()

    End Sub

    ''' <summary>
    ''' Only shows a message; it has no other behaviour.
    ''' </summary>
    Private Sub RibbonButton1_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton1.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    ''' <summary>
    ''' Same message-only behaviour as RibbonButton1.
    ''' </summary>
    Private Sub RibbonButton8_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton8.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Try
            ' Hands the stored path to the shell, which opens it with the program associated with
            ' its file type. An empty path or a missing file throws, and that is reported by the
            ' catch below.
            System.Diagnostics.Process.Start(TextBox61.Text)
        Catch ex As Exception
            MsgBox("Unable to load the file.")
        End Try
    End Sub
End Class
