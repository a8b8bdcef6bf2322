''' <summary>
''' The expense category groups are the Master Category rows, which FrmADD_Category already edits.
''' </summary>
Public Class frmGroup_Category
    Inherits FrmADD_Category
End Class
