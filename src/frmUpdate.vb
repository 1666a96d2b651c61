''' <summary>
''' Lets the user check for updates: the check button loads a fixed page into the embedded browser,
''' the timer copies that page's title into the status label, and close only hides the form.
''' </summary>
Public Class frmUpdate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        wbUpdate.Navigate("http://www.bridetix.example/equ.htm")

    End Sub

    Private Sub timUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timUpdate.Tick
        lblStatus.Text = wbUpdate.DocumentTitle
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Hide()
    End Sub
End Class
