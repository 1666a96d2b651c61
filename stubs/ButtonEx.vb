' Stand-in for OpenNETCF's ButtonEx and its ContentAlignment (device framework, served by no
' registry): a button whose TextAlign takes that enum, as the Welcome menu's buttons set it.
Namespace OpenNETCF.Drawing
    Public Enum ContentAlignment
        MiddleCenter = System.Drawing.ContentAlignment.MiddleCenter
    End Enum
End Namespace

Namespace OpenNETCF.Windows.Forms
    Public Class ButtonEx
        Inherits System.Windows.Forms.Button

        Public Shadows Property TextAlign() As OpenNETCF.Drawing.ContentAlignment
            Get
                Return CType(MyBase.TextAlign, OpenNETCF.Drawing.ContentAlignment)
            End Get
            Set(ByVal value As OpenNETCF.Drawing.ContentAlignment)
                MyBase.TextAlign = CType(value, System.Drawing.ContentAlignment)
            End Set
        End Property
    End Class
End Namespace
