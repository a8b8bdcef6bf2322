''' <summary>
''' Declares an empty class; its body defines no fields, methods or event handlers.
''' </summary>
Public Class TileViewHelp2

End Class
