Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents lblSigFig As System.Windows.Forms.Label
    Friend WithEvents cmdExtend As OpenNETCF.Windows.Forms.LinkLabel
    Friend WithEvents cmdMoreDetail As OpenNETCF.Windows.Forms.LinkLabel
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents lblTherefore As System.Windows.Forms.Label
    Friend WithEvents lblx2 As System.Windows.Forms.Label
    Friend WithEvents lblx1 As System.Windows.Forms.Label
    Friend WithEvents pbFormula As System.Windows.Forms.PictureBox
    Friend WithEvents txtsigfig As System.Windows.Forms.NumericUpDown
    Friend WithEvents keyboard As System.Windows.Forms.MainMenu
    Friend WithEvents Other As System.Windows.Forms.MenuItem
    Friend WithEvents input As Microsoft.WindowsCE.Forms.InputPanel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.lblMain = New System.Windows.Forms.Label
        Me.cmdExtend = New OpenNETCF.Windows.Forms.LinkLabel
        Me.cmdMoreDetail = New OpenNETCF.Windows.Forms.LinkLabel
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
        Me.lblx2 = New System.Windows.Forms.Label
        Me.lblx1 = New System.Windows.Forms.Label
        Me.pbFormula = New System.Windows.Forms.PictureBox
        Me.txtsigfig = New System.Windows.Forms.NumericUpDown
        Me.keyboard = New System.Windows.Forms.MainMenu
        Me.Other = New System.Windows.Forms.MenuItem
        Me.input = New Microsoft.WindowsCE.Forms.InputPanel
        '
        'lblMain
        '
        Me.lblMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblMain.ForeColor = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.lblMain.Location = New System.Drawing.Point(0, 8)
        Me.lblMain.Size = New System.Drawing.Size(248, 24)
        Me.lblMain.Text = "Solve a Quadratic"
        Me.lblMain.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdExtend
        '
        Me.cmdExtend.Enabled = False
        Me.cmdExtend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline)
        Me.cmdExtend.LinkColor = System.Drawing.Color.DarkMagenta
        Me.cmdExtend.Location = New System.Drawing.Point(184, 248)
        Me.cmdExtend.Size = New System.Drawing.Size(48, 16)
        Me.cmdExtend.Text = "Extend"
        '
        'cmdMoreDetail
        '
        Me.cmdMoreDetail.Enabled = False
        Me.cmdMoreDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline)
        Me.cmdMoreDetail.LinkColor = System.Drawing.Color.OrangeRed
        Me.cmdMoreDetail.Location = New System.Drawing.Point(8, 248)
        Me.cmdMoreDetail.Size = New System.Drawing.Size(144, 16)
        Me.cmdMoreDetail.Text = "Show Detailed Working"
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
        Me.cmdCalc.Text = "Calculate"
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
        Me.lblTherefore.Location = New System.Drawing.Point(8, 224)
        Me.lblTherefore.Size = New System.Drawing.Size(208, 16)
        Me.lblTherefore.Text = "Therefore, X = ! or X = !"
        '
        'lblx2
        '
        Me.lblx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblx2.Location = New System.Drawing.Point(16, 200)
        Me.lblx2.Size = New System.Drawing.Size(208, 16)
        Me.lblx2.Text = "x2 = [-b- sqrt of (b*b - 4*a*c)]/2ac"
        '
        'lblx1
        '
        Me.lblx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular)
        Me.lblx1.Location = New System.Drawing.Point(16, 184)
        Me.lblx1.Size = New System.Drawing.Size(208, 16)
        Me.lblx1.Text = "x1 = [-b+ sqrt of (b*b - 4*a*c)]/2ac"
        '
        'pbFormula
        '
        Me.pbFormula.Image = CType(resources.GetObject("pbFormula.Image"), System.Drawing.Image)
        Me.pbFormula.Location = New System.Drawing.Point(8, 120)
        Me.pbFormula.Size = New System.Drawing.Size(216, 88)
        Me.pbFormula.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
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
        'frmMain
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.txtsigfig)
        Me.Controls.Add(Me.lblTherefore)
        Me.Controls.Add(Me.lblx2)
        Me.Controls.Add(Me.lblx1)
        Me.Controls.Add(Me.pbFormula)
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
        Me.Controls.Add(Me.cmdMoreDetail)
        Me.Controls.Add(Me.cmdExtend)
        Me.MaximizeBox = False
        Me.Menu = Me.keyboard
        Me.Text = "Equation"

    End Sub

#End Region

End Class
