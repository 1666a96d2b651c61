Partial Class frmDetail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1 As System.Windows.Forms.Label
    Friend WithEvents lblStep2 As System.Windows.Forms.Label
    Friend WithEvents lblsubstitute As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents lblinsidebelow As System.Windows.Forms.Label
    Friend WithEvents lblsolveforx1 As System.Windows.Forms.Label
    Friend WithEvents lblsolveforx2 As System.Windows.Forms.Label
    Friend WithEvents lblsolvedx1 As System.Windows.Forms.Label
    Friend WithEvents lblsolvedx2 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents savefile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents pbFormula As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDetail))
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.lblsubstitute = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblinsidebelow = New System.Windows.Forms.Label
        Me.lblsolveforx1 = New System.Windows.Forms.Label
        Me.lblsolveforx2 = New System.Windows.Forms.Label
        Me.lblsolvedx1 = New System.Windows.Forms.Label
        Me.lblsolvedx2 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.savefile = New System.Windows.Forms.SaveFileDialog
        Me.mnuTools = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuExport = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuHide = New System.Windows.Forms.MenuItem
        Me.pbFormula = New System.Windows.Forms.PictureBox
        '
        'lblStep1
        '
        Me.lblStep1.Location = New System.Drawing.Point(48, 112)
        Me.lblStep1.Size = New System.Drawing.Size(56, 24)
        Me.lblStep1.Text = "Step 1:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 104)
        Me.Label2.Size = New System.Drawing.Size(104, 24)
        '
        'lblStep2
        '
        Me.lblStep2.Location = New System.Drawing.Point(8, 72)
        Me.lblStep2.Size = New System.Drawing.Size(224, 32)
        Me.lblStep2.Text = "Step 2: Substitute each letter with input:"
        '
        'lblsubstitute
        '
        Me.lblsubstitute.Location = New System.Drawing.Point(8, 104)
        Me.lblsubstitute.Size = New System.Drawing.Size(224, 24)
        Me.lblsubstitute.Text = "x = -b+-sqroot of [(b*b)-4*ac]/2a"
        '
        'lblStep3
        '
        Me.lblStep3.Location = New System.Drawing.Point(8, 128)
        Me.lblStep3.Size = New System.Drawing.Size(224, 32)
        Me.lblStep3.Text = "Step 3: Work out inside part of square root and below part."
        '
        'lblinsidebelow
        '
        Me.lblinsidebelow.Location = New System.Drawing.Point(8, 160)
        Me.lblinsidebelow.Size = New System.Drawing.Size(224, 24)
        Me.lblinsidebelow.Text = "x = -b+-sqroot of **/**"
        '
        'lblsolveforx1
        '
        Me.lblsolveforx1.Location = New System.Drawing.Point(8, 184)
        Me.lblsolveforx1.Size = New System.Drawing.Size(224, 16)
        Me.lblsolveforx1.Text = "Solve for  X1:"
        '
        'lblsolveforx2
        '
        Me.lblsolveforx2.Location = New System.Drawing.Point(8, 216)
        Me.lblsolveforx2.Size = New System.Drawing.Size(224, 16)
        Me.lblsolveforx2.Text = "Solve for X2:"
        '
        'lblsolvedx1
        '
        Me.lblsolvedx1.Location = New System.Drawing.Point(8, 200)
        Me.lblsolvedx1.Size = New System.Drawing.Size(224, 16)
        Me.lblsolvedx1.Text = "x = -b+sqroot of **/**"
        '
        'lblsolvedx2
        '
        Me.lblsolvedx2.Location = New System.Drawing.Point(8, 232)
        Me.lblsolvedx2.Size = New System.Drawing.Size(224, 24)
        Me.lblsolvedx2.Text = "x = -b-sqroot of **/**"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(184, 240)
        Me.cmdClose.Size = New System.Drawing.Size(48, 24)
        Me.cmdClose.Text = "Close"
        '
        'savefile
        '
        Me.savefile.Filter = "Text Files|*.txt|Word Document Files|*.doc|Math Files|*.cmf"
        '
        'mnuTools
        '
        Me.mnuTools.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.mnuExport)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.MenuItems.Add(Me.mnuHide)
        Me.MenuItem1.Text = "Tools"
        '
        'mnuExport
        '
        Me.mnuExport.Text = "Export CMF"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "-"
        '
        'mnuHide
        '
        Me.mnuHide.Text = "Hide.."
        '
        'pbFormula
        '
        Me.pbFormula.Image = CType(resources.GetObject("pbFormula.Image"), System.Drawing.Image)
        Me.pbFormula.Size = New System.Drawing.Size(264, 80)
        '
        'frmDetail
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblsolvedx2)
        Me.Controls.Add(Me.lblsolvedx1)
        Me.Controls.Add(Me.lblsolveforx2)
        Me.Controls.Add(Me.lblsolveforx1)
        Me.Controls.Add(Me.lblinsidebelow)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblsubstitute)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.pbFormula)
        Me.MaximizeBox = False
        Me.Menu = Me.mnuTools
        Me.Text = "Detail"

    End Sub
    Friend WithEvents mnuHide As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.MainMenu
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem

End Class
