''' <summary>
''' Keeps the trial state in four small files under \windows, each holding one number. writecode and
''' getcode map the slot names enc, sofit, serial and major onto those files. createTRIALFILES and
''' makenewday write whole sets. getdayresult reads a set back, adds the four numbers, squares the
''' sum and looks the result up to get a day value. A separate marker file, client.mef, records the
''' locked state.
''' </summary>
Module pinTRIAL

    Function metaexists()
        If System.IO.File.Exists("\windows\client.mef") = True Then
            metaexists = True
            Return metaexists
        Else
            metaexists = False
            Return metaexists
        End If
    End Function
    Function metacreate()
        System.IO.File.Create("\windows\client.mef")
    End Function
    ''' <summary>
    ''' Counts how many of the four trial files exist, giving 0 to 4; one_checkmajorfiles accepts
    ''' only 0 and 4.
    ''' </summary>
    Function otherexists()

        Dim tempnumb As Integer = "0"
        If System.IO.File.Exists("\windows\wmrc.dll") = True Then tempnumb += 1
        If System.IO.File.Exists("\windows\soift.ludf") = True Then tempnumb += 1
        If System.IO.File.Exists("\windows\rserial.setting") = True Then tempnumb += 1
        If System.IO.File.Exists("\windows\minor.sef") = True Then tempnumb += 1
        Return tempnumb
    End Function
    ''' <summary>
    ''' This set sums to 14+35+72+91 = 212, and 212² = 44944, which getdayresult reads as day 10;
    ''' any write error is ignored.
    ''' </summary>
    Function createTRIALFILES()
        On Error Resume Next
        writecode("enc", "14")
        writecode("sofit", "35")
        writecode("serial", "72")
        writecode("major", "91")
    End Function
    ''' <summary>
    ''' Each case writes a set whose squared sum matches the getdayresult entry for the same day,
    ''' e.g. day 9: 81+84+24+57 = 246, and 246² = 60516. Day 0 instead sums to 164, and 164² =
    ''' 26896, which reads back as 100. A day outside 0 to 9 writes nothing.
    ''' </summary>
    Function makenewday(ByVal day As Integer)
        Select Case (day)
            Case "9"
                writecode("enc", "81")
                writecode("sofit", "84")
                writecode("serial", "24")
                writecode("major", "57")
            Case "8"
                writecode("enc", "42")
                writecode("sofit", "21")
                writecode("serial", "35")
                writecode("major", "10")
            Case "7"
                writecode("enc", "38")
                writecode("sofit", "87")
                writecode("serial", "9")
                writecode("major", "14")
            Case "6"
                writecode("enc", "63")
                writecode("sofit", "48")
                writecode("serial", "54")
                writecode("major", "80")
            Case "5"
                writecode("enc", "19")
                writecode("sofit", "5")
                writecode("serial", "73")
                writecode("major", "31")
            Case "4"
                writecode("enc", "57")
                writecode("sofit", "59")
                writecode("serial", "45")
                writecode("major", "34")
            Case "3"
                writecode("enc", "45")
                writecode("sofit", "89")
                writecode("serial", "50")
                writecode("major", "85")
            Case "2"
                writecode("enc", "38")
                writecode("sofit", "87")
                writecode("serial", "73")
                writecode("major", "15")
            Case "1"
                writecode("enc", "90")
                writecode("sofit", "76")
                writecode("serial", "45")
                writecode("major", "50")
            Case "0"
                writecode("enc", "50")
                writecode("sofit", "1")
                writecode("serial", "22")
                writecode("major", "91")
        End Select

    End Function
    ''' <summary>
    ''' An unknown slot name writes nothing.
    ''' </summary>
    Function writecode(ByVal slot As String, ByVal data As String)
        Select Case (slot)
            Case "enc"
                writetext("\windows\wmrc.dll", data)
            Case "sofit"
                writetext("\windows\soift.ludf", data)
            Case "serial"
                writetext("\windows\rserial.setting", data)
            Case "major"
                writetext("\windows\minor.sef", data)
        End Select
    End Function
    ''' <summary>
    ''' Returns the first line of the slot's file, or Nothing for an unknown slot.
    ''' </summary>
    Function getcode(ByVal slot As String)
        Select Case (slot)
            Case "enc"
                Dim tempenc As String
                tempenc = gettext("\windows\wmrc.dll")
                Return tempenc
            Case "sofit"
                Dim tempsofit As String
                tempsofit = gettext("\windows\soift.ludf")
                Return tempsofit
            Case "serial"
                Dim tempserial As String
                tempserial = gettext("\windows\rserial.setting")
                Return tempserial
            Case "major"
                Dim tempmajor As String
                tempmajor = gettext("\windows\minor.sef")
                Return tempmajor
            Case Else
                'nothing
        End Select
    End Function

    ''' <summary>
    ''' Replaces the whole file with data, written without a line break.
    ''' </summary>
    Function writetext(ByVal path As String, ByVal data As String)
        Dim editor As System.IO.StreamWriter
        editor = System.IO.File.CreateText(path)
        editor.Write(data)
        editor.Close()
    End Function
    ''' <summary>
    ''' Only the first line is read; a missing file throws.
    ''' </summary>
    Function gettext(ByVal path As String)
        Dim reader As System.IO.TextReader = System.IO.File.OpenText(path)
        gettext = reader.ReadLine
        reader.Close()
    End Function
    Function getdayresult()
        ' Each slot's text converts to Integer as it is added, so a missing or non-numeric file
        ' raises an error here.
        Dim enc As Integer = getcode("enc")
        enc = enc + getcode("sofit")
        enc = enc + getcode("serial")
        enc = enc + getcode("major")
        ' Multiplying the sum by a copy of itself squares it before the lookup.
        Dim multi As Integer = enc
        enc = enc * multi
        Dim theday As Integer
        Select Case (enc)
            Case "44944"
                theday = "10"
            Case "60516"
                theday = "9"
            Case "11664"
                theday = "8"
            Case "21904"
                theday = "7"
            Case "60025"
                theday = "6"
            Case "16384"
                theday = "5"
            Case "38025"
                theday = "4"
            Case "72361"
                theday = "3"
            Case "45369"
                theday = "2"
            Case "68121"
                theday = "1"
            Case "26896"
                theday = "100"
        End Select
        ' theday stays 0 when the square matches no entry. The files are then reset to the day-0
        ' set, which reads as 100 afterwards, and the program exits.
        If theday = 0 Then
            notifymessage("Error 986: MyCaf 2.0 files have been corrupted. Please contact BrideTix services.", "Error 986")
            makenewday("0")
            Application.Exit()
        Else
            Return theday
        End If

    End Function
End Module
