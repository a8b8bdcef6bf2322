''' <summary>
''' Declares WaitForm1 with an empty body, adding no fields, methods or handlers.
''' </summary>
Public Class WaitForm1
End Class
