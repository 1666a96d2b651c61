Partial Public Class frmUpdate
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents wbUpdate As OpenNETCF.Windows.Forms.WebBrowser
    Friend WithEvents timUpdate As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.lblStatus = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.wbUpdate = New OpenNETCF.Windows.Forms.WebBrowser
        Me.timUpdate = New System.Windows.Forms.Timer
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.Text = "Welcome To ZincUpdate 2.2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Size = New System.Drawing.Size(216, 32)
        Me.Label2.Text = "The following files can be checked for updates:"
        '
        'ListBox1
        '
        Me.ListBox1.Enabled = False
        Me.ListBox1.Items.Add("Program:")
        Me.ListBox1.Items.Add(vbTab & "EasyQuadratic 1.0 Alpha")
        Me.ListBox1.Items.Add(vbTab & "BrideTix Core 1.3")
        Me.ListBox1.Items.Add("Core Plugins:")
        Me.ListBox1.Items.Add(vbTab & "ZincUpdate 2.2")
        Me.ListBox1.Items.Add(vbTab & "Quadratic Formula Plugin")
        Me.ListBox1.Items.Add(vbTab)
        Me.ListBox1.Location = New System.Drawing.Point(8, 72)
        Me.ListBox1.Size = New System.Drawing.Size(216, 114)
        '
        'cmdCheck
        '
        Me.cmdCheck.Location = New System.Drawing.Point(24, 192)
        Me.cmdCheck.Size = New System.Drawing.Size(176, 24)
        Me.cmdCheck.Text = "Check For Updates"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(8, 224)
        Me.lblStatus.Size = New System.Drawing.Size(224, 24)
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(48, 256)
        Me.cmdClose.Size = New System.Drawing.Size(128, 24)
        Me.cmdClose.Text = "Close"
        '
        'wbUpdate
        '
        Me.wbUpdate.Location = New System.Drawing.Point(16, 192)
        Me.wbUpdate.Size = New System.Drawing.Size(224, 23)
        Me.wbUpdate.Text = "wbUpdate"
        Me.wbUpdate.Url = Nothing
        Me.wbUpdate.Visible = False
        '
        'timUpdate
        '
        Me.timUpdate.Enabled = True
        Me.timUpdate.Interval = 1000
        '
        'frmUpdate
        '
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(240, 288)
        Me.Controls.Add(Me.wbUpdate)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cmdCheck)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Text = "ZincUpdate"

    End Sub

#End Region

End Class
