''' <summary>
''' Declares the form class and adds no members or handlers to it.
''' </summary>
Public Class frmExplain

End Class
