''' <summary>
''' Collects the coefficients a, b and c and a significant-figure count, hands them to one shared
''' pinQuadratic object and shows the working and both roots on labels. cmdCalc_Click must run
''' first: it resets the object, loads the inputs, runs doequation and then enables the Extend and
''' More Detail links, which only read results back from that same object. The coefficient boxes
''' turn the input control on while one of them has focus and off when focus leaves. The help and
''' menu handlers just open other forms or end the application.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Holds the inputs and results of the last calculation; both link handlers read it, so they
    ''' show whatever the last cmdCalc_Click left in it.
    ''' </summary>
    Private pinquadratic As New pinQuadratic
    Private allownotify As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmExplain
        frm.Show()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only lblA gets Tan; the other labels and the Calc button take the form's own background
        ' so they blend into it.
        Me.lblA.BackColor = Color.Tan
        Me.lblB.BackColor = Me.BackColor
        Me.lblC.BackColor = Me.BackColor
        Me.lblSigFig.BackColor = Me.BackColor
        Me.lblMain.BackColor = Me.BackColor
        Me.lblx1.BackColor = Me.BackColor
        Me.lblx2.BackColor = Me.BackColor
        Me.cmdCalc.BackColor = Me.BackColor

    End Sub

    Private Sub cmdExtend_LinkClicked(ByVal sender As Object, ByVal e As OpenNETCF.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles cmdExtend.LinkClicked

        ' Shows each root in its own message box, one after the other, as getx1 and getx2 return
        ' them.
        MsgBox("X = " & pinquadratic.getx1, MsgBoxStyle.Information, "Extended Answer")
        MsgBox("X = " & pinquadratic.getx2, MsgBoxStyle.Information, "Extended Answer")

    End Sub

    Private Sub cmdMoreDetail_LinkClicked(ByVal sender As Object, ByVal e As OpenNETCF.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles cmdMoreDetail.LinkClicked

        On Error GoTo ErrTrap

        ' The coefficients are parsed again with CDbl from the current text boxes, so text edited
        ' since the last calculation reaches the detail form; non-numeric text jumps to ErrTrap
        ' before the form is shown.
        Dim frm As New frmDetail : frm.setdata(pinquadratic.getroot, pinquadratic.getrootinside, pinquadratic.getx1, pinquadratic.getx2, CDbl(txtA.Text), CDbl(txtB.Text), CDbl(txtC.Text), pinquadratic.getbelow)
        frm.Show() : Exit Sub
ErrTrap:
        core.criticalmessage("You have not entered the correct variables for the quadratic equation.", "Incorrect Syntax")

    End Sub

    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click

        ' A non-numeric or empty coefficient makes CDec fail and jumps to ErrTrap, so no labels are
        ' updated.
        On Error GoTo ErrTrap

        Me.pbFormula.Enabled = True
        Dim sigfig As Integer
        sigfig = System.Convert.ToInt32(txtsigfig.Value)
        ' Cleared before each calculation rather than after it, so the results stay for the Extend
        ' link and the detail form.
        pinquadratic.reset()
        pinquadratic.getcalculation(CDec(Me.txtA.Text), CDec(Me.txtB.Text), CDec(Me.txtC.Text), sigfig)
        ' Math.Round takes 0 to 15 places, so 16 to 20 figures fail in doequation; that error is
        ' skipped and the roots are shown unrounded.
        On Error Resume Next
        pinquadratic.doequation()

        ' The raw txtB text is put after a minus sign, so b = -3 shows as "x1 = [--3+ sqrt of
        ' ...".
        Me.lblx1.Text = "x1 = [-" & Me.txtB.Text & "+ sqrt of " & pinquadratic.getrootinside & "]/" & pinquadratic.getbelow
        Me.lblx2.Text = "x2 = [-" & Me.txtB.Text & "- sqrt of " & pinquadratic.getrootinside & "]/" & pinquadratic.getbelow

        Me.lblTherefore.Text = "Therefore, X = " & pinquadratic.getx1 & " or X = " & pinquadratic.getx2
        Me.cmdMoreDetail.Enabled = True
        Me.cmdExtend.Enabled = True

        ' The whole label is compared, so this catches only the case where both roots come out
        ' NaN; in that case cmdMoreDetail stays enabled while cmdExtend is turned off.
        If Me.lblTherefore.Text = "Therefore, X = NaN or X = NaN" Then
            core.criticalmessage("Maths Error: The answer is not a number, therefore the variables are incorrect.", "Variables Incorrect")
            Me.cmdExtend.Enabled = False
            Exit Sub
        End If
        ' Reached only after a successful calculation; focusing a coefficient box turns input on
        ' again.
        input.Enabled = False
        Exit Sub
ErrTrap:
        core.criticalmessage("You have not entered the correct variables for the quadratic equation.", "Incorrect Syntax")
        ' cmdMoreDetail is not disabled here, so it keeps its state from an earlier successful
        ' calculation.
        Me.cmdExtend.Enabled = False

    End Sub


    Private Sub txtA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA.GotFocus

        ' Any error from toggling input is ignored so that a focus change never raises an error.
        On Error Resume Next
        input.Enabled = True

    End Sub

    Private Sub txtB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB.GotFocus

        On Error Resume Next
        input.Enabled = True
    End Sub

    Private Sub txtC_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC.GotFocus

        On Error Resume Next
        input.Enabled = True
    End Sub

    Private Sub txtB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB.LostFocus

        On Error Resume Next
        input.Enabled = False

    End Sub

    Private Sub txtA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA.LostFocus

        On Error Resume Next
        input.Enabled = False
    End Sub

    Private Sub txtC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC.LostFocus

        On Error Resume Next
        input.Enabled = False
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmCorePrompt
        frm.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ends the whole application, not just this form.
        Application.Exit()

    End Sub

    Private Sub cmdHelp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim frm As New frmExplain
        frm.Show()
    End Sub

    ''' <summary>
    ''' Handler is wired to ParentChanged but has no body, so the event has no effect.
    ''' </summary>
    Private Sub pbFormula_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbFormula.ParentChanged

    End Sub

End Class
