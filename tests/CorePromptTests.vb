''' <summary>
''' Reaches the core prompt the way a user does, from the Welcome form's menu, and judges each typed
''' command by its effects: the trial's day count, the lock file, or the boxes shown.
''' </summary>
Public Class CorePromptTests
    Inherits ProgramTest

    ''' <summary>Opens the prompt from the Welcome logo's menu, as the program does, and runs a command.</summary>
    Private Shared Sub Run(ByVal command As String)
        Dim welcome As New EasyQuadratic.frmStartup()
        welcome.Show()
        welcome.mnuCorePrompt.PerformClick()
        Dim prompt As EasyQuadratic.frmCorePrompt = OpenForm(Of EasyQuadratic.frmCorePrompt)()
        prompt.txtCommand.Text = command
        prompt.cmdRun.PerformClick()
    End Sub

    <Fact>
    Public Sub TrialResetCommandRewritesTheDayTenCodes()
        ' The day is set to 0 first, so a count of 10 afterwards can only come from the reset
        ' command.
        EasyQuadratic.pinTRIAL.makenewday(0)

        Run("!core<trialdata>:_HASHRESET_881/c/d/AUTO")

        Assert.Equal(10, EasyQuadratic.pinTRIAL.getdayresult())
    End Sub

    <Fact>
    Public Sub DestroyCommandLiftsTheLock()
        ' An empty client.mef is enough for the lock to be present, and the command has to delete
        ' it.
        File.WriteAllText("/windows/client.mef", "")

        Run("!core<trialdata>:_HASHDESTROY_META_881/c/d/MANUAL")

        Assert.False(File.Exists("/windows/client.mef"))
    End Sub

    <Fact>
    Public Sub CommandsAnswerInBoxesAndOthersAreRefused()
        ' The boxes take the answers in order: 1, -3 and 2 go to the A, B and C boxes, and -1 goes
        ' to the significant figures box.
        Using dialogs As New Dialogs("1", "-3", "2", "-1")
            Run("!core<about>")
            Run("!core<help>")
            Run("!core:pinquadratic<GUI>")
            ' This command differs from <about> only in case and is refused, as the ninth box
            ' shows.
            Run("!core<About>")

            Assert.Equal({"CORE PROMPT: BrideTix Core Files v1.3", "CORE PROMPT: > !core<command>",
                          "CORE PROMPT: Enter A Number:", "CORE PROMPT: Enter B Number:", "CORE PROMPT: Enter C Number:",
                          "CORE PROMPT: Enter amount of significant figures"}, dialogs.Shown.Take(6))
            Assert.EndsWith(": X = 2", dialogs.Shown(6))
            Assert.EndsWith(": X = 1", dialogs.Shown(7))
            Assert.Equal("CORE PROMPT: Incorrect Command", dialogs.Shown(8))
        End Using
    End Sub
End Class
