Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' GST returns: the GSTR-1 summary (J131) of a month with sales, by section, with the invoices' figures.
Public Class ReportsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database
    Private Shared ReadOnly PeriodFrom As New Date(2026, 3, 1)
    Private Shared ReadOnly PeriodTo As New Date(2026, 3, 31)

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ImagesUnderBackslashNames()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
        Seed()
    End Sub

    ' The program loads its images through GDI+ by paths such as "Images\G.png", which Mono's GDI+ takes
    ' literally; the program's build copies each image under that name (names with spaces too) beside it.
    Private Shared Sub ImagesUnderBackslashNames()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        For Each folder In {"Images", "images"}
            If Not Directory.Exists(Path.Combine(root, folder)) Then Continue For
            For Each f In Directory.GetFiles(Path.Combine(root, folder), "*", SearchOption.AllDirectories)
                Dim literal = Path.Combine(root, f.Substring(root.Length).TrimStart("/"c).Replace("/", "\"))
                If Not File.Exists(literal) Then File.Copy(f, literal)
            Next
        Next
    End Sub

    ' ---- the documents: an item of a group, sold, bought and returned in March, and sold again in April ----

    Private Shared Seeded As Boolean
    Private Shared Tea, Acme, SaleS1 As Integer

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
        Dim ravi = Save("SalesMan_Master", ds.SalesMan_Master, New SalesMan_MasterTableAdapter, "Saleman_Code", "SM1", "Saleman_Name", "Ravi", "Company_ID", c)
        Save("tblInventory", ds.tblInventory, New tblInventoryTableAdapter, "Item", tea, "CreditDebit", 7, "Company Code", c)
        Save("tblinventoryledger", ds.tblinventoryledger, New tblinventoryledgerTableAdapter, "Item", tea, "Purchased", 10, "Sold", 0, "Date", New Date(2026, 2, 20), "Type", "Purchase")
        Save("tblinventoryledger", ds.tblinventoryledger, New tblinventoryledgerTableAdapter, "Item", tea, "Purchased", 0, "Sold", 3, "Date", New Date(2026, 3, 10), "Type", "Sale")
        Save("DayEndProcess", ds.DayEndProcess, New DayEndProcessTableAdapter, "Date", New Date(2026, 3, 10), "Amount", 500D, "Close_Amount", 480D, "Diff_Amount", 20D, "Counter_Name", "Counter 1", "User_ID", 1, "Company_ID", c)
        Dim sale = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "S1", "Invoice Date", New Date(2026, 3, 10), "Company Code", c, "Business Name", CStr(acme), "Salesman_ID", ravi, "Total Tax", 1.5, "Total CGST", 0.75, "Total SGST", 0.75, "Total Taxable", 30.0, "Grand Total", 31.5, "Month", "March", "Year", 2026, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 3.0, "1/Rate", 10.0, "Taxable Values", 30.0, "CGST", 2.5, "CGST Amt_", 0.75, "SGST", 2.5, "SGST Amt_", 0.75, "IGST", 0.0, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 31.5, "Invoice Code", sale, "Company Code", c)
        Dim later = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "S2", "Invoice Date", New Date(2026, 4, 2), "Company Code", c, "Business Name", "Cash", "Total Taxable", 70.0, "Grand Total", 73.5, "Month", "April", "Year", 2026, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 7.0, "1/Rate", 10.0, "Taxable Values", 70.0, "Total Amt_", 73.5, "Invoice Code", later, "Company Code", c)
        Dim bought = Save("Purchase Invoice", ds.Purchase_Invoice, New Purchase_InvoiceTableAdapter, "Invoice ID", "P1", "Invoice Date", New Date(2026, 3, 12), "Company Code", c, "Vendor Name", "Tea Estate", "Total Taxable", 40.0, "Grand Total", 42.0)
        Save("Purchase Invoice Item List", ds.Purchase_Invoice_Item_List, New Purchase_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 10, "1/Rate", 4.0, "Taxable Values", 40.0, "CGST Amt_", 1.0, "SGST Amt_", 1.0, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 42.0, "Invoice Code", CStr(bought), "Company Code", c)
        Dim back = Save("Sale_Invoice_Return", ds.Sale_Invoice_Return, New Sale_Invoice_ReturnTableAdapter, "Invoice ID", "R1", "Invoice Date", New Date(2026, 3, 15), "Company Code", c, "Business Name", "Cash", "Total Taxable", 10.0, "Grand Total", 10.5)
        Save("Sale_Invoice_ReturnList", ds.Sale_Invoice_ReturnList, New Sale_Invoice_ReturnListTableAdapter, "Item", CStr(tea), "Quantity", 1.0, "1/Rate", 10.0, "Taxable Values", 10.0, "CGST Amt_", 0.25, "SGST Amt_", 0.25, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 10.5, "Invoice Code", back, "Company Code", c)
        ' A month of the returns' years (2017-2021): a B2B invoice to a registered buyer and a B2C one.
        Dim b2b = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "G1", "Invoice Date", New Date(2021, 3, 5), "Company Code", c, "Business Name", CStr(acme), "GST Tin", "27AAAAA0000A1Z5", "Total Taxable", 1000.0, "Total Tax", 180.0, "Total IGST", 0.0, "Total CGST", 90.0, "Total SGST", 90.0, "Total CESS", 0.0, "Grand Total", 1180.0, "Month", "March", "Year", 2021, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 100.0, "1/Rate", 10.0, "Taxable Values", 1000.0, "CGST", 9.0, "CGST Amt_", 90.0, "SGST", 9.0, "SGST Amt_", 90.0, "IGST", 0.0, "IGST Amt_", 0.0, "CESS", 0.0, "CESS Amt_", 0.0, "Total Amt_", 1180.0, "Invoice Code", b2b, "Company Code", c)
        Dim b2c = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "G2", "Invoice Date", New Date(2021, 3, 6), "Company Code", c, "Business Name", CStr(acme), "Total Taxable", 200.0, "Total Tax", 36.0, "Total IGST", 0.0, "Total CGST", 18.0, "Total SGST", 18.0, "Total CESS", 0.0, "Grand Total", 236.0, "Month", "March", "Year", 2021, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 20.0, "1/Rate", 10.0, "Taxable Values", 200.0, "CGST", 9.0, "CGST Amt_", 18.0, "SGST", 9.0, "SGST Amt_", 18.0, "IGST", 0.0, "IGST Amt_", 0.0, "CESS", 0.0, "CESS Amt_", 0.0, "Total Amt_", 236.0, "Invoice Code", b2c, "Company Code", c)
        ' The cash counter's movements of a day, as the POS receipt keeps them.
        Dim dc As New DataClasses1DataContext
        dc.Tbl_StaffMasters.InsertOnSubmit(New Tbl_StaffMaster With {.Sr_No = 1, .P_Date = New Date(2026, 3, 10, 9, 0, 0), .Billing_Counter = "Counter 1", .UserName = 1, .Type = "Opening", .Amount = 100, .Cr_Dr = "CR", .Opening_Amount = 100, .Closing_Amount = 100, .Doc_No = "-", .Sift_No = 1, .Company_Code = c})
        dc.Tbl_StaffMasters.InsertOnSubmit(New Tbl_StaffMaster With {.Sr_No = 2, .P_Date = New Date(2026, 3, 10, 11, 0, 0), .Billing_Counter = "Counter 1", .UserName = 1, .Type = "BUY", .Amount = 31.5, .Cr_Dr = "CR", .Opening_Amount = 100, .Closing_Amount = 131.5, .Doc_No = "S1", .Sift_No = 1, .Company_Code = c})
        dc.SubmitChanges()
        Me.Tea = tea : Me.Acme = acme : SaleS1 = sale
        Seeded = True
    End Sub

    ' ---- helpers ----

    Private Shared ReadOnly Property MainForm As Startup
        Get
            Return LanroVel.My.MyProject.Forms.Startup
        End Get
    End Property

    ' The screen in a window of its own (Startup puts it in its panel); its Load builds the ribbon page
    ' and searches today; then the period is searched as the user does with the dates and Search.
    Private Function OpenScreen(make As Func(Of Control), category As String) As Object
        Dim screen As Object = Nothing
        Ui.Do(Sub()
                  For Each old In MainForm.RibbonControl1.PageCategories.Where(Function(p) p.Name = category).ToList()
                      MainForm.RibbonControl1.PageCategories.Remove(old)
                  Next
                  Dim host As New Form With {.Width = 1000, .Height = 700}
                  Dim c = make()
                  c.Dock = DockStyle.Fill
                  host.Controls.Add(c)
                  host.Show()
                  screen = c
              End Sub)
        Dim until = Now.AddSeconds(30)
        Do Until Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category)) OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return screen
    End Function

    ' A period screen searched for March.
    Private Function PeriodScreen(make As Func(Of Control), category As String) As Object
        Dim screen = OpenScreen(make, category)
        Ui.Do(Sub()
                  Ctl(screen, "DateEdit1").DateTime = PeriodFrom
                  Ctl(screen, "DateEdit2").DateTime = PeriodTo
                  Ctl(screen, "SimpleButton1").PerformClick()
              End Sub)
        Return screen
    End Function

    ' A control of the screen (its Friend WithEvents member).
    Private Shared Function Ctl(screen As Object, name As String) As Object
        Return screen.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(screen)
    End Function

    ' The grid's rows as the user sees them: column field name -> cell value.
    Private Function GridRows(screen As Object, Optional viewName As String = "GridView1") As List(Of Dictionary(Of String, Object))
        Return Ui.Get(Function()
                          Dim grid As DevExpress.XtraGrid.GridControl = Ctl(screen, viewName.Replace("View", "Control"))
                          Dim list = CType(ListBindingHelper.GetList(grid.DataSource, grid.DataMember), IList)
                          Return list.Cast(Of DataRowView)().Select(Function(r) r.Row.Table.Columns.Cast(Of DataColumn)().ToDictionary(Function(col) col.ColumnName, Function(col) If(IsDBNull(r(col.ColumnName)), Nothing, r(col.ColumnName)))).ToList()
                      End Function)
    End Function

    ' Answers the next file dialog with the given file name, as the user typing it and pressing Save.
    Private Sub SaveDialogAnswers(file As String)
        Dim done = False
        Ui.Handlers.Add(Function(f)
                            If done Then Return False
                            Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)
                            If TypeOf owner IsNot FileDialog Then Return False
                            done = True
                            CType(owner, FileDialog).FileName = file
                            f.DialogResult = DialogResult.OK
                            Return True
                        End Function)
    End Sub

    ' The screen's period report exported as CSV through its Reporting (the first grid row focused).
    Private Function ReportCsv(screen As Object) As String
        Dim file = Path.Combine(Path.GetTempPath(), "rpt" & Guid.NewGuid().ToString("N") & ".csv")
        SaveDialogAnswers(file)
        Ui.Do(Sub()
                  Ctl(screen, "GridView1").FocusedRowHandle = 0
                  screen.Reporting(LanroVel.Reporting.CSV)
              End Sub)
        Assert.True(IO.File.Exists(file), "no report was written: " & String.Join(" | ", Ui.Messages))
        Return IO.File.ReadAllText(file)
    End Function

    Private Shared Function Line(csv As String, first As String) As String
        Return csv.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).First(Function(l) l.StartsWith(first))
    End Function

    ' ---- the jobs ----
    ' ---- matrices, turnover, stock and staff reports (J117-J128) ----

    ' The screen after its editor is set and Search clicked.
    Private Function Searched(make As Func(Of Control), category As String, setup As Action(Of Object)) As Object
        Dim screen = OpenScreen(make, category)
        Ui.Do(Sub()
                  setup(screen)
                  Ctl(screen, "SimpleButton1").PerformClick()
              End Sub)
        Return screen
    End Function
    ' ---- report layouts (J129) ----

    Private Shared Sub ClickItem(item As DevExpress.XtraBars.BarItem)
        item.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {Nothing, Nothing})
    End Sub

    ' ---- GST returns (J130-J134), for March 2021 ----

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

    ' A return form as the Tax Return page opens it: it asks where to save, gathers the month's invoices
    ' and then offers OK, which opens frmActions with the chosen path.
    Private Function RunReturn(make As Func(Of DevExpress.XtraEditors.XtraForm), file As String) As Integer
        Ui.MessageAnswer = DialogResult.Cancel
        SaveDialogAnswers(file)
        Dim rows = -1
        Dim offered As String = Nothing
        Ui.Handlers.Add(Function(f)
                            If TypeOf f Is frmActions Then
                                offered = CType(f, frmActions).LabelControl2.Text
                                CType(f, frmActions).SimpleButton3.PerformClick()
                                Return True
                            End If
                            If Not f.GetType().Name.StartsWith("frmGSTR") Then Return False
                            Dim ok = CType(Ctl(f, "SimpleButton1"), DevExpress.XtraEditors.SimpleButton)
                            If ok.Enabled Then
                                rows = CType(Ctl(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).RowCount
                                ok.PerformClick()
                                Return True
                            End If
                            Return False
                        End Function)
        Ui.Do(Sub() Child(make(), False))
        Assert.Equal(file, offered)
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("error"))
        Return rows
    End Function
End Class
