''' <summary>
''' A user's permissions, kept as JSON in the Login table's Json column. Each value is a
''' CheckState number: 0 denies the screen, anything else allows it.
''' </summary>
Public Class Login_Json
    Public Property Expenses As Integer = 1
    Public Property Receipt As Integer = 1
End Class
