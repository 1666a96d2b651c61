<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that use the program's forms: each test starts with an empty /windows (the
''' device's \Windows, where the trial files live); when it ends, the forms that it opened are
''' closed and what /windows held is put back.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly saved As New Dictionary(Of String, Byte())

    Protected Sub New()
        For Each path As String In Directory.GetFiles("/windows")
            saved(path) = File.ReadAllBytes(path)
            File.Delete(path)
        Next
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Clicks a link label as a tap on its link would.</summary>
    Protected Shared Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The quit messages that the program's Application.Exit leaves would close the next test's
        ' first boxes at once: empty boxes take them up until one stays open to be answered.
        Dim answered As Boolean
        Do Until answered
            Using dialogs As New Dialogs()
                MsgBox("")
                answered = dialogs.Shown.Count > 0
            End Using
        Loop
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For Each path As String In Directory.GetFiles("/windows")
            File.Delete(path)
        Next
        For Each pair In saved
            File.WriteAllBytes(pair.Key, pair.Value)
        Next
    End Sub
End Class
