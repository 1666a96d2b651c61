Partial Class frmCheckDiscriminant
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents lblSigFig As System.Windows.Forms.Label
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents lblTherefore As System.Windows.Forms.Label
    Friend WithEvents txtsigfig As System.Windows.Forms.NumericUpDown
    Friend WithEvents keyboard As System.Windows.Forms.MainMenu
    Friend WithEvents Other As System.Windows.Forms.MenuItem
    Friend WithEvents input As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmdShowAnswer As OpenNETCF.Windows.Forms.LinkLabel
    Friend WithEvents lblsolution As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMain = New System.Windows.Forms.Label
        Me.cmdShowAnswer = New OpenNETCF.Windows.Forms.LinkLabel
        Me.lblSigFig = New System.Windows.Forms.Label
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.lblC = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.lblA = New System.Windows.Forms.Label
        Me.txtC = New System.Windows.Forms.TextBox
        Me.txtB = New System.Windows.Forms.TextBox
        Me.txtA = New System.Windows.Forms.TextBox
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.lblTherefore = New System.Windows.Forms.Label
        Me.txtsigfig = New System.Windows.Forms.NumericUpDown
        Me.keyboard = New System.Windows.Forms.MainMenu
        Me.Other = New System.Windows.Forms.MenuItem
        Me.input = New Microsoft.WindowsCE.Forms.InputPanel
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblsolution = New System.Windows.Forms.Label
        '
        'lblMain
        '
        Me.lblMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblMain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMain.Location = New System.Drawing.Point(0, 8)
        Me.lblMain.Size = New System.Drawing.Size(248, 24)
        Me.lblMain.Text = "Check Discriminant"
        Me.lblMain.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdShowAnswer
        '
        Me.cmdShowAnswer.Enabled = False
        Me.cmdShowAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline)
        Me.cmdShowAnswer.LinkColor = System.Drawing.Color.Sienna
        Me.cmdShowAnswer.Location = New System.Drawing.Point(8, 128)
        Me.cmdShowAnswer.Size = New System.Drawing.Size(88, 16)
        Me.cmdShowAnswer.Text = "Show Answer"
        '
        'lblSigFig
        '
        Me.lblSigFig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblSigFig.Location = New System.Drawing.Point(8, 32)
        Me.lblSigFig.Size = New System.Drawing.Size(152, 16)
        Me.lblSigFig.Text = "No. Significant Figures:"
        '
        'cmdCalc
        '
        Me.cmdCalc.Location = New System.Drawing.Point(104, 88)
        Me.cmdCalc.Size = New System.Drawing.Size(120, 24)
        Me.cmdCalc.Text = "Check Discriminant"
        '
        'lblC
        '
        Me.lblC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblC.Location = New System.Drawing.Point(8, 88)
        Me.lblC.Size = New System.Drawing.Size(48, 24)
        Me.lblC.Text = "C No:"
        '
        'lblB
        '
        Me.lblB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblB.Location = New System.Drawing.Point(104, 64)
        Me.lblB.Size = New System.Drawing.Size(48, 16)
        Me.lblB.Text = "B No:"
        '
        'lblA
        '
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblA.Location = New System.Drawing.Point(8, 64)
        Me.lblA.Size = New System.Drawing.Size(48, 16)
        Me.lblA.Text = "A No:"
        '
        'txtC
        '
        Me.txtC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.txtC.Location = New System.Drawing.Point(56, 88)
        Me.txtC.Multiline = True
        Me.txtC.Size = New System.Drawing.Size(32, 20)
        Me.txtC.Text = ""
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.txtB.Location = New System.Drawing.Point(152, 64)
        Me.txtB.Multiline = True
        Me.txtB.Size = New System.Drawing.Size(32, 20)
        Me.txtB.Text = ""
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.txtA.Location = New System.Drawing.Point(56, 64)
        Me.txtA.Multiline = True
        Me.txtA.Size = New System.Drawing.Size(32, 20)
        Me.txtA.Text = ""
        '
        'cmdHelp
        '
        Me.cmdHelp.Location = New System.Drawing.Point(200, 64)
        Me.cmdHelp.Size = New System.Drawing.Size(24, 20)
        Me.cmdHelp.Text = "?"
        '
        'lblTherefore
        '
        Me.lblTherefore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblTherefore.Location = New System.Drawing.Point(8, 232)
        Me.lblTherefore.Size = New System.Drawing.Size(224, 64)
        Me.lblTherefore.Text = "Therefore, X = ! or X = !"
        Me.lblTherefore.Visible = False
        '
        'txtsigfig
        '
        Me.txtsigfig.Location = New System.Drawing.Point(168, 32)
        Me.txtsigfig.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtsigfig.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.txtsigfig.Size = New System.Drawing.Size(56, 20)
        Me.txtsigfig.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'keyboard
        '
        Me.keyboard.MenuItems.Add(Me.Other)
        '
        'Other
        '
        Me.Other.Text = ""
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(8, 152)
        Me.lblStatus.Size = New System.Drawing.Size(224, 32)
        '
        'lblsolution
        '
        Me.lblsolution.Location = New System.Drawing.Point(8, 192)
        Me.lblsolution.Size = New System.Drawing.Size(224, 32)
        '
        'frmCheckDiscriminant
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.lblsolution)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.txtsigfig)
        Me.Controls.Add(Me.lblTherefore)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.lblSigFig)
        Me.Controls.Add(Me.lblMain)
        Me.Controls.Add(Me.cmdShowAnswer)
        Me.MaximizeBox = False
        Me.Menu = Me.keyboard
        Me.Text = "Check Discriminant"

    End Sub

End Class
