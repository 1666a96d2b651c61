''' <summary>
''' Solves a quadratic from three coefficient boxes and a significant-figure setting, and reports
''' its roots and a discriminant verdict. cmdCalc_Click passes the values to the shared pinQuadratic
''' field through getcalculation, then calls doequation, and only then reads getX1, getX2 and
''' getroot. The other handlers read that field, so they show results from the last calculation. The
''' focus handlers switch input on while a coefficient box has focus and off when it loses focus. A
''' successful calculation also switches input off.
''' </summary>
Public Class frmCheckDiscriminant

    Private quadratic As New pinQuadratic
    Private allownotify As Boolean = True

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim explain As New frmExplain
        explain.Show()
    End Sub

    Private Sub frmCheckDiscriminant_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblA.BackColor = Color.Tan
        lblB.BackColor = Me.BackColor
        lblC.BackColor = Me.BackColor
        lblSigFig.BackColor = Me.BackColor
        lblMain.BackColor = Me.BackColor
        cmdCalc.BackColor = Me.BackColor
    End Sub

    ''' <summary>
    ''' Shows each stored root in its own message box, using whatever the last doequation left in
    ''' quadratic.
    ''' </summary>
    Private Sub cmdExtend_LinkClicked(ByVal sender As Object, ByVal e As OpenNETCF.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("X = " & quadratic.getX1, MsgBoxStyle.Information, "Extended Answer")
        MsgBox("X = " & quadratic.getX2, MsgBoxStyle.Information, "Extended Answer")
    End Sub

    Private Sub cmdShowAnswer_LinkClicked(ByVal sender As Object, ByVal e As OpenNETCF.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles cmdShowAnswer.LinkClicked
        lblTherefore.Show()
    End Sub

    ''' <summary>
    ''' Compares the root text from quadratic with "0" as strings, not as numbers, to choose the
    ''' crossing message. It then checks whether that text matches its whole-number form. For "4",
    ''' the Integer is 4 and its text "4" matches, so factorization is offered. For "2.5", the
    ''' Integer's text differs from "2.5", so the equation is advised.
    ''' </summary>
    Function checkdiscriminant()
        Dim root As String = quadratic.getroot
        ' Conversion of the root text to Integer throws on text that is not numeric, and that
        ' error reaches the ErrTrap handler in cmdCalc_Click.
        Dim wholeroot As Integer = CType(root, Integer)
        Select Case root
            Case Is < "0"
                lblsolution.Text = "There is no solution - It does not cross the X-Axis"
            Case Is >= "0"
                lblsolution.Text = "There is a solution - It will cross the X-Axis"
        End Select

        Select Case root
            Case Is <> CStr(wholeroot)
                lblStatus.Text = "Use Equation - Not suitable for factorization."
            Case Is = root
                lblStatus.Text = "It is possible to work out the answer using factorization"
        End Select
    End Function

    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
' Empty or non-numeric coefficient text makes CDec fail and jumps to ErrTrap.
On Error GoTo ErrTrap

        cmdShowAnswer.Enabled = True
        Dim sigfig As Integer
        ' The significant-figure count comes from the txtsigfig control's Value and goes to
        ' getcalculation with the coefficients.
        sigfig = Convert.ToInt32(txtsigfig.Value)

        'Calculate quadratic equation

        quadratic.getcalculation(CDec(txtA.Text), CDec(txtB.Text), CDec(txtC.Text), sigfig)
        ' Must follow getcalculation, because getX1, getX2 and getroot read what this call
        ' produces.
        quadratic.doequation()
        lblTherefore.Text = "Therefore, X = " & quadratic.getX1 & " or X = " & quadratic.getX2

        checkdiscriminant()
        ' Relies on the exact text built above, so it triggers only when both roots print as
        ' "NaN".
        If lblTherefore.Text = "Therefore, X = NaN or X = NaN" Then
            core.criticalmessage("Maths Error: The answer is not a number, therefore the variables are incorrect.", "Variables Incorrect")
        Else
            ' Switches input off after a usable answer; focusing a coefficient box switches it
            ' back on.
            input.Enabled = False
        End If
        ' Keeps the success path from falling through into the ErrTrap messages and label
        ' clearing.
        Exit Sub
        '-------------------------------------------------------------------------------------------------
        '|                                  Error Handling Routine                                       |
        '-------------------------------------------------------------------------------------------------
ErrTrap: core.criticalmessage("Maths Error: The variables entered are incorrect, therefore the program cannot produce an answer.", "Equation Cannot Be Solved")
        ' The result labels are cleared so results from an earlier run are not left showing.
        lblsolution.Text = ""
        lblStatus.Text = ""
        lblTherefore.Text = ""
    End Sub


    Private Sub txtA_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA.GotFocus
        On Error Resume Next
        ' Switches input on while coefficient A is being edited; On Error Resume Next ignores any
        ' failure doing so.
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
        ' Switches input off when coefficient B loses focus; the A and C handlers do the same.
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
        ' Opens a new frmCorePrompt without closing this form.
        Dim coreprompt As New frmCorePrompt
        coreprompt.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub cmdHelp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' This handler is the one wired to cmdHelp and opens frmExplainDesc.
        Dim explainDesc As New frmExplainDesc
        explainDesc.Show()
    End Sub
End Class
