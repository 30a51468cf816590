Imports System.Drawing.Printing

Public Class PrintingTests

    <Fact>
    Public Sub PageShowsTheCanvasWithItsFill()
        Using form As New Form1()
            form.Show()
            Ui.MouseClick(form.PicDisplay, 5, 5)
            ' A PreviewPrintController draws the pages into images rather than sending them to a
            ' printer, so the page can be read back as a bitmap.
            Dim controller As New PreviewPrintController()
            form.PrintDocument1.PrintController = controller
            form.PrintDocument1.Print()
            Dim page As New Bitmap(controller.GetPreviewPageInfo()(0).Image)
            Assert.Equal(Color.Red.ToArgb(), page.GetPixel(150, 150).ToArgb())
            ' The red at 150,150 shows that the filled canvas is drawn on the page, while 50,50
            ' lies outside the drawn canvas and stays white.
            Assert.Equal(Color.White.ToArgb(), page.GetPixel(50, 50).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub PrintPrintsOnOkOnly()
        Using form As New Form1()
            form.Show()
            Dim pages As Integer = 0
            ' This counts PrintPage calls: Cancel must print no page and OK exactly one.
            AddHandler form.PrintDocument1.PrintPage, Sub() pages += 1
            Ui.Answer(AddressOf form.Button33.PerformClick, "Cancel")
            Assert.Equal(0, pages)
            Ui.Answer(AddressOf form.Button33.PerformClick, "OK")
            Assert.Equal(1, pages)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsThePage()
        Using form As New Form1()
            form.Show()
            Dim pages As Integer = 0
            AddHandler form.PrintDocument1.PrintPage, Sub() pages += 1
            ' With no captions Answer just closes the preview once it is shown, and showing it has
            ' already rendered the page once.
            Ui.Answer(AddressOf form.Button34.PerformClick)
            Assert.Same(form.PrintDocument1, form.PrintPreviewDialog1.Document)
            Assert.Equal(1, pages)
        End Using
    End Sub

    'Mono's preview leaves its own controller on the document; a print after it must still reach the printer.
    <Fact>
    Public Sub PrintAfterPreviewGoesToThePrinter()
        Using form As New Form1()
            form.Show()
            Ui.Answer(AddressOf form.Button34.PerformClick)
            ' It starts True so the assert also fails if the page is never printed.
            Dim preview As Boolean = True
            AddHandler form.PrintDocument1.PrintPage, Sub() preview = form.PrintDocument1.PrintController.IsPreview
            Ui.Answer(AddressOf form.Button33.PerformClick, "OK")
            Assert.False(preview)
        End Using
    End Sub

    <Fact>
    Public Sub LandscapePageSetupReachesThePage()
        Using form As New Form1()
            form.Show()
            ' This chooses Landscape in the page setup dialog before OK; a preview print then
            ' reads the margin bounds, which must be wider than tall.
            Ui.Answer(AddressOf form.Button35.PerformClick, "Landscape", "OK")
            Dim bounds As Rectangle
            AddHandler form.PrintDocument1.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) bounds = e.MarginBounds
            form.PrintDocument1.PrintController = New PreviewPrintController()
            form.PrintDocument1.Print()
            Assert.True(bounds.Width > bounds.Height)
        End Using
    End Sub

    <Fact>
    Public Sub PrinterSetupWorksOnTheDocumentsPrinter()
        Using form As New Form1()
            form.Show()
            Ui.Answer(AddressOf form.Button37.PerformClick, "OK")
            ' Same, not Equal: the dialog must edit the document's own PrinterSettings object.
            Assert.Same(form.PrintDocument1.PrinterSettings, form.PrintDialog2.PrinterSettings)
        End Using
    End Sub

End Class
