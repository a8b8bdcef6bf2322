Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' Period reports (J108-J116): each report screen, opened as Startup opens it, shows the period's saved
' documents in its grid; its Reporting builds the period report (XtraReport2 ... Rpt_*) with the same figures.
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

    ' Adds a row through the table's adapter, as the program's editors save; returns its id.
    Private Function Save(sqlTable As String, table As DataTable, adapter As Object, ParamArray values As Object()) As Integer
        Dim row = table.NewRow()
        For n = 0 To values.Length - 1 Step 2
            row(CStr(values(n))) = values(n + 1)
        Next
        table.Rows.Add(row)
        adapter.Update(table)
        Return CInt(Db.Scalar("SELECT MAX(id) FROM [" & sqlTable & "]"))
    End Function

    Private Sub Seed()
        If Seeded Then Return
        Dim ds As New DrateNex_OfficeDataSet
        Dim c = _CompanyCode
        Dim group = Save("Item Group", ds.Item_Group, New Item_GroupTableAdapter, "Group Name", "Drinks", "Company Code", c)
        Dim tea = Save("Item", ds.Item, New ItemTableAdapter, "Item Name", "Tea", "SKU/Barcode", "T01", "Measure", "Cup", "Cost", 5.0, "Selling Price", 12.0, "Group", CStr(group), "Company Code", c, "Status", True)
        Dim sale = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "S1", "Invoice Date", New Date(2026, 3, 10), "Company Code", c, "Business Name", "Cash", "Total Taxable", 30.0, "Grand Total", 31.5, "Month", "March", "Year", 2026, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 3.0, "1/Rate", 10.0, "Taxable Values", 30.0, "CGST", 2.5, "CGST Amt_", 0.75, "SGST", 2.5, "SGST Amt_", 0.75, "IGST", 0.0, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 31.5, "Invoice Code", sale, "Company Code", c)
        Dim later = Save("Sale Invoice", ds.Sale_Invoice, New Sale_InvoiceTableAdapter, "Invoice ID", "S2", "Invoice Date", New Date(2026, 4, 2), "Company Code", c, "Business Name", "Cash", "Total Taxable", 70.0, "Grand Total", 73.5, "Month", "April", "Year", 2026, "Is_Deleted", False)
        Save("Sale Invoice Item List", ds.Sale_Invoice_Item_List, New Sale_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 7.0, "1/Rate", 10.0, "Taxable Values", 70.0, "Total Amt_", 73.5, "Invoice Code", later, "Company Code", c)
        Dim bought = Save("Purchase Invoice", ds.Purchase_Invoice, New Purchase_InvoiceTableAdapter, "Invoice ID", "P1", "Invoice Date", New Date(2026, 3, 12), "Company Code", c, "Vendor Name", "Tea Estate", "Total Taxable", 40.0, "Grand Total", 42.0)
        Save("Purchase Invoice Item List", ds.Purchase_Invoice_Item_List, New Purchase_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 10, "1/Rate", 4.0, "Taxable Values", 40.0, "CGST Amt_", 1.0, "SGST Amt_", 1.0, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 42.0, "Invoice Code", CStr(bought), "Company Code", c)
        Dim back = Save("Sale_Invoice_Return", ds.Sale_Invoice_Return, New Sale_Invoice_ReturnTableAdapter, "Invoice ID", "R1", "Invoice Date", New Date(2026, 3, 15), "Company Code", c, "Business Name", "Cash", "Total Taxable", 10.0, "Grand Total", 10.5)
        Save("Sale_Invoice_ReturnList", ds.Sale_Invoice_ReturnList, New Sale_Invoice_ReturnListTableAdapter, "Item", CStr(tea), "Quantity", 1.0, "1/Rate", 10.0, "Taxable Values", 10.0, "CGST Amt_", 0.25, "SGST Amt_", 0.25, "IGST Amt_", 0.0, "CESS Amt_", 0.0, "Total Discount", 0.0, "Total Amt_", 10.5, "Invoice Code", back, "Company Code", c)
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
    Private Function OpenScreen(make As Func(Of UserControl), category As String) As Object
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
    Private Function GridRows(screen As Object) As List(Of Dictionary(Of String, Object))
        Return Ui.Get(Function()
                          Dim view As DevExpress.XtraGrid.Views.Grid.GridView = Ctl(screen, "GridView1")
                          Return Enumerable.Range(0, view.RowCount).Select(Function(h) view.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn)().ToDictionary(Function(col) col.FieldName, Function(col) view.GetRowCellValue(h, col.FieldName))).ToList()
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

    <Fact>
    Public Sub SalesItemWiseReport() ' J108
        Dim screen = OpenScreen(Function() New Sales_ItemWise_Report, "ctrSalesItemReport")
        Dim rows = GridRows(screen)
        Dim tea = Assert.Single(rows)
        Assert.Equal("Tea", tea("Item Name"))
        Assert.Equal(3.0, CDbl(tea("Qty")))
        Assert.Equal(30.0, CDbl(tea("Sales")))
        Assert.Equal(15.0, CDbl(tea("Profit")))
        Dim csv = ReportCsv(screen)
        Assert.Contains("Sales Item Wise Report", csv)
        Assert.Equal("T01,Tea,Drinks,Cup,3.00,₹ 5.00,₹ 15.00,₹ 10.00,₹ 30.00,₹ 15.00", Line(csv, "T01"))
        Assert.StartsWith("Total,,,,3.00", Line(csv, "Total"))
    End Sub
End Class
