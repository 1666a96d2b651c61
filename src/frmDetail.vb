''' <summary>
''' Shows the steps of a quadratic-formula solution. A caller stores the values through setdata, the
''' Load handler turns them into four label lines, and the export methods copy those label texts to
''' a file chosen in mnuExport_Click. setdata must run before the form first loads, because only
''' Load writes the labels. Hiding the form instead of closing it keeps the instance and its labels
''' for later display or export.
''' </summary>
Public Class frmDetail

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim root As Double
    Dim rootinside As Double
    Dim x1 As Double
    Dim x2 As Double
    Dim aeq As Double
    Dim beq As Double
    Dim ceq As Double
    Dim below As Double
    ''' <summary>
    ''' Only stores the values; it does not refresh labels that Load has already filled.
    ''' </summary>
    Public Function setdata(ByVal Mroot As Double, ByVal Mrootinside As Double, ByVal Mx1 As Double, ByVal Mx2 As Double, ByVal Maeq As Double, ByVal Mbeq As Double, ByVal Mceq As Double, ByVal mbelow As Double)
        root = Mroot
        rootinside = Mrootinside
        x1 = Mx1
        x2 = Mx2
        aeq = Maeq
        beq = Mbeq
        ceq = Mceq
        below = mbelow
    End Function
    Private Sub frmDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblsubstitute.Text = "x = -" & beq & "+-sqroot of [(" & beq & "*" & beq & ")-4*" & aeq & "*" & ceq & "]/2*" & aeq
        ' With beq=5, rootinside=1 and below=2, this shows "x = -5+-sqroot of 1/2".
        lblinsidebelow.Text = "x = -" & beq & "+-sqroot of " & rootinside & "/" & below
        lblsolvedx1.Text = x1 & " = -" & beq & "+sqroot of " & rootinside & "/" & below
        lblsolvedx2.Text = x2 & " = -" & beq & "-sqroot of " & rootinside & "/" & below

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hide keeps the form alive, so showing it again reuses the same label text.
        Me.Hide()
    End Sub

    Private Sub cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Public Function exportcontentsastext(ByVal specpath As String)
        ' CreateText replaces any existing file at specpath, and a bad path throws before anything
        ' is written.
        Dim fileio As System.IO.StreamWriter = System.IO.File.CreateText(specpath)
        fileio.WriteLine("This file was created using EasyQuadratic Student Edition")
        fileio.WriteLine(lblsubstitute.Text)
        fileio.WriteLine(lblinsidebelow.Text)
        fileio.WriteLine(lblsolvedx1.Text)
        fileio.WriteLine(lblsolvedx2.Text)
        fileio.WriteLine("File Written:" & Date.Now)
        ' Close flushes the buffered lines to disk.
        fileio.Close()


    End Function
    Public Function exportcontentsascmf(ByVal specpath As String)
        Dim fileio As System.IO.StreamWriter = System.IO.File.CreateText(specpath)
        fileio.WriteLine("721:9921:99103:8841:V1.3")
        fileio.WriteLine(lblsubstitute.Text)
        fileio.WriteLine(lblinsidebelow.Text)
        fileio.WriteLine(lblsolvedx1.Text)
        fileio.WriteLine(lblsolvedx2.Text)
        fileio.WriteLine("312:8821:<date>:below</date>")
        ' The current date and time go on a line of their own, after the tag line.
        fileio.WriteLine(Date.Now)
        fileio.WriteLine("This file was made using BrideTix Core: CMFEdit Plugin-In - Version 1")
        fileio.Close()
    End Function
    Private Sub mnuHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHide.Click
        Me.Hide()
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        ' A cancelled dialog returns without writing anything.
        If savefile.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Only names ending in ".cmf" get the math format, so "roots.cmf" is written as math and
        ' "roots.txt" or "roots.doc" as plain text.
        If savefile.FileName.EndsWith(".cmf") Then
            ' EndsWith here is case-sensitive, so "roots.CMF" is written as plain text.
            exportcontentsascmf(savefile.FileName)
        Else
            exportcontentsastext(savefile.FileName)
        End If
    End Sub
End Class
