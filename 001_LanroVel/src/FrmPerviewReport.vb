Public Class FrmPerviewReport

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' Indexes follow the designer filter's Parameter1-3 order: company, table, order type.
        SqlDataSource3.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource3.Queries(0).Parameters(1).Value = GlobalModule.GblTableId
        SqlDataSource3.Queries(0).Parameters(2).Value = GlobalModule.GblType
        ' Fill only after all three parameters are set.
        SqlDataSource3.Fill()
    End Sub
End Class
