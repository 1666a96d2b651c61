''' <summary>
''' Main menu. Each button builds a fresh form and shows it without closing this one, so repeated
''' clicks open more copies.
''' </summary>
Public Class frmStartup

    Private Sub cmdSolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSolve.Click

        ' The form is shown modeless, so this handler returns at once and the new window lives on
        ' after the local reference goes out of scope.
        Dim ofrm As frmMain = New frmMain
        ofrm.Show()

    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click

        Dim oform As frmAbout = New frmAbout
        oform.Show()

    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click

        ' This ends the whole application, as Terminate Application does.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Nothing runs when the core menu pops up; each of its items does its work in its own Click
    ''' handler.
    ''' </summary>
    Private Sub core_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles core.Popup

    End Sub

    Private Sub mnuCorePrompt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCorePrompt.Click

        ' The local variable has the same name as the form type it creates; the As New clause
        ' still names the type.
        Dim frmCorePrompt As New frmCorePrompt()
        frmCorePrompt.Show()

    End Sub

    Private Sub mnuTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTerminate.Click

        ' Application.Exit closes every open form, including all copies opened from this menu,
        ' just as cmdQuit does.
        Application.Exit()

    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        Dim ofrm As frmUpdate = New frmUpdate
        ofrm.Show()

    End Sub

    Private Sub cmdCheckDiscriminant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckDiscriminant.Click

        Dim ofrm As frmCheckDiscriminant = New frmCheckDiscriminant
        ofrm.Show()
    End Sub

    Private Sub cmdPlotGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlotGraph.Click

        Dim ofrm As frmGraph = New frmGraph
        ofrm.Show()

    End Sub
End Class
