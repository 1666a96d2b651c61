''' <summary>
''' Decides at load whether the program may start: it quits via core.criticalmessage when
''' pinTRIAL.metaexists is true, opens frmStartup when layerserial.checkserial returns
''' "serialcorrect", and otherwise shows the tries count from pinTRIAL.getdayresult. Continuing
''' passes that count minus one to makenewday before opening frmStartup, while entering a serial
''' only stores it for a later check.
''' </summary>
Public Class frmTrial

    Private Sub pbMyCafLogo_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinueEvaluating.Click

        'this is used when a user tries to continue evaluating because if there are serial errors.

        On Error Resume Next


        ' With On Error Resume Next, a failure here is skipped and frmStartup still opens; a count
        ' of 5 sends 4 to makenewday.
        pinTRIAL.makenewday(CInt(pinTRIAL.getdayresult() - 1)) 'this makes a new day.

        Dim ofrm As frmStartup = New frmStartup
        ofrm.Show()
        Hide()


    End Sub

    Private Sub frmTrial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim chkresult As String

        Dim whatdayitis As Integer

        If pinTRIAL.metaexists() Then

            core.criticalmessage("This program has been deadlocked due to a incorrect serial or a corruption of data files. Please contact BrideTix Services.", "DeadLock")

            Application.Exit()
        End If

        chkresult = layerserial.checkserial()

        If chkresult = "serialcorrect" Then


            Dim omain As frmStartup = New frmStartup
            omain.Show()
            Hide()


        Else

            layertrial.zero_checkpassword()

            lblTrialDay.Text = "This product has not been unlocked yet. You still have " & pinTRIAL.getdayresult() & " tries to unlock it."


            whatdayitis = CInt(pinTRIAL.getdayresult())


            ' Only a count of exactly 100 ends the trial and disables continuing; a count of 99
            ' leaves the button enabled.
            If whatdayitis = CDbl("100") Then


                lblTrialDay.Text = "The trial period is now over.  Please purchase the product from www.bridetix.net to continue using it."

                cmdContinueEvaluating.Enabled = False

            End If

        End If
    End Sub

    Private Sub cmdEnterSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterSerial.Click

        ' Text entered, or nothing if the box is cancelled, goes straight to writeserial.
        Dim oserial As String = InputBox("Please enter the serial provided.", "Enter Serial")

        layerserial.writeserial(oserial)

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Application.Exit()
    End Sub
End Class
