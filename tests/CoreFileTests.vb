''' <summary>
''' Saves a one-line file through core, then checks that it reads back unchanged and that verifyfile
''' reports it present.
''' </summary>
Public Class CoreFileTests

    <Fact>
    Public Sub OneLineFileIsSavedReadBackAndFound()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            EasyQuadratic.core.savesudffile(path, "level 3")

            Assert.Equal("level 3", EasyQuadratic.core.opensudffile(path))
            Assert.Equal("1", EasyQuadratic.core.verifyfile(path))
        Finally
            File.Delete(path)
        End Try
        ' verifyfile answers with the strings "1" and "0", and gives "0" once the file is deleted.
        Assert.Equal("0", EasyQuadratic.core.verifyfile(path))
    End Sub
End Class
