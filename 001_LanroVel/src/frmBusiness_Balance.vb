''' <summary>
''' Shows business balances for the current company. refresh sets SqlDataSource1's connection string
''' and company parameter on every call, then refills it. Both buttons open New_Ledger through Child
''' and then call refresh: one passes an empty mode and 0, the other "adjust" and the focused row's
''' id.
''' </summary>
Public Class frmBusiness_Balance

    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub

    Private Sub frmBusiness_Balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        refresh()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Opening balance of a business ledger.
        Child(New New_Ledger("", 0), False)
        refresh()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Adjusts the focused business's running balance.
        If CheckRow(GridView1) Then
            Child(New New_Ledger("adjust", GetRowValue(GridView1, colid)), False)
            refresh()
        End If
    End Sub
End Class
