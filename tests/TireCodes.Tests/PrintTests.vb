''' <summary>
''' Job 5: Print, on the CUPS PDF printer, which writes each job as a PDF into the folder that
''' CUPS_PDF_DIR names.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub PrintPrintsTheTireInformationPanel()
        Dim folder = Environment.GetEnvironmentVariable("CUPS_PDF_DIR")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), New String() {})
        Run(Sub()
                Dim form = ShowMain()
                Choose(form, "P", "215", "65", "R", "15", "70", "H", "M+S")
                form.buttonCalculate.PerformClick()
                Dim printer As String = Nothing
                Answer(Sub(dialog)
                           Dim ok = AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text = "OK")
                           printer = AllControls(dialog).OfType(Of ComboBox)().First().Text
                           ok.PerformClick()
                       End Sub)
                form.buttonPrint.PerformClick()
                Assert.Equal("PDF", printer)
                form.Dispose()
            End Sub)

        Dim watch = Stopwatch.StartNew()
        Dim printed As String = Nothing
        Do While printed Is Nothing AndAlso watch.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(500)
            If Directory.Exists(folder) Then printed = Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault()
        Loop
        Assert.NotNull(printed)

        ' The page, drawn at 20 dpi, is not blank: the panel's grey covers a good part of it.
        Dim png = Path.Combine(Path.GetTempPath(), "tirecodes-page-" & Guid.NewGuid().ToString("N"))
        Process.Start("pdftoppm", "-r 20 -png -singlefile """ & printed & """ """ & png & """").WaitForExit()
        Using page As New Bitmap(png & ".png")
            Dim marked = 0
            For x = 0 To page.Width - 1
                For y = 0 To page.Height - 1
                    If page.GetPixel(x, y).GetBrightness() < 0.95 Then marked += 1
                Next
            Next
            Assert.InRange(marked, page.Width * page.Height \ 10, page.Width * page.Height)
            ' The panel's yellow text boxes are on the page, not only its grey frame.
            Dim yellow = 0
            For x = 0 To page.Width - 1
                For y = 0 To page.Height - 1
                    Dim pixel = page.GetPixel(x, y)
                    If pixel.R > 200 AndAlso pixel.G > 200 AndAlso pixel.B < 100 Then yellow += 1
                Next
            Next
            Assert.True(yellow > 20, "yellow pixels on the page: " & yellow)
        End Using
    End Sub

    Private Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

End Class
