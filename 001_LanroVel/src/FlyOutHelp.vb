''' <summary>
''' Declares the class with an empty body: no fields, methods, properties or events.
''' </summary>
Public Class FlyOutHelp

End Class
