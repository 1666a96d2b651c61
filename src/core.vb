' Provides shared helpers for checking a folder layout under \TorroLio, reading and writing
' one-line text files, showing message boxes, and running text commands. verify walks the required
' folders and files in a fixed order and calls reinstall when one is missing. Most helpers use On
' Error Resume Next, so a failure yields an empty or default result instead of an exception.
' prompt matches the whole command string against fixed cases and calls the matching helper or
' plugin.
Option Explicit On
Imports System.IO
Module core

    Private newmusicpath As String

    Public Function about()
        about = "BrideTix Core Files v1.3"
    End Function
    ''' <summary>
    ''' Stops at the first missing item, so one call shows at most one reinstall notice.
    ''' </summary>
    Public Function verify()
        If Directory.Exists("\TorroLio") = True Then
        Else
            reinstall()
            Exit Function
        End If
        If Directory.Exists("\TorroLio\DataLUDF") = True Then
        Else
            reinstall()
            Exit Function
        End If
        If File.Exists("\TorroLio\DataLUDF\currentlevel.ludf") = True Then
        Else
            reinstall()
            Exit Function
        End If
        If File.Exists("\TorroLio\DataLUDF\currentdata.ludf") = True Then
        Else
            reinstall()
            Exit Function
        End If
        If File.Exists("\TorroLio\DataLUDF\data.mcdb") = True Then
        Else
            reinstall()
            Exit Function
        End If
        ' As the last check, it needs no Exit Function.
        If Directory.Exists("\TorroLio\History") = False Then
            reinstall()
        Else
        End If
    End Function
    ''' <summary>
    ''' Shows a notice only and restores nothing.
    ''' </summary>
    Public Function reinstall()
        notifymessage("There are no files needed to restore as the program is independent.", "CORE PROMPT")
    End Function
    ''' <summary>
    ''' Returns only the first line. If the open fails, the later calls fail silently too and the
    ''' result is Nothing.
    ''' </summary>
    Public Function opensudffile(ByVal path As String)
        On Error Resume Next
        Dim rdr As StreamReader
        Dim str As String
        rdr = File.OpenText(path)
        str = rdr.ReadLine()
        rdr.Close()
        opensudffile = str

    End Function
    ''' <summary>
    ''' CreateText replaces any existing file, so a call always leaves exactly this one line.
    ''' </summary>
    Public Function savesudffile(ByVal path As String, ByVal output As String)
        On Error Resume Next
        Dim sw As StreamWriter
        sw = File.CreateText(path)
        sw.WriteLine(output)
        sw.Close()
    End Function
    ''' <summary>
    ''' Returns the strings "1" or "0", not a Boolean.
    ''' </summary>
    Public Function verifyfile(ByVal path As String)
        On Error Resume Next
        Dim b As Boolean
        b = File.Exists(path)
        If b = False Then
            verifyfile = "0"
        Else : If b = True Then
                verifyfile = "1"
                Exit Function
            End If
        End If
    End Function

    Public Function criticalmessage(ByVal message As String, ByVal title As String)
        On Error Resume Next
        MsgBox(message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, title)
    End Function

    Public Function notifymessage(ByVal message As String, ByVal title As String)
        On Error Resume Next
        MsgBox(message, MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information + MsgBoxStyle.OkOnly, title)
    End Function

    Public Function messageyesno(ByVal message As String, ByVal title As String)
        On Error Resume Next
        ' CStr on the MsgBoxResult gives its numeric value, for example "6" for Yes and "7" for
        ' No.
        messageyesno = CStr(MsgBox(message, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, title))
    End Function

    ''' <summary>
    ''' The command must equal a case label in full, including the suffixes of the plugin entries.
    ''' Any other text shows "Incorrect Command".
    ''' </summary>
    Public Function prompt(ByVal hash As String, ByVal command As String, ByVal parameters As String)

        Select Case command
            Case "!core<removeall>"
                removeall()
            Case "!core<about>"
                notifymessage(about(), "CORE PROMPT")
            Case "!core<terminate>"
                terminate()
            Case "!core<help>"
                help()
            Case "!core<verify>"
                verify()
            Case "!core<reinstall>"
                reinstall()


                'PLUGINS
            Case "!core<trialdata>:_HASHRESET_881/c/d/AUTO"
                pinTRIAL.createTRIALFILES()
            Case "!core<trialdata>:_HASHDESTROY_META_881/c/d/MANUAL"
                File.Delete("\windows\client.mef")
            Case "!core:pinQuadratic<DoEquation>"
                ' A new instance is made for each command, so nothing is kept between calls.
                Dim quadratic As New pinQuadratic()
                quadratic.doequation()
            Case "!core:pinquadratic<GUI>"
                Dim quadratic As New pinQuadratic()
                quadratic.dogui()
                'END PLUGINS
            Case Else
                criticalmessage("Incorrect Command", "CORE PROMPT")
        End Select
    End Function

    Function removeall()
        Dim dirPath As String = "\TorroLio"
        ' The delete is recursive. With no error handler, a missing folder raises an exception
        ' here.
        Directory.Delete(dirPath, True)
        notifymessage("The directory \TorroLio has been removed.", "CORE PROMPT")
    End Function

    Function terminate()
        Application.Exit()
    End Function

    Function help()
        notifymessage("> !core<command>", "CORE PROMPT")
    End Function
End Module
