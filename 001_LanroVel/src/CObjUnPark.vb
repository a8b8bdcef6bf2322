''' <summary>
''' Plain record of three public String fields, amount stored as text, without behavior.
''' </summary>
Public Class CObjUnPark
    Public invoiceId As String
    Public Amount As String
    Public Company_Code As String

End Class
