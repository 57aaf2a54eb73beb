''' <summary>
''' Collects one employee's details in text boxes, combo boxes and date pickers, and sends them to a
''' one-page printout or to a new Excel worksheet that the user saves. The load handler fills the
''' option lists. Printing and the Excel export both read those lists back as text, in the same
''' field order. A photo chosen through a file dialog is shown in PictureBox4, and its path is kept
''' in TextBox84, which is where a click on the picture later reads it from.
''' </summary>
Public Class Form11
    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each handler adds two fixed entries per combo. Printing and export read each combo's
        ' Text, so a combo left unset comes out as an empty value.
        ComboBox4.Items.Add("Active")
        ComboBox4.Items.Add("Not Active")
        ComboBox5.Items.Add("YES")
        ComboBox5.Items.Add("NO")
        ComboBox8.Items.Add("Full Time")
        ComboBox8.Items.Add("Part Time")
        ComboBox6.Items.Add("Married")
        ComboBox6.Items.Add("Single")
        ComboBox7.Items.Add("Male")
        ComboBox7.Items.Add("Female")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim Dialog As New OpenFileDialog()

        With Dialog
            .CheckFileExists = True
            .ShowReadOnly = False
            ' Filter entries come in description|pattern pairs, so this string defines two
            ' filters: everything, and the image extensions.
            .Filter = "All Files|*.*|Bitmap Files (*)|*.bmp;*.gif;*.jpg"
            ' FilterIndex counts from 1, so 2 preselects the image filter.
            .FilterIndex = 2
        End With
        If Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The picture replaced is disposed, which releases its file.
            Try
                ' The current image is held until the new one has loaded. If FromFile throws, the
                ' old picture stays shown and TextBox84 keeps its old path.
                Dim old As Image = PictureBox4.Image
                PictureBox4.Image = Image.FromFile(Dialog.FileName)
                If old IsNot Nothing Then old.Dispose()
                ' PictureBox4_Click opens whatever path is stored here.
                TextBox84.Text = Dialog.FileName
            Catch ex As Exception
                MsgBox("Unable to load the file.")
            End Try
        End If
    End Sub

    Private Sub RibbonButton2_Click(sender As Object, e As EventArgs) Handles RibbonButton2.Click
        Me.Close()
    End Sub

    Private Sub RibbonButton3_Click(sender As Object, e As EventArgs) Handles RibbonButton3.Click
        ' Print raises PrintPage once per page. The handler never sets HasMorePages, so exactly
        ' one page is produced.
        PrintDocument1.Print()
    End Sub

    Private Sub RibbonButton4_Click(sender As Object, e As EventArgs) Handles RibbonButton4.Click
        ' Employee ID is the only field checked; every other field may be blank in the preview.
        If TextBox93.Text = "" Then
            MsgBox("Please fill up the Form")
            Exit Sub
        End If
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        ' The preview window takes this form's own icon.
        PrintPreviewDialog1.Icon = Icon
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' These fonts are created on every page and disposed at the end of the handler.
        Dim regularFont As New Font("Segoe UI", 14, FontStyle.Regular)
        Dim titleFont As New Font("Segoe UI", 16, FontStyle.Bold)
        Dim footerFont As New Font("Segoe UI", 11, FontStyle.Regular)

        Dim label As String
        ' All fields are joined with vbNewLine into one string, and the order matches the Excel
        ' rows. DrawString at a point breaks lines only at these newlines, so a long value runs on
        ' to the right. The trailing newlines add only empty space below the last field.
        label = "Employee ID: " & TextBox93.Text & vbNewLine & "First name: " & TextBox92.Text & vbNewLine & "Middle name: " & TextBox91.Text & vbNewLine & "Surname: " & TextBox90.Text & vbNewLine & "Job Position: " & TextBox110.Text & vbNewLine & "Email: " & TextBox109.Text & vbNewLine & "Country: " & TextBox108.Text & vbNewLine & "Personal Telephone number: " & TextBox83.Text & vbNewLine & "Business Telephone number: " & TextBox82.Text & vbNewLine & "Contract since: " & DateTimePicker11.Text & vbNewLine & "Is Active: " & ComboBox4.Text & vbNewLine & "Contract of Indefinite Duration: " & ComboBox5.Text & vbNewLine & "End of Contract: " & DateTimePicker12.Text & vbNewLine & "Brutto Income:  " & TextBox86.Text & vbNewLine & "Cost per Month: " & TextBox78.Text & vbNewLine & "Manager's name: " & TextBox73.Text & vbNewLine & "Location: " & TextBox77.Text & vbNewLine & "Department: " & TextBox72.Text & vbNewLine & "Full Time/Part Time: " & ComboBox8.Text & vbNewLine & "Marital Status: " & ComboBox6.Text & vbNewLine & "Gender: " & ComboBox7.Text & vbNewLine & "Bank account number: " & TextBox71.Text & vbNewLine & "Social Security Number: " & TextBox74.Text & vbNewLine & "Pernament Address: " & TextBox76.Text & vbNewLine & "Correspondence Address: " & TextBox75.Text & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        ' The body's top-left corner is at (100, 100) in the page's graphics units. The title sits
        ' above it at y=30.
        e.Graphics.DrawString(label, regularFont, Brushes.Black, 100, 100)
        e.Graphics.DrawString("Employees", titleFont, Brushes.Black, 100, 30)
        ' The footer's y=1000 is fixed and does not depend on how tall the body is.
        e.Graphics.DrawString("Printed from CYLATRA Information System Software. http://www.vendor.example.", footerFont, Brushes.Black, 100, 1000)
        regularFont.Dispose()
        titleFont.Dispose()
        footerFont.Dispose()
    End Sub

    Private Sub RibbonButton5_Click(sender As Object, e As EventArgs) Handles RibbonButton5.Click
        ' These variables are late-bound Objects, so every Excel member used below is resolved
        ' through COM at run time.
        Dim myExcelApp, myWorkBook As Object
        Dim myWorkSheet As Object

        ' This starts an Excel instance through its COM ProgID. That instance must be quit at the
        ' end of the handler, which the code does after the save dialog closes.
        myExcelApp = CreateObject("Excel.Application")
        myWorkBook = myExcelApp.Workbooks.Add
        ' Excel's collections count from 1, so this is the first sheet of the new workbook.
        myWorkSheet = myWorkBook.Worksheets(1)
        myWorkSheet.Range("A1:B1").Font.Bold = True
        myWorkSheet.Range("A1").Value = "Employees"
        ' Each field takes one row from 3 to 27, with its label in column A and its value in
        ' column B. Row 2 stays empty below the title in A1.
        myWorkSheet.Range("A3").Value = "Employee ID: "
        myWorkSheet.Range("B3").Value = TextBox93.Text
        myWorkSheet.Range("A4").Value = "First name: "
        myWorkSheet.Range("B4").Value = TextBox92.Text
        myWorkSheet.Range("A5").Value = "Middle name: "
        myWorkSheet.Range("B5").Value = TextBox91.Text
        myWorkSheet.Range("A6").Value = "Surname: "
        myWorkSheet.Range("B6").Value = TextBox90.Text
        myWorkSheet.Range("A7").Value = "Job Position: "
        myWorkSheet.Range("B7").Value = TextBox110.Text
        myWorkSheet.Range("A8").Value = "Email: "
        myWorkSheet.Range("B8").Value = TextBox109.Text
        myWorkSheet.Range("A9").Value = "Country: "
        myWorkSheet.Range("B9").Value = TextBox108.Text
        myWorkSheet.Range("A10").Value = "Personal Telephone number: "
        myWorkSheet.Range("B10").Value = TextBox83.Text
        myWorkSheet.Range("A11").Value = "Business Telephone number: "
        myWorkSheet.Range("B11").Value = TextBox82.Text
        myWorkSheet.Range("A12").Value = "Contract since: "
        ' The pickers' Text, not their Value, is written, so the cell gets the date as the picker
        ' displays it.
        myWorkSheet.Range("B12").Value = DateTimePicker11.Text
        myWorkSheet.Range("A13").Value = "Is Active: "
        myWorkSheet.Range("B13").Value = ComboBox4.Text
        myWorkSheet.Range("A14").Value = "Contract of Indefinite Duration: "
        myWorkSheet.Range("B14").Value = ComboBox5.Text
        myWorkSheet.Range("A15").Value = "End of Contract: "
        myWorkSheet.Range("B15").Value = DateTimePicker12.Text
        myWorkSheet.Range("A16").Value = "Brutto Income: "
        myWorkSheet.Range("B16").Value = TextBox86.Text
        myWorkSheet.Range("A17").Value = "Cost per Month: "
        myWorkSheet.Range("B17").Value = TextBox78.Text
        myWorkSheet.Range("A18").Value = "Manager's name: "
        myWorkSheet.Range("B18").Value = TextBox73.Text
        myWorkSheet.Range("A19").Value = "Location: "
        myWorkSheet.Range("B19").Value = TextBox77.Text
        myWorkSheet.Range("A20").Value = "Department: "
        myWorkSheet.Range("B20").Value = TextBox72.Text
        myWorkSheet.Range("A21").Value = "Full Time/Part Time:: "
        myWorkSheet.Range("B21").Value = ComboBox8.Text
        myWorkSheet.Range("A22").Value = "Marital Status: "
        myWorkSheet.Range("B22").Value = ComboBox6.Text
        myWorkSheet.Range("A23").Value = "Gender: "
        myWorkSheet.Range("B23").Value = ComboBox7.Text
        myWorkSheet.Range("A24").Value = "Bank account number: "
        myWorkSheet.Range("B24").Value = TextBox71.Text
        myWorkSheet.Range("A25").Value = "Social Security Number: "
        myWorkSheet.Range("B25").Value = TextBox74.Text
        myWorkSheet.Range("A26").Value = "Pernament Address: "
        myWorkSheet.Range("B26").Value = TextBox76.Text
        myWorkSheet.Range("A27").Value = "Correspondence Address: "
        myWorkSheet.Range("B27").Value = TextBox75.Text
        ' The footer goes in A29, leaving row 28 empty after the last field.
        myWorkSheet.Range("A29").Font.Size = "10"
        myWorkSheet.Range("A29").Value = "Exported from CYLATRA Information System Software. http://www.vendor.example."

        ' Using disposes the dialog when the block ends, including when SaveAs throws inside it.
        Using Dialog As New SaveFileDialog()
            With Dialog
                .Filter = "All Files|*.*|Excel Files (*)|*.xls;*.xlsx"
            End With
            ' On cancel nothing is saved, but Excel is still quit below; so too when the file can't
            ' be written, which is reported.
            If Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    ' The workbook is saved under whatever name the user typed or picked. The
                    ' message from any failure is shown to the user.
                    myWorkBook.SaveAs(Dialog.FileName)
                    MsgBox("File Saved Successfully.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End Using
        ' The references are cleared and Excel is quit whether or not a file was saved.
        myWorkSheet = Nothing
        myWorkBook = Nothing
        myExcelApp.Quit()
        myExcelApp = Nothing
        ' The forced collection lets the runtime release its wrappers around the dropped COM
        ' objects.
        System.GC.Collect()
    End Sub

    Private Sub RibbonButton1_Click(sender As Object, e As EventArgs) Handles RibbonButton1.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub RibbonButton7_Click(sender As Object, e As EventArgs) Handles RibbonButton7.Click
        MsgBox("This function is not avaiable in the demo")
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Try
            ' This hands the stored photo path to Process.Start. An empty path or a path that no
            ' longer exists throws, and the user sees the same message as for a failed load.
            System.Diagnostics.Process.Start(TextBox84.Text)
        Catch ex As Exception
            MsgBox("Unable to load the file.")
        End Try
    End Sub
End Class
