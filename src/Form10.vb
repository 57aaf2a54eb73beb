''' <summary>
''' Shows one inventory item on a form and outputs it three ways: as a printed page, as a print
''' preview, or as an Excel workbook saved to a file the user picks. Printing, preview and export
''' all read the same text boxes, combo box and date pickers at the moment they run, and list the
''' fields in the same order. A picture can be loaded from disk, and its path is kept in TextBox81
''' so a later click on the picture can open the file. Two ribbon buttons only show a message.
''' </summary>
Public Class Form10

    Private Sub Form10_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Copies the name typed on the login form, so that the "Submited by" line of the printout
        ' and the export shows the signed-in user.
        TextBox18.Text = login.txtUsername.Text
        ComboBox2.Items.Add("Product")
        ComboBox2.Items.Add("Service")
    End Sub

    Private Sub RibbonButton2_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton2.Click
        Me.Close()
    End Sub

    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Dim choofdlog As New OpenFileDialog()

        With choofdlog
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            .FilterIndex = 2

            If .ShowDialog() = DialogResult.OK Then
                ' Image.FromFile keeps the file locked while the image is shown; the picture it
                ' replaces is disposed, which releases its file.
                Try
                    ' The old image is kept until the new one has loaded, so a file that fails to
                    ' load leaves the current picture in place.
                    Dim old As Image = PictureBox3.Image
                    PictureBox3.Image = Image.FromFile(.FileName)
                    If old IsNot Nothing Then old.Dispose()
                    ' The stored path is what PictureBox3_Click later passes to Process.Start.
                    TextBox81.Text = choofdlog.FileName
                Catch ex As Exception
                    MsgBox("Unable to load the file.")
                End Try
            End If
        End With
    End Sub

    Private Sub RibbonButton3_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton3.Click
        ' PrintDocument1 raises PrintPage for the page; the handler never sets HasMorePages, so
        ' exactly one page is printed.
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The fonts are created for each page and disposed at the end of the handler, so repeated
        ' prints do not keep font handles.
        Dim font As New Font("Segoe UI", 14, FontStyle.Regular)
        Dim font2 As New Font("Segoe UI", 16, FontStyle.Bold)
        Dim font3 As New Font("Segoe UI", 11, FontStyle.Regular)
        Dim str As String
        ' The field order here matches rows 3 to 21 of the Excel export, so both outputs list the
        ' fields alike.
        str = "Item ID: " & TextBox25.Text & vbNewLine & "Name: " & TextBox24.Text & vbNewLine & "Internal description: " & TextBox23.Text & vbNewLine & "Code: " & TextBox22.Text & vbNewLine & "Manufacturer: " & TextBox102.Text & vbNewLine & "Category: " & ComboBox2.Text & vbNewLine & "Quantity: " & TextBox101.Text & vbNewLine & "Country of origin: " & TextBox103.Text & vbNewLine & "Purchase unit price: " & TextBox21.Text & vbNewLine & "Margin: " & TextBox7.Text & vbNewLine & "Selling price: " & TextBox8.Text & vbNewLine & "Profit margin: " & TextBox9.Text & vbNewLine & "Tax %: " & TextBox107.Text & vbNewLine & "Currency:  " & TextBox106.Text & vbNewLine & "Date modified: " & DateTimePicker3.Text & vbNewLine & "End of warranty: " & DateTimePicker1.Text & vbNewLine & "Warehouse: " & TextBox104.Text & vbNewLine & "Location: " & TextBox105.Text & vbNewLine & "Submited by: " & TextBox18.Text & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        ' The body starts at x 100, y 100 in the page's default units, below the title drawn at y
        ' 30.
        e.Graphics.DrawString(str, font, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Inventory", font2, Brushes.Black, 100, 30)
        ' The footer is placed at a fixed y of 1000, whatever the length of the body text above
        ' it.
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.software.example.", font3, Brushes.Black, 100, 1000)
        font.Dispose()
        font2.Dispose()
        font3.Dispose()
    End Sub

    Private Sub RibbonButton4_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton4.Click
        ' With no item ID the message is shown instead of the preview.
        If TextBox25.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.Icon = Me.Icon
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub RibbonButton5_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton5.Click
        ' CreateObject starts Excel through COM, and every member used below is late bound,
        ' resolved only at run time.
        Dim MyApp = CreateObject("Excel.Application")
        Dim MyBook As Object = MyApp.Workbooks.Add
        Dim MySheet As Object = MyBook.Worksheets(1)
        ' Column A holds the labels and column B the values; only the title row is bold.
        MySheet.Range("A1:B1").Font.Bold = True
        MySheet.Range("A1").Value = "Inventory"
        MySheet.Range("A3").Value = "Item ID: "
        MySheet.Range("B3").Value = TextBox25.Text
        MySheet.Range("A4").Value = "Name: "
        MySheet.Range("B4").Value = TextBox24.Text
        MySheet.Range("A5").Value = "Internal description: "
        MySheet.Range("B5").Value = TextBox23.Text
        MySheet.Range("A6").Value = "Code: "
        MySheet.Range("B6").Value = TextBox22.Text
        MySheet.Range("A7").Value = "Manufacturer: "
        MySheet.Range("B7").Value = TextBox102.Text
        MySheet.Range("A8").Value = "Category: "
        MySheet.Range("B8").Value = ComboBox2.Text
        MySheet.Range("A9").Value = "Quantity: "
        MySheet.Range("B9").Value = TextBox101.Text
        MySheet.Range("A10").Value = "Country of origin: "
        MySheet.Range("B10").Value = TextBox103.Text
        MySheet.Range("A11").Value = "Purchase unit price "
        MySheet.Range("B11").Value = TextBox21.Text
        MySheet.Range("A12").Value = "Margin: "
        MySheet.Range("B12").Value = TextBox7.Text
        MySheet.Range("A13").Value = "Selling price: "
        MySheet.Range("B13").Value = TextBox8.Text
        MySheet.Range("A14").Value = "Profit margin: "
        MySheet.Range("B14").Value = TextBox9.Text
        MySheet.Range("A15").Value = "Tax % "
        MySheet.Range("B15").Value = TextBox107.Text
        MySheet.Range("A16").Value = "Currency: "
        MySheet.Range("B16").Value = TextBox106.Text
        MySheet.Range("A17").Value = "Date modified: "
        MySheet.Range("B17").Value = DateTimePicker3.Text
        MySheet.Range("A18").Value = "End of warranty: "
        MySheet.Range("B18").Value = DateTimePicker1.Text
        MySheet.Range("A19").Value = "Warehouse: "
        MySheet.Range("B19").Value = TextBox104.Text
        MySheet.Range("A20").Value = "Location: "
        MySheet.Range("B20").Value = TextBox105.Text
        MySheet.Range("A21").Value = "Submited by: "
        MySheet.Range("B21").Value = TextBox18.Text

        ' The size is passed as the string "10" and converted when the late-bound property is set.
        MySheet.Range("A24").Font.Size = "10"
        MySheet.Range("A24").Value = "Exported from CYLATRA Information System Software. http://www.software.example."

        Using dlg As New SaveFileDialog()
            dlg.Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx"
            If (dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then

                ' A file that can't be written is reported, and Excel still quits below.
                Try
                    MyBook.SaveAs(dlg.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End Using
        ' Quit runs whether or not a file was saved, so a cancelled dialog or a failed save
        ' discards the workbook.
        MySheet = Nothing : MyBook = Nothing
        MyApp.Quit() : MyApp = Nothing
        ' Collecting lets the released COM wrappers be finalized, so the Excel process started
        ' above can exit.
        GC.Collect()
    End Sub

    Private Sub RibbonButton1_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton1.Click
        ' RibbonButton1 and RibbonButton7 do nothing but show this message.
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub RibbonButton7_Click(sender As System.Object, e As System.EventArgs) Handles RibbonButton7.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Try
            ' When no file has been chosen or the path cannot be started, the exception is caught
            ' and the same message as in the loader is shown.
            Process.Start(TextBox81.Text)
        Catch ex As Exception
            MsgBox("Unable to load the file.")
        End Try
    End Sub
End Class
