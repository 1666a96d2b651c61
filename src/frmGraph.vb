''' <summary>
''' Plots y = Ax²+Bx+C through pinGraph at 10 pixels a unit, with the axes through the centre.
''' </summary>
Public Class frmGraph

    Private Sub cmdPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlot.Click

        On Error GoTo ErrTrap

        ' Any non-numeric coefficient makes CDbl fail and jumps to ErrTrap, so nothing is plotted.
        Dim A As Double = CDbl(txtA.Text)
        Dim B As Double = CDbl(txtB.Text)
        Dim C As Double = CDbl(txtC.Text)
        Dim graph As New pinGraph
        Dim halfwidth As Integer = pbGraph.Width \ 2
        Dim halfheight As Integer = pbGraph.Height \ 2
        graph.SetGraphSize(pbGraph.Width, pbGraph.Height)
        For X As Integer = -halfwidth To halfwidth
            graph.AddValue(X, 0)
        Next
        For y As Integer = -halfheight To halfheight
            graph.AddValue(0, y)
        Next
        ' One point of the curve for each pixel column across the width.
        For column As Integer = -halfwidth To pbGraph.Width - halfwidth - 1
            Dim unit As Double = column / 10
            graph.AddValue(column, CInt((A * unit * unit + B * unit + C) * 10))
        Next
        pbGraph.Image = graph.getgraph()
        Exit Sub
ErrTrap:
        core.criticalmessage("You have not entered the correct variables for the quadratic equation.", "Incorrect Syntax")

    End Sub
End Class
