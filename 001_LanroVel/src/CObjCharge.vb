''' <summary>
''' Plain record of six public String fields, amount included, with no methods or checks.
''' </summary>
Public Class CObjCharge

    Public invoiceId As String
    Public detail As String
    Public T_ID As String
    Public Amount As String
    Public staffId As String
    Public factoryId As String

End Class
