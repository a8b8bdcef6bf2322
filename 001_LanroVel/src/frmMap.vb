''' <summary>
''' Declares the map form class without adding any members or event handlers.
''' </summary>
Public Class frmMap

End Class
