Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' Reports: the period report screens with their period reports, the expense voucher,
' the GSTR-1 summary of a month with sales, by section, with the invoices' figures, the inventory
' report's item ledger, the monthly GST view, the report designer and the editors'
' hover help.
Public Class ReportsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
        ' The main window has its window, as at the program's start: the screens' tasks hand their ribbon pages to it.
        Ui.Do(Sub() Assert.NotEqual(IntPtr.Zero, MainForm.Handle))
        Seed()
    End Sub

    Private Shared Seeded As Boolean
    Private Shared TeaId, AcmeId As Integer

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
        ' A return of 5 cups of the first and a purchase of 300 cups in the same month.
        Dim ret = Save("Sale_Invoice_Return", ds.Sale_Invoice_Return, New Sale_Invoice_ReturnTableAdapter, "Invoice ID", "R1", "Invoice Date", New Date(2021, 3, 7), "Company Code", c, "Business Name", CStr(acme))
        Save("Sale_Invoice_ReturnList", ds.Sale_Invoice_ReturnList, New Sale_Invoice_ReturnListTableAdapter, "Item", CStr(tea), "Quantity", 5.0, "Taxable Values", 50.0, "CGST Amt_", 4.5, "SGST Amt_", 4.5, "Total Amt_", 59.0, "Invoice Code", ret, "Company Code", c)
        Dim buy = Save("Purchase Invoice", ds.Purchase_Invoice, New Purchase_InvoiceTableAdapter, "Invoice ID", "P1", "Invoice Date", New Date(2021, 3, 2), "Company Code", c, "Vendor Name", CStr(acme))
        Save("Purchase Invoice Item List", ds.Purchase_Invoice_Item_List, New Purchase_Invoice_Item_ListTableAdapter, "Item", CStr(tea), "Quantity", 300, "Taxable Values", 1500.0, "CGST Amt_", 135.0, "SGST Amt_", 135.0, "Total Amt_", 1770.0, "Invoice Code", CStr(buy), "Company Code", c)
        Db.Scalar($"INSERT INTO tblExpenses ([Expense ID], Date, [Business/Customer], Amount, [Payment Method], Type, [Company Code]) VALUES ('E1', '2021-03-03', {acme}, 321.5, 'Cash', 'Local', {c})")
        ' Both invoices sold by Ravi at counter C1 by the admin; that counter's cash entries and day end on the
        ' 5th; Acme's ledger (100 before March, 1180 credit and 500 debit in it); the tea's stock ledger (50
        ' before March, 300 bought and 120 sold in it, 10 sold in April), each row with the stock after it.
        Dim admin = CInt(Db.Scalar("SELECT id FROM Login WHERE UserName = 'admin'"))
        Dim ravi = Save("SalesMan_Master", ds.SalesMan_Master, New SalesMan_MasterTableAdapter, "Saleman_Name", "Ravi", "Company_ID", c)
        Db.Scalar($"UPDATE [Sale Invoice] SET Salesman_ID = {ravi}, User_ID = {admin}, Counter_Name = 'C1' WHERE id IN ({b2b}, {b2c})")
        Db.Scalar($"INSERT INTO Staff_Master (P_Date, Billing_Counter, UserName, Type, Amount, Sift_No, Company_Code) VALUES ('2021-03-05', 'C1', {admin}, 'Opening', 100, 1, {c}), ('2021-03-05', 'C1', {admin}, 'BUY', 1180, 1, {c})")
        Db.Scalar($"INSERT INTO DayEndProcess (Date, Amount, Close_Amount, Diff_Amount, Counter_Name, User_ID, Company_ID) VALUES ('2021-03-05', 1280, 1270, -10, 'C1', {admin}, {c})")
        Db.Scalar($"INSERT INTO [Business Balance Ledger] (Date, Type, Credit, Debit, [Company Code], Identy) VALUES ('2021-02-01', 'Opening', 100, 0, {c}, {acme}), ('2021-03-05', 'Sale', 1180, 0, {c}, {acme}), ('2021-03-20', 'Receipt', 0, 500, {c}, {acme})")
        Db.Scalar($"INSERT INTO tblInventory (Item, [Company Code], CreditDebit) VALUES ({tea}, {c}, 0)")
        Db.Scalar($"INSERT INTO tblinventoryledger (Item, Purchased, Sold, Available, Date, Type) VALUES ({tea}, 50, 0, 50, '2021-02-01', 'Opening'), ({tea}, 300, 0, 350, '2021-03-02', 'Purchase'), ({tea}, 0, 100, 250, '2021-03-05', 'Sale'), ({tea}, 0, 20, 230, '2021-03-06', 'Sale'), ({tea}, 0, 10, 220, '2021-04-02', 'Sale')")
        TeaId = tea : AcmeId = acme
        ' The matrix reports load their glyphs from StartupPath & "\Images\X.png" (the test host's folder), read
        ' by GDI+ under the literal name.
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images"), "*.png")
            MastersTests.Copy(f, Application.StartupPath & "\Images\" & Path.GetFileName(f))
        Next
        Seeded = True
    End Sub

    <Fact>
    Public Sub Gstr1Summary()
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

    ' The program's main window (its default instance), whose ribbon the screens build their pages in.
    Private Shared ReadOnly Property MainForm As Startup
        Get
            Return LanroVel.My.MyProject.Forms.Startup
        End Get
    End Property

    ' The screen in a window of its own, as Startup docks it in its panel; its Load builds its ribbon page.
    Private Function Open(name As String) As Object
        Dim screen As Control = Nothing
        Dim before = Ui.Get(Function() MainForm.RibbonControl1.PageCategories.LastOrDefault())
        Ui.Do(Sub()
                  Dim host As New Form With {.Width = 1000, .Height = 700}
                  screen = CType(Activator.CreateInstance(GetType(Startup).Assembly.GetType("LanroVel." & name)), Control)
                  screen.Dock = DockStyle.Fill
                  host.Controls.Add(screen)
                  host.Show()
              End Sub)
        Dim until = Now.AddSeconds(30)
        Do Until Ui.Get(Function() MainForm.RibbonControl1.PageCategories.LastOrDefault()) IsNot before OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return screen
    End Function

    ' A control of the screen, by its designer name.
    Private Shared Function Part(screen As Object, name As String) As Object
        Return screen.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(screen)
    End Function

    ' The text of a PDF file (poppler's pdftotext).
    Friend Shared Function PdfText(file As String) As String
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ' Opens the screen, searches March 2021 and checks the grid's rows and column total.
    Private Function Search(name As String, rows As Integer, column As String, total As Double) As Object
        Dim screen = Open(name)
        Ui.Do(Sub()
                  Part(screen, "DateEdit1").DateTime = New Date(2021, 3, 1)
                  Part(screen, "DateEdit2").DateTime = New Date(2021, 3, 31)
                  Part(screen, "SimpleButton1").PerformClick()
                  Dim grid = Part(screen, "GridView1")
                  Assert.Equal(rows, CInt(grid.DataRowCount))
                  Assert.Equal(total, Enumerable.Range(0, rows).Sum(Function(r) CDbl(grid.GetRowCellValue(r, column))))
              End Sub)
        Return screen
    End Function

    ' The expense list, opened from the main window's ribbon, exports the focused expense's voucher (a .repx
    ' layout on the program's own connection) to PDF from its own ribbon page (the item named btnPDF).
    <Fact>
    Public Sub ExpenseVoucher()
        Dim screen = FromRibbon("BarButtonItem109", "rcExprenses")
        Dim pdf = Path.Combine(Path.GetTempPath(), "expense" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Ui.Do(Sub()
                  Dim view = CType(Part(screen, "GridControl1"), DevExpress.XtraGrid.GridControl).MainView
                  CObj(view).FocusedRowHandle = 0
                  For Each page In MainForm.RibbonControl1.PageCategories.Last(Function(p) p.Name = "rcExprenses").Pages
                      For Each g In page.Groups
                          For Each l As DevExpress.XtraBars.BarItemLink In g.ItemLinks
                              ' A sub item's click opens its menu, which raises its ItemClick.
                              If l.Item.Name = "btnPDF" Then l.Item.GetType().GetMethod("PerformPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.Item, {Nothing, Nothing})
                          Next
                      Next
                  Next
              End Sub)
        Dim until = Now.AddSeconds(60)
        Do Until (File.Exists(pdf) AndAlso New FileInfo(pdf).Length > 0) OrElse Now > until
            Threading.Thread.Sleep(200)
        Loop
        Threading.Thread.Sleep(500)
        Dim text = PdfText(pdf)
        Assert.Contains("E1", text)
        Assert.Contains("321", text)
    End Sub

    ' Each period report, opened as Startup opens it, shows the month's rows and totals on its
    ' grid; its period report, exported to PDF from the focused row, carries the same total.
    <Theory>
    <InlineData("Sales_ItemWise_Report", 1, "Sales", 1200.0)>
    <InlineData("Sales_CategoryWise_Report", 1, "Profit", 600.0)>
    <InlineData("Sales_DateWise_Reprot", 2, "TotGrandTot", 1416.0)>
    <InlineData("Sales_Return_ItemWise_Report", 1, "Qty", 5.0)>
    <InlineData("Sales_Retrun_CategoryWise_Report", 1, "Sales", 50.0)>
    <InlineData("Sales_Return_DateWise_Reprot", 1, "TotGrandTot", 59.0)>
    <InlineData("Purchase_ItemWise_Report", 1, "TotCost", 1500.0)>
    <InlineData("Purchase_CategoryWise_Report", 1, "Sales", 3600.0)>
    <InlineData("Purchase_DateWise_Reprot", 1, "TotGrandTot", 1770.0)>
    Public Sub PeriodReport(name As String, rows As Integer, column As String, total As Double)
        Dim screen = Search(name, rows, column, total)
        Dim pdf = Path.Combine(Path.GetTempPath(), name & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Ui.Do(Sub() screen.Reporting(LanroVel.Reporting.PDF))
        Dim text = PdfText(pdf)
        Assert.Contains(total.ToString("n2"), text)
        Assert.InRange(text.IndexOf(_CompayName), 0, text.IndexOf("Qty")) ' the report header above the page header
    End Sub

    ' The period report's export, its file dialog cancelled, leaves no wait window over the program.
    <Theory>
    <InlineData("Sales_DateWise_Reprot", 2, "TotGrandTot", 1416.0)>
    <InlineData("Sales_Return_ItemWise_Report", 1, "Qty", 5.0)>
    <InlineData("Purchase_ItemWise_Report", 1, "TotCost", 1500.0)>
    Public Sub CancelledExportLeavesNoWaitWindow(name As String, rows As Integer, column As String, total As Double)
        Dim screen = Search(name, rows, column, total)
        Ui.Handlers.Add(Function(f)
                            If f.GetType().Name <> "DialogForm" Then Return False
                            f.DialogResult = DialogResult.Cancel
                            Return True
                        End Function)
        Ui.Do(Sub() screen.Reporting(LanroVel.Reporting.PDF))
        Assert.False(Ui.Get(Function() DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible))
    End Sub

    ' The screen a ribbon item of the main window puts into its panel, in a window of its own (the main
    ' window is not shown here), once its Load has built its ribbon page and filled it. The Load's return
    ' from its task to the UI thread is lost when the screen's window handle is made anew in the move: the
    ' Load is then raised once more, as the screen's next showing would (late, so that no slow first one
    ' reloads the screen after the test searched it).
    Private Shared Function FromRibbon(item As String, category As String) As Object
        Dim screen = Ui.Get(Function()
                                For Each old In MainForm.RibbonControl1.PageCategories.Where(Function(p) p.Name = category).ToList()
                                    MainForm.RibbonControl1.PageCategories.Remove(old)
                                Next
                                Dim bar = MainForm.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem).First(Function(i) i.Name = item)
                                bar.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {Nothing, Nothing})
                                Dim made = MainForm.PanelControl1.Controls(0)
                                Dim host As New Form With {.Width = 1000, .Height = 700}
                                host.Controls.Add(made)
                                host.Show()
                                Return made
                            End Function)
        Dim built = Function(seconds As Integer)
                        Dim until = Now.AddSeconds(seconds)
                        Do Until Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category)) OrElse Now > until
                            Threading.Thread.Sleep(100)
                        Loop
                        Return Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category))
                    End Function
        If Not built(15) Then Ui.Do(Sub() GetType(UserControl).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen, {EventArgs.Empty}))
        Assert.True(built(30), category & " was not built")
        Return screen
    End Function

    ' Each grid report, opened from the main window's ribbon, shows the
    ' saved documents' figures for the period (or the tea, or Acme) searched; "Export To Excel" writes the same
    ' rows to the chosen file.
    <Theory>
    <InlineData("BarButtonItem238", "ctrLedgerReport", "2021-03-01", "ClosingStock", 1, 780.0)>
    <InlineData("BarButtonItem215", "ctrSalesMatrixReport", "2021-03-01", "Quantity", 1, 120.0)>
    <InlineData("BarButtonItem216", "ctrPurchaseMatrixReport", "2021-03-01", "Quantity", 1, 300.0)>
    <InlineData("BarButtonItem221", "ctrMonthlyTurnoverReport", "2021-03-01", "Total", 1, 1416.0)>
    <InlineData("BarButtonItem222", "ctrInventoryReport", "2021-03-01", "Quantity", 1, 120.0)>
    <InlineData("BarButtonItem233", "ctrClosingBalReport", "2021-03-31", "ClosingStock", 1, 230.0)>
    <InlineData("BarButtonItem234", "ctrstockconsumptionReport", "2021-03-01", "Sold", 1, 120.0)>
    <InlineData("BarButtonItem242", "ctrDayEndProcessReport", "2021-03-01", "Diff_Amount", 1, -10.0)>
    <InlineData("BarButtonItem244", "ctrDailyCashCounterReport", "2021-03-01", "CashSale", 1, 1180.0)>
    <InlineData("BarButtonItem194", "ctrStaff", "2021-03-01", "Amount", 2, 1280.0)>
    Public Sub GridReport(item As String, category As String, from As String, column As String, rows As Integer, total As Double)
        Dim screen = FromRibbon(item, category)
        Dim caption = Ui.Get(Function()
                                 Dim edit = Sub(control As String, value As Object)
                                                If Part(screen, control) IsNot Nothing Then Part(screen, control).EditValue = value
                                            End Sub
                                 edit("DateEdit1", CDate(from))
                                 edit("DateEdit2", New Date(2021, 3, 31))
                                 edit("cmdItem", TeaId)
                                 edit("CmdContact", AcmeId)
                                 Part(screen, "SimpleButton1")?.PerformClick()
                                 Dim grid = Part(screen, "GridView1")
                                 Assert.Equal(rows, CInt(grid.DataRowCount))
                                 Assert.Equal(total, Enumerable.Range(0, rows).Sum(Function(r) CDbl(grid.GetRowCellValue(r, column))))
                                 Return CStr(grid.Columns(column).Caption)
                             End Function)
        If category = "ctrStaff" Then Return ' its page has no export
        Dim xls = Path.Combine(Path.GetTempPath(), category & Guid.NewGuid().ToString("N") & ".xls")
        BackupTests.AnswerDialogWith(xls)
        Ui.MessageAnswer = DialogResult.No ' "Do You Want To Open the File Now?"
        EditorsTests.Click(category, "Export To Excel")
        Using stream = File.OpenRead(xls), book As New ClosedXML.Excel.XLWorkbook(stream)
            Dim sheet = book.Worksheet(1)
            Dim col = sheet.Row(1).CellsUsed().First(Function(c) c.GetString() = caption).Address.ColumnNumber
            Assert.Equal(rows + 1, sheet.LastRowUsed().RowNumber())
            Assert.Equal(total, Enumerable.Range(2, rows).Sum(Function(r) CDbl(sheet.Cell(r, col).GetString())))
        End Using
    End Sub

    ' The report's "Report" drop-down offers Quick Print, which prints the searched grid on
    ' the default printer (a PDF lands from the PDF queue); the Counter Cash Report's page starts with its title.
    <Theory>
    <InlineData("BarButtonItem238", "ctrLedgerReport")>
    <InlineData("BarButtonItem208", "ctrSalesDateReport")>
    <InlineData("BarButtonItem214", "ctrpurchaseDateReport")>
    <InlineData("BarButtonItem232", "ctrInventoryReport")>
    <InlineData("BarButtonItem194", "ctrStaff", "Counter Cash Report")>
    Public Sub ReportQuickPrint(item As String, category As String, Optional title As String = "")
        Dim screen = FromRibbon(item, category)
        Dim before = PosTests.PdfsIn("PDF")
        Ui.Do(Sub()
                  If Part(screen, "DateEdit1") IsNot Nothing Then Part(screen, "DateEdit1").EditValue = New Date(2021, 3, 1)
                  Part(screen, "SimpleButton1")?.PerformClick()
              End Sub)
        EditorsTests.Click(category, "Quick Print")
        Assert.StartsWith(title, PosTests.Printed("PDF", before, title).Trim())
    End Sub

    ' The purchase date-wise report's "Report" preview prints the searched rows under the report's title, every
    ' figure whole, with the footer's totals under them.
    <Fact>
    Public Sub PurchaseDateWisePrinted()
        Search("Purchase_DateWise_Reprot", 1, "TotGrandTot", 1770.0)
        Dim before = PosTests.PdfsIn("PDF")
        Ui.Handlers.Add(Function(f)
                            If f.Text <> "Print Preview" Then Return False
                            f.BeginInvoke(New Action(Sub()
                                                         f.Controls.OfType(Of ToolStrip)().Single().Items(0).PerformClick()
                                                         f.Close()
                                                     End Sub))
                            Return True
                        End Function)
        EditorsTests.Click("ctrpurchaseDateReport", "Report")
        Dim text = PosTests.Printed("PDF", before, "Purchase Date Wise Report")
        For Each figure In {"1,770.00", "2,100.00"} ' in the row and in the footer
            Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(text, figure).Count)
        Next
    End Sub

    ' The inventory report shows the item's stock after its last ledger row, as the inventory does; a
    ' double-click on the item opens its stock ledger with its rows.
    <Fact>
    Public Sub InventoryItemLedger()
        Dim screen = FromRibbon("BarButtonItem232", "ctrInventoryReport")
        Assert.Equal(220, Ui.Get(Function() CInt(Part(screen, "GridView1").GetRowCellValue(0, "CreditDebit"))))
        Dim sold As New List(Of Integer)
        AccountTests.Failure = Nothing
        AccountTests.Answer(Of inventoryDetail_Report)(Sub(f) sold.AddRange(Enumerable.Range(0, f.GridView1.DataRowCount).Select(Function(r) CInt(f.GridView1.GetRowCellValue(r, "Sold")))))
        Ui.Do(Sub()
                  Dim grid = Part(screen, "GridView1")
                  grid.FocusedRowHandle = 0
                  grid.GetType().GetMethod("RaiseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
              End Sub)
        AccountTests.Check()
        Assert.Equal({0, 0, 100, 20, 10}, sold.ToArray())
    End Sub

    ' The inventory report opened again takes the place of its ribbon category; no second one piles up.
    <Fact>
    Public Sub InventoryReportOpenedTwiceKeepsOneCategory()
        Open("inventory_Report")
        Open("inventory_Report")
        Assert.Equal(1, Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Where(Function(p) p.Name = "ctrInventoryReport").Count()))
    End Sub

    ' "zzz" typed key by key in the report's filter row stays in its cell and leaves no row; Clear Filter
    ' empties the filter row's cells and shows every row again.
    <Theory>
    <InlineData("BarButtonItem232", "ctrInventoryReport")>
    <InlineData("BarButtonItem194", "ctrStaff")>
    Public Sub ClearFilterEmptiesTheFilterRow(item As String, category As String)
        Dim screen = FromRibbon(item, category)
        Dim boxes = Ui.Get(Function() EditorsTests.Descendants(CType(Part(screen, "GridControl1"), Control)).OfType(Of TextBox)().Where(Function(b) b.Visible).ToList())
        Dim rows = Ui.Get(Function() CInt(Part(screen, "GridView1").RowCount))
        Ui.Do(Sub() boxes(0).Text = "z")
        Ui.Do(Sub() boxes(0).Text &= "zz")
        Assert.False(Ui.Get(Function() boxes(0).IsDisposed))
        Assert.Equal(0, Ui.Get(Function() CInt(Part(screen, "GridView1").RowCount)))
        EditorsTests.Click(category, "Clear Filter")
        Assert.Equal("", Ui.Get(Function() boxes(0).Text))
        Assert.Equal(rows, Ui.Get(Function() CInt(Part(screen, "GridView1").RowCount)))
    End Sub

    ' The monthly GST view, opened from its ribbon item, for 2021 and March: the month's sales tax on
    ' its grid and pie, and the difference of sales and purchase tax.
    <Fact>
    Public Sub MonthlyGst()
        Dim screen As frmMonthly_Report_xox = FromRibbon("BarButtonItem54", "rctaxreturn")
        Ui.Do(Sub()
                  Dim bar = screen.OfficeNavigationBar1
                  Using g = bar.CreateGraphics()
                      Dim rects = CType(bar.GetType().GetMethod("ItemRects", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {g}), List(Of Drawing.Rectangle))
                      Dim at = rects(bar.Items.FindIndex(Function(i) i.Text = "2021"))
                      bar.GetType().GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {New MouseEventArgs(MouseButtons.Left, 1, at.X + 5, at.Y + 5, 0)})
                  End Using
                  Dim march = AllControls(screen.NavBarControl1).OfType(Of LinkLabel)().Single(Function(x) x.Text = "March")
                  march.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(march, {New LinkLabelLinkClickedEventArgs(march.Links(0))})
                  Assert.Equal(1, screen.GridView1.DataRowCount)
                  Assert.Equal(216.0, CDbl(screen.GridView1.GetRowCellValue(0, "Tax")))
                  Assert.Equal(108.0, screen.ChartControl1.Series(0).Points.Cast(Of DevExpress.XtraCharts.SeriesPoint).First(Function(p) CStr(p.Argument) = "CGST").Values(0))
                  Assert.Equal("216", screen.lblDiffernet.Text)
              End Sub)
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' The report designer, opened from the ribbon for the receipt's layout, lists its fields; a label's
    ' text changed in the list and saved lands in the layout file.
    <Fact>
    Public Sub ReportDesigner()
        ' The designer reads and writes Report\<name>.repx beside the program: the layout is put back after.
        Dim layout = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Report", "Receipt_Report.repx")
        Dim original = File.ReadAllText(layout)
        Dim shown As Integer
        AccountTests.Failure = Nothing
        AccountTests.FailOnErrorReport()
        AccountTests.Answer(Of Rpt_Devloper)(Sub(f)
                                                 Dim grid = f.DataGridView1
                                                 shown = grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
                                                 grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Text").Value) = "Received From").Cells("Text").Value = "Paid By"
                                                 f.SimpleButton1.PerformClick()
                                             End Sub)
        Dim saved As Xml.Linq.XDocument
        Try
            Ui.Do(Sub()
                      Dim bar = MainForm.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem).First(Function(i) i.Name = "BarButtonItem154")
                      bar.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {Nothing, Nothing})
                  End Sub)
            AccountTests.Check()
            saved = Xml.Linq.XDocument.Load(layout)
        Finally
            File.WriteAllText(layout, original)
        End Try
        Dim texts = saved.Descendants().Select(Function(e) CStr(e.Attribute("Text"))).ToList()
        Assert.Contains("Paid By", texts)
        Assert.DoesNotContain("Received From", texts)
        Assert.Equal(shown, saved.Root.Elements("Band").Elements().Sum(Function(e) If(e.Name.LocalName = "Table", e.Elements("Row").Elements("Cell").Count(), 1)))
    End Sub

    ' "Design POS Invoice" and "Design Ledger" open the layouts that ship for them with their fields.
    <Fact>
    Public Sub PosInvoiceAndLedgerLayoutsAreDesigned()
        For Each entry In {("BarButtonItem175", "[Item Name]"), ("BarButtonItem159", "[Closing Balance]")}
            Dim fields As List(Of String) = Nothing
            AccountTests.Answer(Of Rpt_Devloper)(Sub(f) fields = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Expression").Value)).ToList())
            Ui.Do(Sub()
                      Dim bar = MainForm.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem).First(Function(i) i.Name = entry.Item1)
                      bar.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(bar, {Nothing, Nothing})
                  End Sub)
            AccountTests.Check()
            Assert.Contains(entry.Item2, fields)
        Next
    End Sub

    ' The hover help: an editor's help text (GlobalModule.FlyHelp) shows in the FlyOutHelp panel beside
    ' its control while the mouse is over it.
    <Fact>
    Public Sub HoverHelp()
        Ui.Do(Sub()
                  Using f As New New_Business(Mode.NewRow, 0)
                      f.Show()
                      Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.CheckEdit1, {EventArgs.Empty})
                      raise("OnMouseHover")
                      Dim help = GlobalModule.FlyOutHelp.Controls.OfType(Of FlyOutHelp).Single()
                      Assert.Equal("Add this user into balancing ledger", help.LabelControl1.Text)
                      Assert.True(GlobalModule.FlyOutHelp.FindForm()?.Visible)
                      raise("OnMouseLeave")
                      Assert.Null(GlobalModule.FlyOutHelp.FindForm())
                  End Using
              End Sub)
    End Sub

End Class
