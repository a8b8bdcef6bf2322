Imports System.Reflection
Imports LanroVel

' Charts, pivot and workbook: the monthly GST view's pie charts and its GSTR-1 Excel and
' GSTR-3B exports, the salesman reports' bar charts and the table picker's pivot
' of the tables by type, each opened as the program opens it.
Public Class ChartsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        Session.SignInAsAdmin()
        ' The main window's type is made first, as at the program's start: its shared constructor shows the
        ' splash, which fails while a screen's wait window is up. It has its window, to which the screens' tasks
        ' hand their ribbon pages.
        Ui.Do(Sub()
                  WaitStop()
                  Dim main = LanroVel.My.MyProject.Forms.Startup
                  WaitStop()
                  Assert.NotEqual(IntPtr.Zero, main.Handle)
              End Sub)
    End Sub

    ' The points a chart draws for its series: the series' own, or one for each row of the chart's data.
    Private Shared Function Points(chart As DevExpress.XtraCharts.ChartControl, series As Integer) As String()
        Dim drawn = GetType(DevExpress.XtraCharts.ChartControl).GetMethod("PointsOf", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(chart, {chart.Series(series)})
        Return CType(drawn, IEnumerable(Of DevExpress.XtraCharts.SeriesPoint)).Select(Function(p) Convert.ToString(p.Argument) & ": " & p.Values(0)).ToArray()
    End Function

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ' Sales of October and April 2019 (one October line of HSN 0902) and of March 2020, a B2CL sale of October
    ' 2019 (over 250000, to a buyer in Maharashtra, state code 27), a purchase of October 2019; the GST view
    ' opened as the main window opens it (on 2019), October picked in its months' bar.
    Private Shared GstSeeded As Boolean
    Private Function GstViewOnOctober() As frmMonthly_Report_xox
        Dim c = _CompanyCode
        If Not GstSeeded Then
            Db.Scalar($"INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Total Tax], [Total IGST], [Total CGST], [Total SGST], [Total CESS], [Grand Total], [Month], [Year]) VALUES ('M1', '2019-10-05', {c}, 180, 0, 90, 90, 0, 1180, 'October', 2019), ('M2', '2019-04-05', {c}, 50, 50, 0, 0, 0, 550, 'April', 2019), ('M3', '2020-03-05', {c}, 7, 7, 0, 0, 0, 107, 'March', 2020)")
            Db.Scalar($"INSERT INTO [Sale Invoice Item List] ([HSN/SAC], [Quantity], [Taxable Values], [Total Amt.], [Invoice Code], [Company Code]) VALUES ('0902', 10, 1000, 1180, (SELECT id FROM [Sale Invoice] WHERE [Invoice ID] = 'M1'), {c})")
            Db.Scalar($"INSERT INTO Business ([Business Name], [User Name], State, [Company Code]) VALUES ('Pune Foods', 'Pune Foods', 'Maharashtra', {c})")
            Db.Scalar($"INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Business Name], [Total Taxable], [Total Tax], [Total IGST], [Total CGST], [Total SGST], [Total CESS], [Grand Total], [Month], [Year]) VALUES ('B1', '2019-10-20', {c}, (SELECT MAX(id) FROM Business), 300000, 54000, 54000, 0, 0, 0, 354000, 'October', 2019)")
            Db.Scalar($"INSERT INTO [Sale Invoice Item List] ([HSN/SAC], [Quantity], [Taxable Values], [IGST], [IGST Amt.], [CGST], [SGST], [CESS], [CESS Amt.], [Total Amt.], [Invoice Code], [Company Code]) VALUES ('1006', 1000, 300000, 18, 54000, 0, 0, 0, 0, 354000, (SELECT id FROM [Sale Invoice] WHERE [Invoice ID] = 'B1'), {c})")
            Db.Scalar($"INSERT INTO [Purchase Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Total Tax], [Total IGST], [Total CGST], [Total SGST], [Total CESS], [Grand Total], [Month], [Year]) VALUES ('P1', '2019-10-02', {c}, 60, 0, 30, 30, 0, 560, 'October', 2019)")
            GstSeeded = True
        End If
        Dim screen = CType(EditorsTests.OpenList(Function() New frmMonthly_Report_xox, "rctaxreturn"), frmMonthly_Report_xox)
        Ui.Do(Sub()
                  Assert.Equal({"IGST: 54050", "CGST: 90", "SGST: 90", "CESS: 0"}, Points(screen.ChartControl1, 0))
                  Dim month = Descendants(screen.NavBarControl1).OfType(Of LinkLabel).First(Function(l) l.Text = "October")
                  GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(month, {New LinkLabelLinkClickedEventArgs(month.Links(0))})
              End Sub)
        Return screen
    End Function

    ' The GST view opens with the year's sales' and purchases' taxes in its two pies; the month picked
    ' narrows both pies to that month, and the label gives the tax difference.
    <Fact>
    Public Sub MonthlyGstCharts()
        Dim screen = GstViewOnOctober()
        Ui.Do(Sub()
                  Assert.Equal({"IGST: 54000", "CGST: 90", "SGST: 90", "CESS: 0"}, Points(screen.ChartControl1, 0))
                  Assert.Equal({"IGST: 0", "CGST: 30", "SGST: 30", "CESS: 0"}, Points(screen.ChartControl2, 0))
                  Assert.Equal("54120", screen.lblDiffernet.Text)
              End Sub)
    End Sub

    ' Clicks an export on the GST view's ribbon and answers its save dialog with a new file; once the export's
    ' window T is done, takes its grid's first row and presses its OK. Gives the row, the file, and the file
    ' the actions window then offers.
    Private Function Export(Of T As Form)(caption As String, extension As String, view As Func(Of T, DevExpress.XtraGrid.Views.Grid.GridView), ok As Func(Of T, DevExpress.XtraEditors.SimpleButton)) As (Row As DataRow, File As String, Saved As String)
        Dim target = Path.Combine(Path.GetTempPath(), "gstr" & Guid.NewGuid().ToString("N") & extension)
        BackupTests.AnswerDialogWith(target)
        Dim row As DataRow = Nothing, saved As String = Nothing
        Ui.Handlers.Add(Function(f)
                            If TypeOf f IsNot T Then Return False
                            Dim window = CType(f, T)
                            If Not ok(window).Enabled OrElse row IsNot Nothing Then Return True
                            row = view(window).GetDataRow(0)
                            window.BeginInvoke(New Action(Sub() ok(window).PerformClick()))
                            Return True
                        End Function)
        Ui.Handlers.Add(Function(f)
                            Dim actions = TryCast(f, frmActions)
                            If actions Is Nothing Then Return False
                            saved = actions.LabelControl2.Text
                            actions.Close()
                            Return True
                        End Function)
        EditorsTests.Click("rctaxreturn", caption)
        Assert.Equal("", String.Join(vbLf, Ui.Messages))
        Return (row, target, saved)
    End Function

    ' The view's "GSTR-1 Excel" sums the month's lines by HSN (its workbook on a task) and writes the
    ' workbook, its B2CL sheet with the large inter-state sale (number, value, state code, rate, taxable), to
    ' the file asked for.
    <Fact>
    Public Sub Gstr1Excel()
        GstViewOnOctober()
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 Excel", ".xlsx", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Assert.Equal("0902", CStr(done.Row("HSN/SAC")))
        Assert.Equal(1000.0, CDbl(done.Row("Sum_Taxable Values")))
        Assert.Equal(done.File, done.Saved)
        Using book As New ClosedXML.Excel.XLWorkbook(done.File)
            Assert.Equal({"B1", "354000", "27", "18", "300000"}, {"A5", "C5", "D5", "E5", "F5"}.Select(Function(a) book.Worksheet(3).Cell(a).GetString()))
        End Using
    End Sub

    ' "GSTR-1 CSV" writes that B2CL sheet as CSV into the .zip asked for.
    <Fact>
    Public Sub Gstr1Csv()
        GstViewOnOctober()
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 CSV", ".zip", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Using zip = IO.Compression.ZipFile.OpenRead(done.File), csv As New StreamReader(zip.GetEntry("b2cl.csv").Open())
            Assert.Matches("^B1,.+,354000,27,18,300000,0$", csv.ReadLine())
        End Using
    End Sub

    ' "GSTR-1 Json", after the turnover asked for, writes the return's JSON: period, turnover and the
    ' B2CL section with the large inter-state sale.
    <Fact>
    Public Sub Gstr1Json()
        GstViewOnOctober()
        Ui.Handlers.Add(Function(f)
                            Dim turnover = TryCast(f, frmTurnOver)
                            If turnover Is Nothing Then Return False
                            turnover.SpinEdit1.Value = 2500000
                            turnover.SimpleButton1.PerformClick()
                            Return True
                        End Function)
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 Json", ".json", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Dim json = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(done.File))
        Assert.Equal({"102019", "2500000"}, {CStr(json("fp")), CStr(json("gt"))})
        Dim inv = json("b2cl").Single(Function(s) CStr(s("pos")) = "27")("Inv").Single()
        Assert.Equal({"B1", "354000", "54000"}, {CStr(inv("inum")), CStr(inv("val")), CStr(inv("itms")(0)("itm_det")("iamt"))})
    End Sub

    ' "GSTR-1 Json" for November 2019, with a large sale of two lines to Goa and a small sale to Karnataka (no tax in
    ' the invoices' totals, so the year's pies stay as they are): one B2CL entry, Goa's, its lines numbered 1 and 2.
    <Fact>
    Public Sub Gstr1JsonNumbersTheLinesOfALargeSale()
        Dim c = _CompanyCode
        Db.Scalar($"INSERT INTO Business ([Business Name], [User Name], State, [Company Code]) VALUES ('Goa Traders', 'Goa Traders', 'Goa', {c}), ('Mysore Silks', 'Mysore Silks', 'Karnataka', {c})")
        Db.Scalar($"INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Business Name], [Total Taxable], [Total Tax], [Total IGST], [Total CGST], [Total SGST], [Total CESS], [Grand Total], [Month], [Year]) VALUES ('N1', '2019-11-12', {c}, (SELECT id FROM Business WHERE [Business Name] = 'Goa Traders'), 400000, 0, 0, 0, 0, 0, 400000, 'November', 2019), ('N2', '2019-11-14', {c}, (SELECT id FROM Business WHERE [Business Name] = 'Mysore Silks'), 1000, 0, 0, 0, 0, 0, 1000, 'November', 2019)")
        Db.Scalar($"INSERT INTO [Sale Invoice Item List] ([HSN/SAC], [Quantity], [Taxable Values], [IGST], [IGST Amt.], [CGST], [SGST], [CESS], [CESS Amt.], [Total Amt.], [Invoice Code], [Company Code]) VALUES ('5208', 1, 200000, 0, 0, 0, 0, 0, 0, 200000, (SELECT id FROM [Sale Invoice] WHERE [Invoice ID] = 'N1'), {c}), ('5209', 1, 200000, 0, 0, 0, 0, 0, 0, 200000, (SELECT id FROM [Sale Invoice] WHERE [Invoice ID] = 'N1'), {c})")
        Dim screen = CType(EditorsTests.OpenList(Function() New frmMonthly_Report_xox, "rctaxreturn"), frmMonthly_Report_xox)
        Ui.Do(Sub()
                  Dim month = Descendants(screen.NavBarControl1).OfType(Of LinkLabel).First(Function(l) l.Text = "November")
                  GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(month, {New LinkLabelLinkClickedEventArgs(month.Links(0))})
              End Sub)
        Ui.Handlers.Add(Function(f)
                            Dim turnover = TryCast(f, frmTurnOver)
                            If turnover Is Nothing Then Return False
                            turnover.SpinEdit1.Value = 2500000
                            turnover.SimpleButton1.PerformClick()
                            Return True
                        End Function)
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 Json", ".json", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Dim b2cl = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(done.File))("b2cl").Single()
        Assert.Equal("30", CStr(b2cl("pos")))
        Assert.Equal({1, 2}, b2cl("Inv").Single()("itms").Select(Function(i) CInt(i("num"))).ToArray())
    End Sub

    ' A large sale of December 2019 to Goa, its line with IGST 28 and a cess of 15 (no tax in the invoice's totals,
    ' so the year's pies stay as they are), once for the class; the GST view opened on December.
    Private Shared CessSeeded As Boolean
    Private Sub GstViewOnDecemberWithCess()
        Dim c = _CompanyCode
        If Not CessSeeded Then
            Db.Scalar($"INSERT INTO Business ([Business Name], [User Name], State, [Company Code]) VALUES ('Panaji Motors', 'Panaji Motors', 'Goa', {c})")
            Db.Scalar($"INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Business Name], [Total Taxable], [Total Tax], [Total IGST], [Total CGST], [Total SGST], [Total CESS], [Grand Total], [Month], [Year]) VALUES ('D1', '2019-12-09', {c}, (SELECT id FROM Business WHERE [Business Name] = 'Panaji Motors'), 500000, 0, 0, 0, 0, 0, 715000, 'December', 2019)")
            Db.Scalar($"INSERT INTO [Sale Invoice Item List] ([HSN/SAC], [Quantity], [Taxable Values], [IGST], [IGST Amt.], [CGST], [SGST], [CESS], [CESS Amt.], [Total Amt.], [Invoice Code], [Company Code]) VALUES ('8703', 1, 500000, 28, 140000, 0, 0, 15, 75000, 715000, (SELECT id FROM [Sale Invoice] WHERE [Invoice ID] = 'D1'), {c})")
            CessSeeded = True
        End If
        Dim screen = CType(EditorsTests.OpenList(Function() New frmMonthly_Report_xox, "rctaxreturn"), frmMonthly_Report_xox)
        Ui.Do(Sub()
                  Dim month = Descendants(screen.NavBarControl1).OfType(Of LinkLabel).First(Function(l) l.Text = "December")
                  GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(month, {New LinkLabelLinkClickedEventArgs(month.Links(0))})
              End Sub)
    End Sub

    ' "GSTR-1 Json" gives that line the GST rate 28 as its rt, its cess as csamt.
    <Fact>
    Public Sub Gstr1JsonRateLeavesOutTheCess()
        GstViewOnDecemberWithCess()
        Ui.Handlers.Add(Function(f)
                            Dim turnover = TryCast(f, frmTurnOver)
                            If turnover Is Nothing Then Return False
                            turnover.SpinEdit1.Value = 2500000
                            turnover.SimpleButton1.PerformClick()
                            Return True
                        End Function)
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 Json", ".json", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Dim line = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(done.File))("b2cl").Single()("Inv").Single()("itms").Single()("itm_det")
        Assert.Equal({"28", "75000"}, {CStr(line("rt")), CStr(line("csamt"))})
    End Sub

    ' "GSTR-1 Excel" writes the rate 28 for that sale on its B2CL sheet, its cess apart.
    <Fact>
    Public Sub Gstr1ExcelRateLeavesOutTheCess()
        GstViewOnDecemberWithCess()
        Dim done = Export(Of frmGSTR_1_Json)("GSTR-1 Excel", ".xlsx", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Using book As New ClosedXML.Excel.XLWorkbook(done.File)
            Assert.Equal({"D1", "28"}, {"A5", "E5"}.Select(Function(a) book.Worksheet(3).Cell(a).GetString()))
        End Using
    End Sub

    ' The view's "GSTR-3B" writes the month's sales by state (the inter-state one's taxable and IGST) to
    ' the file asked for and sums the month's purchases.
    <Fact>
    Public Sub Gstr3B()
        GstViewOnOctober()
        Dim done = Export(Of frmGSTR_3_B)("GSTR-3B", ".xlsx", Function(f) f.GridView1, Function(f) f.SimpleButton1)
        Assert.Equal(30.0, CDbl(done.Row("Total CGST")))
        Assert.Equal(done.File, done.Saved)
        Using book As New ClosedXML.Excel.XLWorkbook(done.File)
            Assert.Contains(book.Worksheet(1).RowsUsed(), Function(r) {"Maharashtra", "300000", "54000"}.All(Function(v) r.CellsUsed().Any(Function(c) c.GetString() = v)))
        End Using
    End Sub

    ' Two salesmen's sales on 10 June 2019 (one deleted invoice among them), once for the class.
    Private Shared Seeded As Boolean
    Private Sub SalesmenWithSales()
        If Seeded Then Return
        Dim c = _CompanyCode
        Db.Scalar($"INSERT INTO SalesMan_Master (Saleman_Code, Saleman_Name, Company_ID) VALUES ('S1', 'Ravi', {c}), ('S2', 'Asha', {c})")
        Dim ravi = CInt(Db.Scalar("SELECT Salesman_ID FROM SalesMan_Master WHERE Saleman_Name = 'Ravi'"))
        Dim asha = CInt(Db.Scalar("SELECT Salesman_ID FROM SalesMan_Master WHERE Saleman_Name = 'Asha'"))
        Db.Scalar("INSERT INTO Item ([Item Name], [Company Code]) VALUES ('Tea', " & c & "), ('Cake', " & c & ")")
        Dim tea = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Tea'"))
        Dim cake = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Cake'"))
        For Each sale In {(ravi, tea, 100.0, False), (ravi, cake, 50.0, False), (asha, tea, 30.0, False), (asha, cake, 999.0, True)}
            Db.Scalar($"INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code], [Grand Total], [Salesman_ID], [Is_Deleted]) VALUES ('S', '2019-06-10', {c}, {sale.Item3}, {sale.Item1}, {If(sale.Item4, 1, 0)})")
            Db.Scalar($"INSERT INTO [Sale Invoice Item List] ([Item], [Quantity], [Total Amt.], [Invoice Code], [Company Code]) VALUES ('{sale.Item2}', 1, {sale.Item3}, (SELECT MAX(id) FROM [Sale Invoice]), {c})")
        Next
        Seeded = True
    End Sub

    ' Searches 10 June 2019 on a salesman report: its date editors, then its Search button.
    Private Shared Sub SearchJune10(from As DevExpress.XtraEditors.DateEdit, [to] As DevExpress.XtraEditors.DateEdit, search As DevExpress.XtraEditors.SimpleButton)
        Ui.Do(Sub()
                  from.DateTime = New Date(2019, 6, 10)
                  [to].DateTime = New Date(2019, 6, 10)
                  search.PerformClick()
              End Sub)
    End Sub

    ' The salesman report opens on today (no sales); searching the day of the sales charts each
    ' salesman's total, the deleted invoice left out.
    <Fact>
    Public Sub SalesmanChart()
        SalesmenWithSales()
        Dim screen = CType(EditorsTests.OpenList(Function() New SalesManWiseReport, "ctrSalesManWiseReport"), SalesManWiseReport)
        Assert.Empty(Ui.Get(Function() Points(screen.ChartControl1, 0)))
        SearchJune10(screen.DateEdit1, screen.DateEdit2, screen.SimpleButton1)
        Assert.Equal({"Asha: 30", "Ravi: 150"}, Ui.Get(Function() Points(screen.ChartControl1, 0)))
    End Sub

    ' The salesman item-wise report charts the item lines by salesman and by item.
    <Fact>
    Public Sub SalesmanItemChart()
        SalesmenWithSales()
        Dim screen = CType(EditorsTests.OpenList(Function() New SalesManItemWiseReport, "ctrSalesManItemWiseReport"), SalesManItemWiseReport)
        SearchJune10(screen.DateEdit1, screen.DateEdit2, screen.SimpleButton1)
        Ui.Do(Sub()
                  Assert.Equal({"Asha: 30", "Ravi: 50", "Ravi: 100"}, Points(screen.ChartControl1, 0))
                  Assert.Equal({"Tea: 30", "Cake: 50", "Tea: 100"}, Points(screen.ChartControl1, 1))
              End Sub)
    End Sub

    ' The table picker (the POS's and the captain's "View Table") counts the company's tables by their
    ' state in its pivot: a row per capacity and table, a column per state, and grand totals.
    <Fact>
    Public Sub TablePickerPivot()
        Dim c = _CompanyCode
        Db.Scalar($"INSERT INTO Table_Master (Table_Name, [Type], Capacity, Company_ID) VALUES ('T1', 'Blank Table', 4, {c}), ('T2', 'Blank Table', 2, {c}), ('T3', 'Running Table', 4, {c}), ('X1', 'Blank Table', 4, {c + 1})")
        Dim cells As DataTable = Nothing
        Ui.Handlers.Add(Function(f)
                            Dim pick = TryCast(f, FrmTableDisplay)
                            If pick Is Nothing Then Return False
                            cells = CType(pick.PivotGridControl1.Controls.OfType(Of DataGridView).Single().DataSource, DataTable)
                            pick.Close()
                            Return True
                        End Function)
        Ui.Do(Sub() Child(New FrmTableDisplay, False))
        Dim total = cells.Rows.Cast(Of DataRow).Single(Function(r) CStr(r(0)) = "Grand Total")
        Assert.Equal(2, CInt(total("Blank Table")))
        Assert.Equal(1, CInt(total("Running Table")))
        Assert.Equal(3, CInt(total("Grand Total")))
        Dim t3 = cells.Rows.Cast(Of DataRow).Single(Function(r) CStr(r(0)) = "4 | T3")
        Assert.True(IsDBNull(t3("Blank Table")))
        Assert.Equal(1, CInt(t3("Running Table")))
    End Sub

End Class
