<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblA = New System.Windows.Forms.Label
        Me.txtA = New System.Windows.Forms.TextBox
        Me.lblB = New System.Windows.Forms.Label
        Me.txtB = New System.Windows.Forms.TextBox
        Me.lblC = New System.Windows.Forms.Label
        Me.txtC = New System.Windows.Forms.TextBox
        Me.cmdPlot = New System.Windows.Forms.Button
        Me.pbGraph = New System.Windows.Forms.PictureBox
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(8, 8)
        Me.lblA.Size = New System.Drawing.Size(48, 16)
        Me.lblA.Text = "A No:"
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(56, 8)
        Me.txtA.Size = New System.Drawing.Size(32, 20)
        Me.txtA.Text = ""
        '
        'lblB
        '
        Me.lblB.Location = New System.Drawing.Point(104, 8)
        Me.lblB.Size = New System.Drawing.Size(48, 16)
        Me.lblB.Text = "B No:"
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(152, 8)
        Me.txtB.Size = New System.Drawing.Size(32, 20)
        Me.txtB.Text = ""
        '
        'lblC
        '
        Me.lblC.Location = New System.Drawing.Point(8, 32)
        Me.lblC.Size = New System.Drawing.Size(48, 16)
        Me.lblC.Text = "C No:"
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(56, 32)
        Me.txtC.Size = New System.Drawing.Size(32, 20)
        Me.txtC.Text = ""
        '
        'cmdPlot
        '
        Me.cmdPlot.Location = New System.Drawing.Point(104, 32)
        Me.cmdPlot.Size = New System.Drawing.Size(120, 24)
        Me.cmdPlot.Text = "Plot"
        '
        'pbGraph
        '
        Me.pbGraph.BackColor = System.Drawing.Color.White
        Me.pbGraph.Location = New System.Drawing.Point(8, 64)
        Me.pbGraph.Size = New System.Drawing.Size(224, 224)
        '
        'frmGraph
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.pbGraph)
        Me.Controls.Add(Me.cmdPlot)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.lblA)
        Me.MaximizeBox = False
        Me.Text = "Plot Graph"

    End Sub

    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents cmdPlot As System.Windows.Forms.Button
    Friend WithEvents pbGraph As System.Windows.Forms.PictureBox
End Class
