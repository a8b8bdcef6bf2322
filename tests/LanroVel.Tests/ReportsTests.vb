Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' GST returns: the GSTR-1 summary (J131) of a month with sales, by section, with the invoices' figures.
Public Class ReportsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
        Seed()
    End Sub

    Private Shared Seeded As Boolean

    ' Adds a row through the table's adapter, as the program's editors save; returns its id.
    Private Function Save(sqlTable As String, table As DataTable, adapter As Object, ParamArray values As Object()) As Integer
        Dim row = table.NewRow()
        For n = 0 To values.Length - 1 Step 2
            row(CStr(values(n))) = values(n + 1)
        Next
        table.Rows.Add(row)
        adapter.Update(table)
        Return CInt(Db.Scalar("SELECT MAX(" & If(sqlTable = "SalesMan_Master", "Salesman_ID", "id") & ") FROM [" & sqlTable & "]"))
    End Function

    Private Sub Seed()
        If Seeded Then Return
        Dim ds As New DrateNex_OfficeDataSet
        Dim c = _CompanyCode
        Dim group = Save("Item Group", ds.Item_Group, New Item_GroupTableAdapter, "Group Name", "Drinks", "Company Code", c)
        Dim tea = Save("Item", ds.Item, New ItemTableAdapter, "Item Name", "Tea", "SKU/Barcode", "T01", "Measure", "Cup", "Cost", 5.0, "Selling Price", 12.0, "Group", CStr(group), "Company Code", c, "Status", True)
        Dim acme = Save("Business", ds.Business, New BusinessTableAdapter, "Business Name", "Acme Traders", "User Name", "Acme Traders", "Role", "Customer", "State", _CompanyState, "Company Code", c)
        ' A month of the returns' years (2017-2021): a B2B invoice to a registered buyer and a B2C one.
        Dim b2b = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "G1", "Invoice Date", New Date(2021, 3, 5), "Company Code", c, "Business Name", CStr(acme), "GST Tin", "27AAAAA0000A1Z5", "Total Taxable", 1000.0, "Total Tax", 180.0, "Total IGST", 0.0, "Total CGST", 90.0, "Total SGST", 90.0, "Total CESS", 0.0, "Grand Total", 1180.0, "Month", "March", "Year", 2021, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 100.0, "1/Rate", 10.0, "Taxable Values", 1000.0, "CGST", 9.0, "CGST Amt_", 90.0, "SGST", 9.0, "SGST Amt_", 90.0, "IGST", 0.0, "IGST Amt_", 0.0, "CESS", 0.0, "CESS Amt_", 0.0, "Total Amt_", 1180.0, "Invoice Code", b2b, "Company Code", c)
        Dim b2c = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "G2", "Invoice Date", New Date(2021, 3, 6), "Company Code", c, "Business Name", CStr(acme), "Total Taxable", 200.0, "Total Tax", 36.0, "Total IGST", 0.0, "Total CGST", 18.0, "Total SGST", 18.0, "Total CESS", 0.0, "Grand Total", 236.0, "Month", "March", "Year", 2021, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 20.0, "1/Rate", 10.0, "Taxable Values", 200.0, "CGST", 9.0, "CGST Amt_", 18.0, "SGST", 9.0, "SGST Amt_", 18.0, "IGST", 0.0, "IGST Amt_", 0.0, "CESS", 0.0, "CESS Amt_", 0.0, "Total Amt_", 236.0, "Invoice Code", b2c, "Company Code", c)
        Seeded = True
    End Sub

    <Fact>
    Public Sub Gstr1Summary() ' J131
        Dim rows = Ui.Get(Function()
                              Using f As New frmGSTR_1_Summary("March", 2021)
                                  f.Show()
                                  Return CType(f.GridControl1.DataSource, DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("Section")), Function(r) r)
                              End Using
                          End Function)
        Assert.Equal({"B2B", "B2CS"}, rows.Keys.ToArray())
        Assert.Equal(1, CInt(rows("B2B")("No. of Invoices")))
        Assert.Equal(1000.0, CDbl(rows("B2B")("Taxable Value")))
        Assert.Equal(236.0, CDbl(rows("B2CS")("Invoice Value")))
    End Sub

End Class
