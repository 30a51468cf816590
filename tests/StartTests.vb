<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub FormStartsWithFirstPictureAndRed()
        Using form As New Form1()
            form.Show()
            ' The canvas starts as that resource picture, white at its centre 320,240, with the
            ' named Red as the current colour.
            Assert.Equal(My.Resources.Resources.gimi__1_.Size, form.PicDisplay.Image.Size)
            Assert.Equal(Color.White.ToArgb(), CType(form.PicDisplay.Image, Bitmap).GetPixel(320, 240).ToArgb())
            Assert.Equal(Color.Red, form.Button7.BackColor)
        End Using
    End Sub

End Class
