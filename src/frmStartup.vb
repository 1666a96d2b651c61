''' <summary>
''' Main menu. Each button builds a fresh form and shows it without closing this one, so repeated
''' clicks open more copies.
''' </summary>
Public Class frmStartup

    ''' <summary>
    ''' Despite its name, this handles cmdSolve; ButtonEx1_Click_1 handles the discriminant button.
    ''' </summary>
    Private Sub ButtonEx1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSolve.Click

        Dim ofrm As frmMain = New frmMain
        ofrm.Show()

    End Sub

    Private Sub ButtonEx2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click

        Dim oform As frmAbout = New frmAbout
        oform.Show()

    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click

        ' This ends the whole application, as Terminate Application does.
        Application.Exit()
    End Sub

    Private Sub core_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles core.Popup

        Dim core As frmCorePrompt = New frmCorePrompt

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Dim frmCorePrompt As New frmCorePrompt()
        frmCorePrompt.Show()

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        Application.Exit()

    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        Dim ofrm As frmUpdate = New frmUpdate
        ofrm.Show()

    End Sub

    Private Sub ButtonEx1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEx1.Click

        Dim ofrm As frmCheckDiscriminant = New frmCheckDiscriminant
        ofrm.Show()
    End Sub

    Private Sub cmdPlotGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlotGraph.Click

        Dim ofrm As frmGraph = New frmGraph
        ofrm.Show()

    End Sub
End Class
