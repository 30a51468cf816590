''' <summary>
''' Checks how the form's colour controls change the current colour, which Button7's back colour
''' shows, and how the canvas PicDisplay and a thumbnail keep their pixels apart. Each test builds
''' its own form, which starts with red as the current colour, and drives it through Ui's raised
''' clicks and dialog answers.
''' </summary>
Public Class ColouringTests

    <Fact>
    Public Sub PaletteMakesItsColourCurrent()
        Using form As New Form1()
            form.Show()
            form.Button20.PerformClick()
            ' Color equality also compares names, so the form must set the known Color.Blue and
            ' not just its ARGB value.
            Assert.Equal(Color.Blue, form.Button7.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub MoreColorOkTakesTheColourAndCancelKeepsIt()
        Using form As New Form1()
            form.Show()
            ' This is set before the dialog opens, so OK can return lime while Cancel must leave
            ' red.
            form.ColorDialog1.Color = Color.Lime
            Ui.Answer(AddressOf form.Button21.PerformClick, "Cancel")
            Assert.Equal(Color.Red.ToArgb(), form.Button7.BackColor.ToArgb())
            Ui.Answer(AddressOf form.Button21.PerformClick, "OK")
            Assert.Equal(Color.Lime.ToArgb(), form.Button7.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub ThumbnailPutsACleanCopyOnTheCanvas()
        Using form As New Form1()
            form.Show()
            Ui.MouseClick(form.PicDisplay, 5, 5)
            Ui.Click(form.PictureBox5)
            ' The canvas gets a copy, so filling it at 5,5 afterwards leaves the thumbnail white
            ' there.
            Assert.NotSame(form.PictureBox5.Image, form.PicDisplay.Image)
            Assert.Equal(Color.White.ToArgb(), CType(form.PicDisplay.Image, Bitmap).GetPixel(5, 5).ToArgb())
            Ui.MouseClick(form.PicDisplay, 5, 5)
            Assert.Equal(Color.White.ToArgb(), CType(form.PictureBox5.Image, Bitmap).GetPixel(5, 5).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub CanvasClickFillsTheRegionWithTheCurrentColour()
        Using form As New Form1()
            form.Show()
            Ui.MouseClick(form.PicDisplay, 100, 100)
            Dim page As Bitmap = CType(form.PicDisplay.Image, Bitmap)
            Assert.Equal(Color.Red.ToArgb(), page.GetPixel(0, 0).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), page.GetPixel(639, 479).ToArgb())
        End Using
    End Sub

End Class
