<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrial
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pbEasyQuadLogo As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTrial))
        Me.lblTrialDay = New System.Windows.Forms.Label
        Me.lblEvaluationPeriod = New System.Windows.Forms.Label
        Me.cmdContinueEvaluating = New System.Windows.Forms.Button
        Me.cmdEnterSerial = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.pbEasyQuadLogo = New System.Windows.Forms.PictureBox
        '
        'lblTrialDay
        '
        Me.lblTrialDay.ForeColor = System.Drawing.Color.Red
        Me.lblTrialDay.Location = New System.Drawing.Point(8, 128)
        Me.lblTrialDay.Size = New System.Drawing.Size(224, 32)
        Me.lblTrialDay.Text = "This product has not been unlocked yet. You still have _ tries to unlock it."
        '
        'lblEvaluationPeriod
        '
        Me.lblEvaluationPeriod.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular)
        Me.lblEvaluationPeriod.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblEvaluationPeriod.Location = New System.Drawing.Point(8, 160)
        Me.lblEvaluationPeriod.Size = New System.Drawing.Size(224, 32)
        Me.lblEvaluationPeriod.Text = "After the evaluation period is over, if you do not have a serial to unlock it, th" & _
            "e program will lockdown."
        '
        'cmdContinueEvaluating
        '
        Me.cmdContinueEvaluating.Location = New System.Drawing.Point(48, 208)
        Me.cmdContinueEvaluating.Size = New System.Drawing.Size(152, 24)
        Me.cmdContinueEvaluating.Text = "Continue Evaluating"
        '
        'cmdEnterSerial
        '
        Me.cmdEnterSerial.Location = New System.Drawing.Point(8, 248)
        Me.cmdEnterSerial.Size = New System.Drawing.Size(96, 24)
        Me.cmdEnterSerial.Text = "Enter Serial..."
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(152, 248)
        Me.cmdExit.Size = New System.Drawing.Size(80, 24)
        Me.cmdExit.Text = "Exit"
        '
        'pbEasyQuadLogo
        '
        Me.pbEasyQuadLogo.Image = CType(resources.GetObject("pbEasyQuadLogo.Image"), System.Drawing.Image)
        Me.pbEasyQuadLogo.Size = New System.Drawing.Size(248, 304)
        '
        'frmTrial
        '
        Me.ClientSize = New System.Drawing.Size(242, 296)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdEnterSerial)
        Me.Controls.Add(Me.cmdContinueEvaluating)
        Me.Controls.Add(Me.lblEvaluationPeriod)
        Me.Controls.Add(Me.lblTrialDay)
        Me.Controls.Add(Me.pbEasyQuadLogo)
        Me.Text = "Trial Edition"

    End Sub

    Friend WithEvents lblTrialDay As System.Windows.Forms.Label
    Friend WithEvents lblEvaluationPeriod As System.Windows.Forms.Label
    Friend WithEvents cmdContinueEvaluating As System.Windows.Forms.Button
    Friend WithEvents cmdEnterSerial As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
