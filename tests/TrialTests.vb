''' <summary>
''' Starts the trial form against an emptied /windows and checks the trial's life: the files a first
''' start writes, the ten tries counting down, the end at day zero, the two stop boxes, and the lock
''' after wrong serials.
''' </summary>
Public Class TrialTests
    Inherits ProgramTest

    <Fact>
    Public Sub FirstStartWritesTheTrialFilesAndShowsTenTries()
        Dim trial As New EasyQuadratic.frmTrial()
        trial.Show()

        ' A first start on an empty /windows leaves four files there and begins the count at 10.
        Assert.Equal(4, Directory.GetFiles("/windows").Length)
        Assert.Equal("This product has not been unlocked yet. You still have 10 tries to unlock it.", trial.lblTrialDay.Text)
        Assert.True(trial.cmdContinueEvaluating.Enabled)
    End Sub

    <Fact>
    Public Sub DayZeroEndsTheTrial()
        ' Setting the day to 0 before the form opens makes the form show the end text and disable
        ' continuing.
        EasyQuadratic.pinTRIAL.makenewday(0)
        Dim trial As New EasyQuadratic.frmTrial()
        trial.Show()

        Assert.StartsWith("The trial period is now over.", trial.lblTrialDay.Text)
        Assert.False(trial.cmdContinueEvaluating.Enabled)
    End Sub

    <Theory>
    <InlineData("client.mef", "DeadLock: This program has been deadlocked due to a incorrect serial or a corruption of data files. Please contact BrideTix Services.")>
    <InlineData("wmrc.dll", "Files Corrupt: Error: 986 - The MyCaf 2.0 system files are corrupt. Please contact BrideTix Services")>
    Public Sub LockMarkerOrAPartOfTheTrialFilesStopsTheStart(ByVal name As String, ByVal message As String)
        ' Either file, present before the form opens, stops the start, and its own box is the
        ' first one shown.
        File.WriteAllText("/windows/" & name, "14")
        Using dialogs As New Dialogs()
            Dim trial As New EasyQuadratic.frmTrial()
            trial.Show()

            Assert.Equal(message, dialogs.Shown(0))
        End Using
    End Sub

    <Fact>
    Public Sub ContinueEvaluatingUsesOneTryAndOpensTheWelcomeMenu()
        Dim trial As New EasyQuadratic.frmTrial()
        trial.Show()
        trial.cmdContinueEvaluating.PerformClick()

        ' One tap on Continue takes the count from 10 to 9.
        Assert.Equal(9, EasyQuadratic.pinTRIAL.getdayresult())
        Assert.False(trial.Visible)
        Dim welcome As EasyQuadratic.frmStartup = OpenForm(Of EasyQuadratic.frmStartup)()
        Assert.True(welcome.Visible)
        ' The Welcome menu is recognised by its six ButtonEx buttons.
        Assert.Equal(6, welcome.Controls.OfType(Of OpenNETCF.Windows.Forms.ButtonEx)().Count())
    End Sub

    <Fact>
    Public Sub WrongSerialsAreCountedThenTheProgramLocks()
        Dim trial As New EasyQuadratic.frmTrial()
        trial.Show()
        Using dialogs As New Dialogs("ABC-WRONG")
            trial.cmdEnterSerial.PerformClick()

            ' false.ludf counts wrong serials: after the first it holds 1 and the box says 2
            ' attempts are left.
            Assert.Equal("1", File.ReadAllText("/windows/false.ludf").Trim())
            Assert.Equal("Enter Serial: Please enter the serial provided.", dialogs.Shown(0))
            Assert.StartsWith("Wrong Serial: Wrong serial numbered entered. The serial numbers are case-sensitive. 2 attempts left.", dialogs.Shown(1))
            Assert.False(File.Exists("/windows/client.mef"))
        End Using

        ' With the count set to 3, the next wrong serial locks the program by writing client.mef.
        File.WriteAllText("/windows/false.ludf", "3")
        Using dialogs As New Dialogs("ABC-WRONG-AGAIN")
            trial.cmdEnterSerial.PerformClick()

            Assert.True(File.Exists("/windows/client.mef"))
            Assert.StartsWith("DeadLock: Wrong serial entered 3 times.", dialogs.Shown(1))
        End Using
    End Sub
End Class
