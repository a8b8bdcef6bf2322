''' <summary>
''' Declares the staff connection form class, which has no members here.
''' </summary>
Public Class frmConnectionStaff

End Class
