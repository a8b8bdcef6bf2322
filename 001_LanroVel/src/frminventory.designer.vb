<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frminventory
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
