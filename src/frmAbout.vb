' Opens a new, separate command prompt window each time its core link is clicked.
Option Explicit On
Public Class frmAbout
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub cmdCore_LinkClicked(ByVal sender As System.Object, ByVal e As OpenNETCF.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles cmdCore.LinkClicked
        Dim frmCorePrompt As New frmCorePrompt()
        frmCorePrompt.Show()
    End Sub
End Class
