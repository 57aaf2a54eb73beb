' A detail window's "Export to Excel" (Form8's RibbonButton5).
Public Class ExportTests

    <Fact>
    Public Sub ExportSavesTheTitleAndTheFieldsToTheChosenFile()
        ' Deleting first means a file found afterwards can only come from this export; File.Delete
        ' does nothing when the file is missing.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "export-customer.xlsx")
        IO.File.Delete(file)
        Using f As New WindowsApplication5.Form8
            f.Show()
            f.TextBox6.Text = "Acme"
            f.ComboBox11.Text = "Single"
            f.TextBox62.Text = "Pays late"
            ' The path given after the click is the file read below, and seen holds the messages
            ' the export showed.
            Dim seen = UI.Answering(Sub() UI.ClickRibbon(f.Ribbon1, f.RibbonButton5), file)
            Assert.Contains("File Saved Successfully.", seen)
        End Using
        Using stream = IO.File.OpenRead(file)
            ' Row and cell indexes are zero-based: the title sits in the first cell, and each
            ' field's value in the second column of its own row, 2, 16 and 20 for the three fields
            ' set above.
            Dim sheet = NPOI.SS.UserModel.WorkbookFactory.Create(stream).GetSheetAt(0)
            Assert.Equal("Customers - Customer Data", sheet.GetRow(0).GetCell(0).StringCellValue)
            Assert.Equal("Acme", sheet.GetRow(2).GetCell(1).StringCellValue)
            Assert.Equal("Single", sheet.GetRow(16).GetCell(1).StringCellValue)
            Assert.Equal("Pays late", sheet.GetRow(20).GetCell(1).StringCellValue)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledExportSavesNothingAndStillQuits()
        Using f As New WindowsApplication5.Form8
            f.Show()
            Dim seen = UI.Answering(Sub() UI.ClickRibbon(f.Ribbon1, f.RibbonButton5))
            Assert.DoesNotContain("File Saved Successfully.", seen)
        End Using
        Assert.Empty(WindowsApplication5.Excel.Application.Running)
    End Sub

    ' A file that another program holds open can't be written: the export says why and still quits.
    <Fact>
    Public Sub ExportToAFileInUseShowsWhyAndStillQuits()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "export-item.xlsx")
        ' FileMode.Create makes the file and FileShare.None keeps every other handle off it, so
        ' the export's write fails; the stream stays open until the form is disposed.
        Using held As New IO.FileStream(file, IO.FileMode.Create, IO.FileAccess.ReadWrite, IO.FileShare.None)
            Using f As New WindowsApplication5.Form7
                f.Show()
                Dim seen = UI.Answering(Sub() UI.ClickRibbon(f.Ribbon1, f.RibbonButton4), file)
                Assert.DoesNotContain("File Saved Successfully.", seen)
                ' The reason shown carries the full path of the held file.
                Assert.Contains("Sharing violation on path " & file, seen)
            End Using
        End Using
        Assert.Empty(WindowsApplication5.Excel.Application.Running)
    End Sub
End Class
