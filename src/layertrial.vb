''' <summary>
''' Decides at startup whether the program may run. zero_checkpassword stops at once if the lock
''' marker exists. Otherwise, if rserial.setting holds the accepted key, it opens the main form.
''' Whenever rserial.setting is present or absent it then moves on to one_checkmajorfiles, which
''' checks the four trial files.
''' </summary>
Module layertrial
    Function zero_checkpassword()
        Dim exists As Boolean
        exists = metaexists()
        If exists = True Then
            notifymessage("Application Cannot Run - Please contact BrideTix Services", "Program Dead-Locked")
            Application.Exit()
        ElseIf System.IO.File.Exists("\windows\rserial.setting") = False Then
            one_checkmajorfiles()
        Else

            Dim serial As String
            serial = checkserial()
            If serial = "serialcorrect" Then
                Dim f As New frmMain()
                f.Show()
            End If
            exists = Nothing
            one_checkmajorfiles()
        End If

    End Function
    Function one_checkmajorfiles()
        Dim exists As Integer
        exists = otherexists()
        ' Four files present passes, none present creates a fresh set, and a partial count exits.
        Select Case (exists)
            Case "4"
            Case "0"
                createTRIALFILES()
            Case Else
                criticalmessage("Error: 986 - The MyCaf 2.0 system files are corrupt. Please contact BrideTix Services", "Files Corrupt")
                Application.Exit()
        End Select

    End Function
    Function two_getcurrentday()


    End Function
End Module
