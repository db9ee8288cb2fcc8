Imports Images = Slider_Maze.My.Resources.Resources

Public Class ResourcesTests

    <Fact>
    Public Sub EachBitmapLoadsByName()
        ' Reads all eight image resources through the aliased resource class.
        For Each image In {Images.arrow_down, Images.arrow_left, Images.arrow_right, Images.arrow_up,
                           Images.lose, Images.startsquare, Images.stopsquare, Images.win}
            ' IsType demands exactly Bitmap, so a resource that comes back as Nothing fails.
            Assert.IsType(Of System.Drawing.Bitmap)(image)
        Next
    End Sub

End Class
