Public Class XtraReport2
    ''' <summary>
    ''' The sales item wise report of the company for the period, with the rows and totals the report screen's grid shows.
    ''' </summary>
    Public Sub New(ByVal CompanyCode As Integer, ByVal FromDate As Date, ByVal ToDate As Date)
        InitializeComponent()
        XrLabel1.Text = _CompayName
        XrLabel3.Text = "From " & FromDate.ToString("dd MMM yyyy") & " To " & ToDate.ToString("dd MMM yyyy")
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = FromDate
        SqlDataSource1.Queries(0).Parameters(2).Value = ToDate
    End Sub
End Class
