<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCorePrompt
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
        Me.lblCommand = New System.Windows.Forms.Label
        Me.txtCommand = New System.Windows.Forms.TextBox
        Me.cmdRun = New System.Windows.Forms.Button
        '
        'lblCommand
        '
        Me.lblCommand.Location = New System.Drawing.Point(8, 8)
        Me.lblCommand.Size = New System.Drawing.Size(224, 16)
        Me.lblCommand.Text = "> !core<command>"
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(8, 32)
        Me.txtCommand.Size = New System.Drawing.Size(224, 20)
        Me.txtCommand.Text = ""
        '
        'cmdRun
        '
        Me.cmdRun.Location = New System.Drawing.Point(152, 64)
        Me.cmdRun.Size = New System.Drawing.Size(80, 24)
        Me.cmdRun.Text = "Run"
        '
        'frmCorePrompt
        '
        Me.AcceptButton = Me.cmdRun
        Me.BackColor = System.Drawing.Color.Black
        Me.ForeColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(240, 96)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.txtCommand)
        Me.Controls.Add(Me.lblCommand)
        Me.Text = "Core Prompt"

    End Sub

    Friend WithEvents lblCommand As System.Windows.Forms.Label
    Friend WithEvents txtCommand As System.Windows.Forms.TextBox
    Friend WithEvents cmdRun As System.Windows.Forms.Button
End Class
