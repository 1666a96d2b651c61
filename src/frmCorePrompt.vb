''' <summary>
''' The typed command prompt: Run hands the command, as typed, to core.prompt.
''' </summary>
Public Class frmCorePrompt

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click

        ' prompt reads neither the hash nor the parameters, so both are left empty.
        core.prompt("", txtCommand.Text, "")

    End Sub
End Class
