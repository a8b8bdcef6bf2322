Imports LanroVel.BrasatixPOSDataSetTableAdapters
Partial Public Class inventoryDetail_Report

    Private Async Function LoadDetailAsync() As Task
        ' The XpoProvider prefix selects the SQL Server provider; both parameters must be set
        ' before Fill runs the query.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameter index 0 takes the item ID and index 1 takes the company code.
        SqlDataSource1.Queries(0).Parameters(0).Value = Gbl_ItemID
        SqlDataSource1.Queries(0).Parameters(1).Value = GlobalModule._CompanyCode
        SqlDataSource1.Fill()
    End Function

End Class
