' Shows one inventory item's fields on a form and lets the user attach a picture file, open that
' file, close the form, print or preview the item, and export it to a new Excel workbook. The
' print and Excel paths both read the same text boxes, combo box and date pickers at the moment
' they run, so each reflects whatever is on screen. Only the picture path, kept in TextBox81,
' carries over between handlers, and clicking the picture opens it. The direct print button and
' the preview both produce the page through PrintDocument1's PrintPage handler.
Imports System.Drawing.Printing

Public Class Form7


    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim openFile As New OpenFileDialog
        With openFile
            .CheckFileExists = True 'Does not allow to open non-existing files
            .ShowReadOnly = False 'Hides the read-only check box
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg" 'Select file formats
            ' FilterIndex counts from 1, so 2 preselects the second pair in Filter, the image
            ' extensions, rather than All Files.
            .FilterIndex = 2 'Sets formats
            If .ShowDialog = Windows.Forms.DialogResult.OK Then 'If user selects OK continue

                ' Image.FromFile keeps the file locked while the image is in use; the picture it
                ' replaces is disposed, which releases its file.
                Try
                    ' The old image is kept until the new one has loaded. If FromFile throws,
                    ' PictureBox3 keeps its old picture and TextBox81 keeps its old path.
                    Dim old As Image = PictureBox3.Image
                    PictureBox3.Image = Image.FromFile(.FileName) 'Set PictureBox image to the selected file
                    If old IsNot Nothing Then old.Dispose()
                    TextBox81.Text = openFile.FileName 'Set TextBox to display the address of the file
                Catch ex As Exception
                    MsgBox("Unable to load the file.") 'Displays error message if the file is not a picture
                End Try
            End If
        End With

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            ' Process.Start with a file path opens it in whatever program the shell associates
            ' with it; an empty or stale path in TextBox81 throws and lands in the message below.
            Process.Start(TextBox81.Text) 'Tries to start the file that is located in the given address
        Catch ex As Exception
            MsgBox("Unable to load the file.") 'Displays error message if the file is missing
        End Try
    End Sub

    Private Sub RibbonButton1_Click(sender As Object, e As EventArgs) Handles RibbonButton1.Click
        Me.Close()
    End Sub

    Private Sub RibbonButton3_Click(sender As Object, e As EventArgs) Handles RibbonButton3.Click
        ' Prints without a printer dialog, using PrintDocument1's current settings, which raises
        ' PrintDocument1_PrintPage to draw the page.
        PrintDocument1.Print()
    End Sub

    Private Sub RibbonButton6_Click(sender As Object, e As EventArgs) Handles RibbonButton6.Click
        ' The preview only opens once an item ID is entered; every other field may be empty and
        ' then shows as a blank value after its label.
        If TextBox25.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        With PrintPreviewDialog1
            .WindowState = FormWindowState.Maximized
            .Icon = Me.Icon
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Draws everything on one page: HasMorePages is never set, so printing ends after this call.
    ''' Printer coordinates default to hundredths of an inch, so the body starts about one inch down
    ''' and the footer at y=1000 about ten inches down.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fntNormal As Font = New Font("Segoe UI", 14, FontStyle.Regular)
        Dim fntTitle As Font = New Font("Segoe UI", 16, FontStyle.Bold)
        Dim fntFooter As Font = New Font("Segoe UI", 11, FontStyle.Regular)
        ' Each field becomes one "label: value" line joined by vbCrLf. DrawString given only a
        ' point does not wrap, so a long value stays on its own line and can run past the page
        ' edge.
        Dim strOutput As String = ("Item ID: " & TextBox25.Text & vbCrLf & _
        "Name: " & TextBox24.Text & vbCrLf & _
        "Internal description: " & TextBox23.Text & vbCrLf & _
        "Code: " & TextBox22.Text & vbCrLf & _
        "Manufacturer: " & TextBox102.Text & vbCrLf & _
        "Category: " & ComboBox2.Text & vbCrLf & _
        "Quantity: " & TextBox101.Text & vbCrLf & _
        "Country of origin: " & TextBox103.Text & vbCrLf & _
        "Purchase unit price: " & TextBox21.Text & vbCrLf & _
        "Margin: " & TextBox7.Text & vbCrLf & _
        "Selling price: " & TextBox8.Text & vbCrLf & _
        "Profit margin: " & TextBox9.Text & vbCrLf & _
        "Tax Percentage:" & TextBox107.Text & vbCrLf & _
        "Currency: " & TextBox106.Text & vbCrLf & _
        "Date modified:  " & DateTimePicker3.Text & vbCrLf & _
        "End of warranty: " & DateTimePicker1.Text & vbCrLf & _
 "Warehouse: " & TextBox104.Text & vbCrLf & _
 "Location: " & TextBox105.Text & vbCrLf & _
        "Submited by: " & TextBox18.Text & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & _
        vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & _
        vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf)
        e.Graphics.DrawString(strOutput, fntNormal, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Inventory - Inventory Item", fntTitle, Brushes.Black, 100, 10)
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.inventory-app.example.", fntFooter, Brushes.Black, 100, 1000)
        ' The fonts are created on each PrintPage call and disposed here, so every print or
        ' preview pass frees the fonts it made.
        fntNormal.Dispose()
        fntTitle.Dispose()
        fntFooter.Dispose()
    End Sub
    Private Sub RibbonButton4_Click(sender As Object, e As EventArgs) Handles RibbonButton4.Click

        ' Declared as Object and filled by CreateObject, these bind to Excel at run time, so Excel
        ' must be installed or CreateObject throws. The worksheet is the first sheet of a fresh
        ' workbook.
        Dim xlApp, xlWB, xlWS As Object
        xlApp = CreateObject("Excel.Application")
        xlWB = xlApp.Workbooks.Add
        xlWS = xlWB.Worksheets(1)

        With xlWS
            .Range("A1:B1").Font.Bold = True
            .Range("A1").Value = "Inventory - Inventory Item"
            ' Labels go in column A and values in column B, one field per row from row 3, with the
            ' title alone in A1.
            .Range("A3").Value = "Item ID: "
            .Range("B3").Value = TextBox25.Text
            .Range("A4").Value = "Name: "
            .Range("B4").Value = TextBox24.Text
            .Range("A5").Value = "Internal description: "
            .Range("B5").Value = TextBox23.Text
            .Range("A6").Value = "Code: "
            .Range("B6").Value = TextBox22.Text
            .Range("A7").Value = "Manufacturer: "
            .Range("B7").Value = TextBox102.Text
            .Range("A8").Value = "Category: "
            .Range("B8").Value = ComboBox2.Text
            .Range("A9").Value = "Quantity: "
            .Range("B9").Value = TextBox101.Text
            .Range("A10").Value = "Country of origin: "
            .Range("B10").Value = TextBox103.Text
            .Range("A11").Value = "Purchase unit price: "
            .Range("B11").Value = TextBox21.Text
            .Range("A12").Value = "Margin: "
            .Range("B12").Value = TextBox7.Text
            .Range("A13").Value = "Selling price: "
            .Range("B13").Value = TextBox8.Text
            .Range("A14").Value = "Profit margin: "
            .Range("B14").Value = TextBox9.Text
            .Range("A15").Value = "Tax Percentage: "
            .Range("B15").Value = TextBox107.Text
            .Range("A16").Value = "Currency: "
            .Range("B16").Value = TextBox106.Text
            .Range("A17").Value = "Profit margin: "
            .Range("B17").Value = TextBox9.Text
            .Range("A18").Value = "Date modified: "
            .Range("B18").Value = DateTimePicker3.Text
            .Range("A19").Value = "End of warranty:"
            .Range("B19").Value = DateTimePicker1.Text
            .Range("A20").Value = "Warehouse: "
            .Range("B20").Value = TextBox104.Text
            .Range("A21").Value = "Location: "
            .Range("B21").Value = TextBox105.Text
            .Range("A22").Value = "Submited by: "
            .Range("B22").Value = TextBox18.Text

            ' The size is passed as a string and converted through the late-bound call.
            .Range("A25").Font.Size = "10"
            .Range("A25").Value = "Exported from CYLATRA Information System Software. http://www.inventory-app.example."
        End With
        Using sfd As New SaveFileDialog
            sfd.Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx" 'Select file formats
            ' Cancelling skips saving, and the code goes straight on to shutting Excel down.
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' SaveAs writes to the path exactly as chosen in the dialog. A file it can't write
                ' is reported, and Excel is closed below all the same.
                Try
                    xlWB.SaveAs(sfd.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End Using

        ' References are cleared around Quit and GC.Collect then runs, so the runtime wrappers
        ' around the COM objects can be finalized and the Excel process can end rather than stay
        ' running.
        xlWS = Nothing
        xlWB = Nothing
        xlApp.Quit()
        xlApp = Nothing

        GC.Collect()

    End Sub

End Class
