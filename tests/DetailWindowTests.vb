' The detail windows' jobs (Form7-Form12), each through the window's own ribbon buttons.
Public Class DetailWindowTests

    <Fact>
    Public Sub CloseClosesTheWindow()
        Dim f As New Form9()
        f.Show()
        ClickRibbon(f.Ribbon1, f.RibbonButton2)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub PrintSendsOnePageWithTheFieldsToTheDefaultPrinter()
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder), New String() {})
        Using f As New Form12()
            f.Show()
            f.TextBox34.Text = "E-" & Environment.TickCount
            f.TextBox29.Text = "Desk lamps"
            ClickRibbon(f.Ribbon1, f.RibbonButton3)
            Dim text As String = Nothing
            Dim waited = Diagnostics.Stopwatch.StartNew()
            Do While text Is Nothing AndAlso waited.Elapsed.TotalSeconds < 60
                Threading.Thread.Sleep(500)
                If Not Directory.Exists(folder) Then Continue Do
                text = Directory.GetFiles(folder, "*.pdf").Except(before).Select(AddressOf PdfText).FirstOrDefault(Function(t) t.Contains("Expense ID: " & f.TextBox34.Text))
            Loop
            Assert.NotNull(text)
            Assert.Contains("Expenses - Invoices Received", text)
            Assert.Contains("Expense: Desk lamps", text)
            Assert.Equal(1, text.Count(Function(c) c = ChrW(12)))
        End Using
    End Sub

    ' The text of a PDF file, pages ended by form feeds (pdftotext comes with CUPS).
    Private Shared Function PdfText(file As String) As String
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return If(p.ExitCode = 0, text, "")
    End Function

    ' With the id empty, the notice is shown instead of the preview.
    <Fact>
    Public Sub PreviewShowsTheNoticeOnlyWhenTheIdIsEmpty()
        Using f As New Form8()
            f.Show()
            Dim seen = Answering(Sub() ClickRibbon(f.Ribbon1, f.RibbonButton4))
            Assert.Equal({"Please fill up the Form"}, seen)
            f.TextBox20.Text = "17"
            seen = Answering(Sub() ClickRibbon(f.Ribbon1, f.RibbonButton4))
            Assert.Equal({f.PrintPreviewDialog1.Text}, seen)
        End Using
    End Sub

    <Fact>
    Public Sub PictureButtonLoadsTheChosenFileAndKeepsItsPath()
        Dim file = Path.Combine(Path.GetTempPath(), "scan.bmp")
        Using b As New Bitmap(4, 3)
            b.Save(file, Imaging.ImageFormat.Bmp)
        End Using
        Using f As New Form11()
            f.Show()
            Answering(Sub() f.Button12.PerformClick(), file)
            Assert.Equal(New Size(4, 3), f.PictureBox4.Image.Size)
            Assert.Equal(file, f.TextBox84.Text)
        End Using
    End Sub

    ' A file that is no picture is refused with the notice, and no path is kept.
    <Fact>
    Public Sub PictureButtonsRefuseAFileThatIsNoPicture()
        Dim file = Path.Combine(Path.GetTempPath(), "notes.txt")
        IO.File.WriteAllText(file, "no picture")
        For Each c In {(CType(New Form7(), Form), "Button24", "TextBox81"), (New Form9(), "Button33", "TextBox61"),
                       (New Form10(), "Button24", "TextBox81"), (New Form11(), "Button12", "TextBox84"), (New Form12(), "Button10", "TextBox39")}
            Using f = c.Item1
                f.Show()
                Dim seen = Answering(Sub() CType(f.Controls.Find(c.Item2, True).Single(), Button).PerformClick(), file)
                Assert.Contains("Unable to load the file.", seen)
                Assert.Equal("", f.Controls.Find(c.Item3, True).Single().Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub DemoButtonsShowTheNotice()
        Using f As New Form12()
            f.Show()
            Assert.Equal({"This function is not avaiable in the demo"}, Answering(Sub() ClickRibbon(f.Ribbon1, f.RibbonButton1)))
        End Using
    End Sub

    <Fact>
    Public Sub LoadFillsTheCombos()
        Using f As New Form11()
            f.Show()
            Assert.Equal({"Full Time", "Part Time"}, f.ComboBox8.Items.Cast(Of String)())
        End Using
    End Sub
End Class
