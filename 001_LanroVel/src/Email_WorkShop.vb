''' <summary>
''' The e-mail templates' editor: SMS_WorkShop with an "Email ..." title, which keeps the
''' template under EMAIL\.
''' </summary>
Public Class Email_WorkShop

    Public Sub New(ByVal list As List(Of String), ByVal title As String)
        MyBase.New(list, title)
        InitializeComponent()
    End Sub
End Class
