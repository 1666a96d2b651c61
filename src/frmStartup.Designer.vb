<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pbMyCafLogo As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmStartup))
        Me.cmdSolve = New OpenNETCF.Windows.Forms.ButtonEx
        Me.cmdAbout = New OpenNETCF.Windows.Forms.ButtonEx
        Me.cmdQuit = New OpenNETCF.Windows.Forms.ButtonEx
        Me.pbMyCafLogo = New System.Windows.Forms.PictureBox
        Me.core = New System.Windows.Forms.ContextMenu
        Me.mnuCorePrompt = New System.Windows.Forms.MenuItem
        Me.mnuTerminate = New System.Windows.Forms.MenuItem
        Me.cmdUpdate = New OpenNETCF.Windows.Forms.ButtonEx
        Me.cmdCheckDiscriminant = New OpenNETCF.Windows.Forms.ButtonEx
        Me.cmdPlotGraph = New OpenNETCF.Windows.Forms.ButtonEx
        '
        'cmdSolve
        '
        Me.cmdSolve.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdSolve.Location = New System.Drawing.Point(8, 176)
        Me.cmdSolve.Size = New System.Drawing.Size(120, 32)
        Me.cmdSolve.Text = "Solve a Quadratic"
        Me.cmdSolve.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdAbout
        '
        Me.cmdAbout.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdAbout.Location = New System.Drawing.Point(144, 216)
        Me.cmdAbout.Size = New System.Drawing.Size(88, 32)
        Me.cmdAbout.Text = "About"
        Me.cmdAbout.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdQuit
        '
        Me.cmdQuit.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdQuit.Location = New System.Drawing.Point(144, 256)
        Me.cmdQuit.Size = New System.Drawing.Size(88, 32)
        Me.cmdQuit.Text = "Quit"
        Me.cmdQuit.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'pbMyCafLogo
        '
        Me.pbMyCafLogo.ContextMenu = Me.core
        Me.pbMyCafLogo.Image = CType(resources.GetObject("pbMyCafLogo.Image"), System.Drawing.Image)
        Me.pbMyCafLogo.Size = New System.Drawing.Size(256, 320)
        '
        'core
        '
        Me.core.MenuItems.Add(Me.mnuCorePrompt)
        Me.core.MenuItems.Add(Me.mnuTerminate)
        '
        'mnuCorePrompt
        '
        Me.mnuCorePrompt.Text = "Core Prompt"
        '
        'mnuTerminate
        '
        Me.mnuTerminate.Text = "Terminate Application"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdUpdate.Location = New System.Drawing.Point(144, 176)
        Me.cmdUpdate.Size = New System.Drawing.Size(88, 32)
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCheckDiscriminant
        '
        Me.cmdCheckDiscriminant.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdCheckDiscriminant.Location = New System.Drawing.Point(8, 216)
        Me.cmdCheckDiscriminant.Size = New System.Drawing.Size(120, 32)
        Me.cmdCheckDiscriminant.Text = "Check Discriminant"
        Me.cmdCheckDiscriminant.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPlotGraph
        '
        Me.cmdPlotGraph.BackColor = System.Drawing.Color.PeachPuff
        Me.cmdPlotGraph.Location = New System.Drawing.Point(8, 256)
        Me.cmdPlotGraph.Size = New System.Drawing.Size(120, 32)
        Me.cmdPlotGraph.Text = "Plot Graph"
        Me.cmdPlotGraph.TextAlign = OpenNETCF.Drawing.ContentAlignment.MiddleCenter
        '
        'frmStartup
        '
        Me.ClientSize = New System.Drawing.Size(240, 296)
        Me.Controls.Add(Me.cmdPlotGraph)
        Me.Controls.Add(Me.cmdCheckDiscriminant)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdSolve)
        Me.Controls.Add(Me.pbMyCafLogo)
        Me.Text = "Welcome"

    End Sub

    Friend WithEvents cmdSolve As OpenNETCF.Windows.Forms.ButtonEx
    Friend WithEvents cmdAbout As OpenNETCF.Windows.Forms.ButtonEx
    Friend WithEvents cmdQuit As OpenNETCF.Windows.Forms.ButtonEx
    Friend WithEvents core As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuCorePrompt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTerminate As System.Windows.Forms.MenuItem
    Friend WithEvents cmdUpdate As OpenNETCF.Windows.Forms.ButtonEx
    Friend WithEvents cmdCheckDiscriminant As OpenNETCF.Windows.Forms.ButtonEx
    Friend WithEvents cmdPlotGraph As OpenNETCF.Windows.Forms.ButtonEx
End Class
