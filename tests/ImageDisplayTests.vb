Public Class ImageDisplayTests

    ' A 3 x 2 picture with its top-left pixel marked red.
    Private Function MarkedImage() As Bitmap
        Dim picture As New Bitmap(3, 2)
        picture.SetPixel(0, 0, Color.Red)
        Return picture
    End Function

    <Fact>
    Public Sub DisplayImagePutsTheImageIntoThePictureBox()
        Dim picture = MarkedImage()
        Using box As New PictureBox()
            Call New ImageDisplay().DisplayImage(picture, box)
            Assert.Same(picture, box.Image)
        End Using
    End Sub

    <Fact>
    Public Sub RotateCWTurnsTheSameImageAQuarterTurnClockwise()
        Dim picture = MarkedImage()
        Call New ImageDisplay().RotateCW(picture)
        Assert.Equal(New Size(2, 3), picture.Size)
        ' Clockwise, the top-left corner goes to the top-right.
        Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(1, 0).ToArgb())
    End Sub

    <Fact>
    Public Sub RotateCCWTurnsTheSameImageAQuarterTurnCounterClockwise()
        Dim picture = MarkedImage()
        Call New ImageDisplay().RotateCCW(picture)
        Assert.Equal(New Size(2, 3), picture.Size)
        ' Counter-clockwise, the top-left corner goes to the bottom-left.
        Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(0, 2).ToArgb())
    End Sub

End Class
