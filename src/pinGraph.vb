Public Class pinGraph
    Dim graph As Bitmap
    Dim graphic As Graphics

    ''' <summary>
    ''' Replaces any earlier bitmap and drops what was drawn. Both sizes must be positive.
    ''' </summary>
    Function SetGraphSize(ByVal width As Integer, ByVal height As Integer)

        graph = New Bitmap(width, height)
        graphic = Graphics.FromImage(graph)
    End Function
    Function AddValue(ByVal X As Integer, ByVal y As Integer)

    End Function
End Class
