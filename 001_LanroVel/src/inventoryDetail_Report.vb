' Shows detail for one inventory item. The constructor stores the item in Gbl_ItemID, and on load
' the query is filled with that item and the current company code.
Imports LanroVel.BrasatixPOSDataSetTableAdapters
Partial Public Class inventoryDetail_Report

    Public Sub New(ByVal itemRowHandle As Integer)
        InitializeComponent()
        ' The detail query reads the item from Gbl_ItemID.
        Gbl_ItemID = itemRowHandle
    End Sub

    Private Async Sub inventoryDetail_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Await LoadDetailAsync()
    End Sub

    Private Async Function LoadDetailAsync() As Task
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameter order matters here: index 0 takes the item and index 1 the company.
        SqlDataSource1.Queries(0).Parameters(0).Value = Gbl_ItemID
        SqlDataSource1.Queries(0).Parameters(1).Value = GlobalModule._CompanyCode
        SqlDataSource1.Fill()
    End Function

End Class
