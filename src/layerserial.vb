''' <summary>
''' Handles serial activation. checkserial compares the first line of rserial.setting with the one
''' accepted key. writeserial first checks a failed-attempt counter kept in false.ludf, then either
''' stores the key through writecode or raises the counter. writecode writes to that same
''' rserial.setting file, so checkserial then returns "serialcorrect". At 3 failures the client.mef
''' marker is created, and zero_checkpassword refuses to start while it exists.
''' </summary>
Module layerserial
    Function checkserial() As String
        ' With errors ignored, a missing file leaves serial as Nothing, which matches no case and
        ' yields "serialfalse".
        On Error Resume Next
        Dim serial As String
        Dim lines As System.IO.StreamReader
        lines = System.IO.File.OpenText("\windows\rserial.setting")
        serial = lines.ReadLine
        lines.Close()
        Select Case (serial)
            Case "SERIAL-KEY-PLACEHOLDER"
                Return "serialcorrect"

        End Select
        Return "serialfalse"
    End Function
    Function writeserial(ByVal serial As String)
        Dim number As Integer
        Dim lines As IO.StreamReader

        If System.IO.File.Exists("\Windows\false.ludf") = False Then
            Dim writer As System.IO.StreamWriter
            writer = System.IO.File.CreateText("\Windows\false.ludf")
            writer.WriteLine("0")
            writer.Close()
        End If
        lines = System.IO.File.OpenText("\Windows\false.ludf")
        number = lines.ReadLine
        lines.Close()


        ' The counter text converts to an Integer; at 3 the lock marker is created and the program
        ' exits.
        Select Case (number)
            Case "0"
                number = "0"
            Case "3"
                metacreate()
                criticalmessage("Wrong serial entered 3 times. Please contact BrideTix Services.  Program has deadlocked.", "DeadLock")
                Application.Exit()
        End Select


        If serial = "SERIAL-KEY-PLACEHOLDER" Then
            writecode("serial", "SERIAL-KEY-PLACEHOLDER")
            notifymessage("Thank you for activating this product. The program is now unlocked.", "Program Unlocked")
            notifymessage("The program must be restarted for the changes to take affect. Click OK to exit the program.", "Program Must Be Restarted")


            Application.Exit()
        Else

            ' For example, a stored 0 becomes 1 and the message reports 2 attempts left; the third
            ' failure stores 3, which the next call catches.
            number = number + 1
            Dim sendnumber As IO.StreamWriter
            sendnumber = IO.File.CreateText("\Windows\false.ludf")
            sendnumber.WriteLine(number)
            sendnumber.Close()
            Dim leftfor As Integer
            leftfor = 3 - number
            criticalmessage("Wrong serial numbered entered. The serial numbers are case-sensitive. " & leftfor & " attempts left. The program will deadlock after all attempts have been used", "Wrong Serial")
        End If

    End Function
End Module
