<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExplainDesc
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
        Me.lblExplain.Text = "Enter A, B and C of the equation Ax²+Bx+C=0 and tap Check Discriminant." & vbCrLf & vbCrLf & _
            "The check works out the discriminant b²-4ac and its square root." & vbCrLf & vbCrLf & _
            "It then says whether the graph crosses the X-Axis, and whether factorisation will do or the equation must be used." & vbCrLf & vbCrLf & _
            "Show Answer shows the roots."
        '
        'frmExplainDesc
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.lblExplain)
        Me.MaximizeBox = False
        Me.Text = "Check Discriminant - Help"

    End Sub

    Friend WithEvents lblExplain As System.Windows.Forms.Label
End Class
