<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inventoryDetail_Report
    Inherits DevExpress.XtraEditors.XtraForm

End Class
