'The fill's rules, on a 20x10 white picture split by a black line at x = 10; the current colour is red.
Public Class FillRulesTests

    ''' <summary>
    ''' These are held as ARGB values because GetPixel returns unnamed colours, which would not
    ''' equal the named Color fields.
    ''' </summary>
    Private ReadOnly Red As Integer = Color.Red.ToArgb()
    Private ReadOnly White As Integer = Color.White.ToArgb()
    Private ReadOnly Black As Integer = Color.Black.ToArgb()

    Private Function ClickAt(ByVal x As Integer, ByVal y As Integer) As Bitmap
        Using form As New Form1()
            form.Show()
            Dim picture As New Bitmap(20, 10)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.White)
                ' Three red pixels, x 0 to 2 on the bottom row y 9, give a spot that is already in
                ' the current colour.
                g.FillRectangle(Brushes.Red, 0, 9, 3, 1)
            End Using
            For y2 As Integer = 0 To 9
                picture.SetPixel(10, y2, Color.Black)
            Next
            form.PicDisplay.Image = picture
            Ui.MouseClick(form.PicDisplay, x, y)
            ' The copy is made before the form is disposed at End Using, so the result outlives
            ' the form.
            Return New Bitmap(form.PicDisplay.Image)
        End Using
    End Function

    <Fact>
    Public Sub LineBoundsTheRegion()
        Dim result As Bitmap = ClickAt(2, 2)
        Assert.Equal(Red, result.GetPixel(0, 0).ToArgb())
        ' 9,8 is the last white pixel before the line, so the fill spreads through the whole left
        ' half and no further.
        Assert.Equal(Red, result.GetPixel(9, 8).ToArgb())
        Assert.Equal(Black, result.GetPixel(10, 0).ToArgb())
        Assert.Equal(White, result.GetPixel(11, 0).ToArgb())
        Assert.Equal(White, result.GetPixel(19, 9).ToArgb())
    End Sub

    <Fact>
    Public Sub ClickOnTheLineFillsOnlyTheLine()
        ' On the black line the region is just the line's own pixels, so both ends turn red and
        ' the white on either side stays.
        Dim result As Bitmap = ClickAt(10, 5)
        Assert.Equal(Red, result.GetPixel(10, 0).ToArgb())
        Assert.Equal(Red, result.GetPixel(10, 9).ToArgb())
        Assert.Equal(White, result.GetPixel(9, 0).ToArgb())
        Assert.Equal(White, result.GetPixel(11, 9).ToArgb())
    End Sub

    <Fact>
    Public Sub ClickOnTheCurrentColourChangesNothing()
        Dim result As Bitmap = ClickAt(1, 9)
        Assert.Equal(White, result.GetPixel(0, 8).ToArgb())
        Assert.Equal(White, result.GetPixel(3, 9).ToArgb())
        Assert.Equal(Red, result.GetPixel(2, 9).ToArgb())
    End Sub

    <Fact>
    Public Sub FillReachesTheEdgesAndAClickOutsideDoesNothing()
        Dim result As Bitmap = ClickAt(19, 9)
        Assert.Equal(Red, result.GetPixel(11, 0).ToArgb())
        Assert.Equal(White, result.GetPixel(9, 0).ToArgb())
        ' 20 and 10 are one past the width and height, so these clicks fall just outside and must
        ' leave the picture unchanged.
        result = ClickAt(20, 5)
        Assert.Equal(White, result.GetPixel(0, 6).ToArgb())
        Assert.Equal(White, result.GetPixel(19, 5).ToArgb())
        result = ClickAt(5, 10)
        Assert.Equal(White, result.GetPixel(5, 9).ToArgb())
    End Sub

End Class
