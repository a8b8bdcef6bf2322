' On load, fills the inventory form's two data sources from the configured SQL Server connection,
' each filtered by the current company code.
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Partial Public Class frminventory

    Private Async Function LoadInventoryAsync() As Task
        ' The XpoProvider prefix names the provider, and the rest of the string comes from
        ' application settings.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set before either Fill, so both queries run for the current company.
        SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource2.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource1.Fill()
        SqlDataSource2.Fill()
    End Function

    Private Async Sub frminventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await LoadInventoryAsync()
    End Sub

End Class
