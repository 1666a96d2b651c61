Public Class pinGraph
    Dim graph As Bitmap
    Dim graphic As Graphics

    ''' <summary>
    ''' Replaces any earlier bitmap and drops what was drawn. Both sizes must be positive.
    ''' </summary>
    Function SetGraphSize(ByVal width As Integer, ByVal height As Integer)
        ' The bitmap may still be shown by a caller of getgraph, so only the Graphics is released.
        If graphic IsNot Nothing Then graphic.Dispose()
        graph = New Bitmap(width, height)
        graphic = Graphics.FromImage(graph)
    End Function
    ''' <summary>
    ''' Marks the point in black, with the origin at the bitmap's centre and y upwards; a point
    ''' outside the bitmap is skipped.
    ''' </summary>
    Function AddValue(ByVal X As Integer, ByVal y As Integer)
        Dim column As Integer = graph.Width \ 2 + X
        Dim row As Integer = graph.Height \ 2 - y
        If column >= 0 And column < graph.Width And row >= 0 And row < graph.Height Then
            graph.SetPixel(column, row, Color.Black)
        End If
    End Function
    Function getgraph()
        Return graph
    End Function
End Class
