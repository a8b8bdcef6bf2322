' The receipt's report: its layout is Report\Receipt_Report.repx, which the receipt list loads with FromFile.
Public Class Receipt_Report
    Inherits DevExpress.XtraReports.UI.XtraReport
End Class
