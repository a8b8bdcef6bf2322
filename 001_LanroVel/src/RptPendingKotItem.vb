Public Class RptPendingKotItem
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' XpoProvider prefix selects SQL Server; set before Fill.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Add any initialization after the InitializeComponent() call.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' Loads once, after the company code is set.
        SqlDataSource1.Fill()
    End Sub
End Class
