''' <summary>
''' Plots from typed coefficients and checks the picture pixel by pixel, or checks that the picture
''' is empty after bad input.
''' </summary>
Public Class GraphTests
    Inherits ProgramTest

    Private Shared Function Plot(ByVal a As String, ByVal b As String, ByVal c As String) As EasyQuadratic.frmGraph
        Dim graph As New EasyQuadratic.frmGraph()
        graph.Show()
        graph.txtA.Text = a
        graph.txtB.Text = b
        graph.txtC.Text = c
        graph.cmdPlot.PerformClick()
        Return graph
    End Function

    <Fact>
    Public Sub PlotMarksTheCurveAtTenPixelsAUnit()
        Dim graph As EasyQuadratic.frmGraph = Plot("1", "-3", "2")
        Dim picture As Bitmap = CType(graph.pbGraph.Image, Bitmap)
        Dim middle As New Point(picture.Width \ 2, picture.Height \ 2)

        ' At x = 3, y = 9-9+2 = 2, so the curve is 30 pixels right of the centre and 20 up; 50 up
        ' in that column is blank.
        Assert.Equal(Color.Black.ToArgb(), picture.GetPixel(middle.X + 30, middle.Y - 20).ToArgb())
        Assert.NotEqual(Color.Black.ToArgb(), picture.GetPixel(middle.X + 30, middle.Y - 50).ToArgb())
    End Sub

    <Fact>
    Public Sub NonNumericBoxPlotsNothing()
        Using dialogs As New Dialogs()
            Dim graph As EasyQuadratic.frmGraph = Plot("1", "x", "2")

            Assert.Equal({"Incorrect Syntax: You have not entered the correct variables for the quadratic equation."}, dialogs.Shown)
            ' CDbl fails before any image is built, so the picture box keeps no image.
            Assert.Null(graph.pbGraph.Image)
        End Using
    End Sub
End Class
