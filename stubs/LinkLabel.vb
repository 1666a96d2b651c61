' Stand-in for OpenNETCF's LinkLabel (device framework, served by no registry): the link label that
' the forms use, raising LinkClicked with the signature their handlers take when the link is clicked.
Namespace OpenNETCF.Windows.Forms
    Public Class LinkLabel
        Inherits System.Windows.Forms.LinkLabel

        Public Shadows Event LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)

        Protected Overrides Sub OnLinkClicked(ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
            RaiseEvent LinkClicked(Me, New LinkLabelLinkClickedEventArgs(e.Link))
        End Sub
    End Class

    Public Class LinkLabelLinkClickedEventArgs
        Inherits System.Windows.Forms.LinkLabelLinkClickedEventArgs

        Public Sub New(ByVal link As System.Windows.Forms.LinkLabel.Link)
            MyBase.New(link)
        End Sub
    End Class
End Namespace
