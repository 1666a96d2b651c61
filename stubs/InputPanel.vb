' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the device's on-screen keyboard: there is no
' such keyboard here, so it only keeps the Enabled setting that the forms give it.
Namespace Microsoft.WindowsCE.Forms
    Public Class InputPanel
        Public Property Enabled() As Boolean
    End Class
End Namespace
