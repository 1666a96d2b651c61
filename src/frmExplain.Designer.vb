<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExplain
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
        Me.lblExplain = New System.Windows.Forms.Label
        '
        'lblExplain
        '
        Me.lblExplain.Location = New System.Drawing.Point(8, 8)
        Me.lblExplain.Size = New System.Drawing.Size(224, 280)
        Me.lblExplain.Text = "Enter A, B and C of the equation Ax²+Bx+C=0 in the A No, B No and C No boxes." & vbCrLf & vbCrLf & _
            "No. Significant Figures sets how many decimal places the roots are rounded to; -1 leaves them unrounded." & vbCrLf & vbCrLf & _
            "Calculate works out both roots, X1 and X2." & vbCrLf & vbCrLf & _
            "Show Detailed Working opens each step of the working, which Tools can export." & vbCrLf & vbCrLf & _
            "Extend shows each root on its own in full."
        '
        'frmExplain
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.lblExplain)
        Me.MaximizeBox = False
        Me.Text = "Solve a Quadratic - Help"

    End Sub

    Friend WithEvents lblExplain As System.Windows.Forms.Label
End Class
