Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' The POS counter (mode P): frmHandler opens the shift and hosts frmPOSMain, where a bill is built
' from the item tiles, sent to the kitchen, parked, unparked and billed.
Public Class PosTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    ' Two items of the company, kept by the Item adapter as the item master screen keeps them, and the
    ' walk-in customer "Visitor" that a new bill takes.
    Private Sub SeedItems()
        If CInt(Db.Scalar("select count(*) from [Item]")) > 0 Then Return
        Db.Scalar("insert into Business ([Business Name], [User Name], [State], [Company Code]) values ('Visitor', 'Visitor', '" & _CompanyState & "', " & _CompanyCode & ")")
        Dim ds As New DrateNex_OfficeDataSet
        Dim adapter As New ItemTableAdapter
        For Each item In {New With {.Name = "Tea", .Price = 20.0}, New With {.Name = "Samosa", .Price = 15.0}}
            Dim row = ds.Item.NewItemRow()
            row("Item Name") = item.Name
            row("Type") = "Goods"
            row("Selling Price") = item.Price
            row("Measure") = "0"
            row("Discount") = 0.0
            row("IGST") = 0.0
            row("CGST") = 0.0
            row("SGST") = 0.0
            row("CESS") = 0.0
            row("Sell Include Tax") = False
            row("RateEditable") = False
            row("AskWeight") = False
            row("Status") = True
            row("Group") = "Snacks"
            row("Company Code") = _CompanyCode
            ds.Item.Rows.Add(row)
        Next
        adapter.Update(ds.Item)
    End Sub

    ' Signs in, answers the shift question with Yes and returns the counter screen frmHandler holds.
    Private Function OpenCounter() As frmPOSMain
        Session.SignInAsAdmin()
        SeedItems()
        Ui.MessageAnswer = DialogResult.Yes
        Dim pos = Ui.Get(Function()
                             Dim handler As New frmHandler()
                             handler.Show()
                             Return handler.Controls.OfType(Of frmPOSMain)().Single()
                         End Function)
        ' The screen starts its first bill on its one-shot Timer1, as a cashier finds it ready.
        Dim until = Now.AddSeconds(60)
        While Ui.Get(Function() pos.Timer1.Enabled)
            Assert.True(Now < until, "the screen's first bill was not started: " & String.Join(" | ", Ui.Messages.Take(3)))
            Threading.Thread.Sleep(50)
        End While
        Return pos
    End Function

    ' A click on a button of the screen (PerformClick refuses buttons Mono does not count as selectable here).
    Private Shared Sub Click(button As Control)
        button.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ' What a report shows, as its HTML export lays it out.
    Private Shared Function Shown(report As DevExpress.XtraReports.UI.XtraReport) As String
        Using html As New IO.MemoryStream()
            report.ExportToHtml(html)
            Return System.Text.Encoding.UTF8.GetString(html.ToArray())
        End Using
    End Function

    ' The text of the PDF that the cups-pdf queue writing to the folder (under $HOME/PDF) makes of the
    ' next print: waits for a file that was not there before the print and has the given text.
    Friend Shared Function Printed(folder As String, before As String(), text As String) As String
        Dim until = Now.AddSeconds(60)
        Do
            For Each f In PdfsIn(folder).Except(before)
                Dim shown = ReportsTests.PdfText(f)
                If shown.Contains(text) Then Return shown
            Next
            Assert.True(Now < until, "no print landed in " & folder)
            Threading.Thread.Sleep(500)
        Loop
    End Function

    Friend Shared Function PdfsIn(folder As String) As String()
        Dim dir = Path.Combine(Environment.GetEnvironmentVariable("HOME"), folder)
        Return If(Directory.Exists(dir), Directory.GetFiles(dir, "*.pdf"), {})
    End Function

    ' A tap on the tile of the row: Enter on the focused tile, as the tile panel takes it.
    Private Shared Sub Tap(view As DevExpress.XtraGrid.Views.Tile.TileView, row As Integer)
        view.FocusedRowHandle = row
        Dim panel = view.GridControl.Controls.Cast(Of Control)().First()
        panel.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(panel, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' The shift opens with an Opening row of the user in Staff_Master.
    <Fact>
    Public Sub OpenACounterShift()
        Dim pos = OpenCounter()
        Assert.NotNull(pos)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Confirm your Amount"))
        Assert.NotEqual(0, CInt(Db.Scalar("select count(*) from Staff_Master where Type = 'Opening' and UserName = '" & _UserName & "'")))
    End Sub

    ' "No" to the opening amount of a counter's first shift quits, as it does for a later shift.
    <Fact>
    Public Sub DecliningTheFirstShiftQuits()
        Assert.Equal(0, OwnDomain.Make(Nothing).DeclineTheFirstShift(Db.ConnectionString))
    End Sub

    ' Two tiles tapped make two lines; a second tap on one adds to its quantity.
    <Fact>
    Public Sub BuildABill()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  Assert.Equal(2, pos.TileView1.DataRowCount)
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  Tap(pos.TileView1, 1)
                  Assert.Equal(2, pos.GridView5.DataRowCount)
                  Assert.Equal("3", pos.lblQty.Text)
                  Assert.Equal("50.00", pos.LabelControl8.Text)
              End Sub)
    End Sub

    ' A tax-inclusive item of 128 with a discount of 10 at 18% tax, scanned as two ("T1*2"): each
    ' unit is charged 118, the two 236.
    <Fact>
    Public Sub ScanTwoOfATaxInclusiveItemWithADiscount()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set [SKU/Barcode] = 'T1', [Selling Price] = 128, Discount = 10, IGST = 18, CGST = 9, SGST = 9, [Sell Include Tax] = 1 where [Item Name] = 'Tea'")
        Try
            Dim pos = OpenCounter()
            Ui.Do(Sub()
                      pos.TextEdit2.Text = "T1*2"
                      pos.TextEdit2.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pos.TextEdit2, {New KeyEventArgs(Keys.Enter)})
                      Assert.Equal(1, pos.GridView5.DataRowCount)
                      Assert.Equal("236.00", pos.LabelControl8.Text)
                  End Sub)
        Finally
            Db.Scalar("update [Item] set [SKU/Barcode] = null, [Selling Price] = 20, Discount = 0, IGST = 0, CGST = 0, SGST = 0, [Sell Include Tax] = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' With quick customer on, "New" opens the quick form; the customer it saves is the company's,
    ' in its state, and the bill's customer list has it.
    <Fact>
    Public Sub QuickAddACustomer()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        Ui.Handlers.Add(Function(f)
                            Dim quick = TryCast(f, FrmQuickBusinessSave)
                            If quick Is Nothing Then Return False
                            ' typed field by field, as the cashier moves from one to the next
                            quick.TextEdit1.Focus()
                            quick.TextEdit1.Text = "Ravi"
                            quick.MobileTextEdit.Focus()
                            quick.MobileTextEdit.Text = "9876543210"
                            quick.SimpleButton1.Focus()
                            Click(quick.SimpleButton1)
                            Return True
                        End Function)
        Ui.Do(Sub()
                  pos.ChkQuickCust.Checked = True
                  Click(pos.SimpleButton1)
              End Sub, 60)
        Assert.Equal(_CompanyState, CStr(Db.Scalar("select [State] from Business where [Business Name] = 'Ravi' and [Company Code] = " & _CompanyCode)))
        Assert.Equal("9876543210", CStr(Db.Scalar("select Mobile from Business where [Business Name] = 'Ravi'")))
        Assert.Contains("Ravi", Ui.Get(Function() pos.DrateNex_OfficeDataSet.Business.Select(Function(b) CStr(b("Business Name"))).ToList()))
    End Sub

    ' "DISCOUNT" asks the amount in its flyout; the bill's net is the total less the discount.
    <Fact>
    Public Sub GiveABillDiscount()
        Dim pos = OpenCounter()
        Ui.Handlers.Add(Function(f)
                            Dim ask = f.Controls.OfType(Of ItemQuantity)().FirstOrDefault()
                            If ask Is Nothing Then Return False
                            ask.TextEdit1.Text = "5"
                            Click(ask.SimpleButton1)
                            Return True
                        End Function)
        Ui.Do(Sub()
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  Assert.Equal("35", pos.LabelControl10.Text)
                  Click(pos.SimpleButton5)
                  Assert.Equal("5.00", pos.LabelControl12.Text)
                  Assert.Equal("30", pos.LabelControl10.Text)
              End Sub)
    End Sub

    ' The search box narrows the item tiles to the names with the typed text; emptied, it shows them all.
    <Fact>
    Public Sub SearchTheItemsByName()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  pos.TextEdit1.Text = "Samo"
                  Assert.Equal(1, pos.TileView1.DataRowCount)
                  Assert.Equal("Samosa", CStr(pos.TileView1.GetRowCellValue(0, "Item Name")))
                  pos.TextEdit1.Text = ""
                  Assert.Equal(2, pos.TileView1.DataRowCount)
              End Sub)
    End Sub

    ' An item past its expiry date is still added to the bill, with a warning.
    <Fact>
    Public Sub AddAnExpiredItem()
        SeedItems()
        Db.Scalar("update [Item] set ExpireDate = '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & "' where [Item Name] = 'Tea'")
        Try
            Dim pos = OpenCounter()
            Ui.Do(Sub()
                      Tap(pos.TileView1, Enumerable.Range(0, pos.TileView1.DataRowCount).Single(Function(r) CStr(pos.TileView1.GetRowCellValue(r, "Item Name")) = "Tea"))
                      Assert.Equal(1, pos.GridView5.DataRowCount)
                  End Sub)
            Assert.Contains(Ui.Messages, Function(m) m.Contains("item date has been expired"))
        Finally
            Db.Scalar("update [Item] set ExpireDate = null where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' A line taken for a customer of another state is charged CGST and SGST once a customer of the
    ' company's state is picked instead.
    <Fact>
    Public Sub PickACustomerOfTheSameStateAfterOneOfAnother()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set IGST = 18, CGST = 9, SGST = 9 where [Item Name] = 'Tea'")
        Db.Scalar("insert into Business ([Business Name], [User Name], [State], [Company Code]) values ('Far Traders', 'x', 'Elsewhere', " & _CompanyCode & ")")
        Try
            Dim pos = OpenCounter()
            Dim far = CInt(Db.Scalar("select max(id) from Business where [Business Name] = 'Far Traders'"))
            Dim visitor = CInt(Db.Scalar("select id from Business where [Business Name] = 'Visitor'"))
            Ui.Do(Sub()
                      pos.LookUpEdit1.EditValue = far
                      Tap(pos.TileView1, Enumerable.Range(0, pos.TileView1.DataRowCount).Single(Function(r) CStr(pos.TileView1.GetRowCellValue(r, "Item Name")) = "Tea"))
                      pos.LookUpEdit1.EditValue = visitor
                      Assert.Equal(1, pos.GridView5.DataRowCount)
                      Assert.Equal(0.0, CDbl(pos.GridView5.GetRowCellValue(0, pos.colIGST)))
                      Assert.Equal(1.8, CDbl(pos.GridView5.GetRowCellValue(0, pos.colCGSTAmt_)), 2)
                  End Sub, 60)
        Finally
            Db.Scalar("update [Item] set IGST = 0, CGST = 0, SGST = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' A customer picked for the bill gives it his GST number and role, also after another customer of the
    ' same state.
    <Fact>
    Public Sub PickACustomerOfTheSameState()
        Dim pos = OpenCounter()
        Dim tins As New Dictionary(Of Integer, String)
        For Each name In {"Mehta Stores", "Shah Traders"}
            Dim tin = "27AAAPM" & tins.Count & "234A1Z5"
            Db.Scalar("insert into Business ([Business Name], [User Name], [State], [Role], [GST Tin], [Company Code]) values ('" & name & "', 'x', '" & _CompanyState & "', 'Business', '" & tin & "', " & _CompanyCode & ")")
            tins(CInt(Db.Scalar("select max(id) from Business"))) = tin
        Next
        Ui.Do(Sub()
                  pos.BusinessTableAdapter.Fill(pos.DrateNex_OfficeDataSet.Business, _CompanyCode)
                  For Each customer In tins
                      pos.LookUpEdit1.EditValue = customer.Key
                      Assert.Equal(customer.Value, CStr(GetCurrentRowValueViaBinding(pos.SaleInvoiceBindingSource, "GST Tin")))
                      Assert.Equal("Business", CStr(GetCurrentRowValueViaBinding(pos.SaleInvoiceBindingSource, "Role")))
                  Next
              End Sub)
    End Sub

    ' With a price category on, a tile of the second layout bills the item at the category's price.
    <Fact>
    Public Sub BillAtTheCategoryPriceOnTheSecondLayout()
        Session.SignInAsAdmin()
        SeedItems()
        Dim tea = CInt(Db.Scalar("select id from [Item] where [Item Name] = 'Tea'"))
        Db.Scalar("insert into Multi_PriceMaster (Item_ID, Category_ID, Price, Compny_ID) values (" & tea & ", 7, 25, " & _CompanyCode & ")")
        Try
            Dim pos = OpenCounter()
            Ui.Do(Sub()
                      pos.CmbLayout.SelectedIndex = 1
                      pos.LookUpEdit2.EditValue = 7
                      pos.CheckEdit1.Checked = True
                      Tap(pos.TileView3, Enumerable.Range(0, pos.TileView3.DataRowCount).Single(Function(r) CInt(pos.TileView3.GetRowCellValue(r, pos.TileViewColumn1)) = tea))
                      Assert.Equal("25.00", pos.LabelControl8.Text)
                  End Sub)
        Finally
            Db.Scalar("delete from Multi_PriceMaster")
        End Try
    End Sub

    ' "Reset Kot No" sets the company's KOT number back to 0 and drops its parked orders and KOTs.
    <Fact>
    Public Sub ResetTheKotNumber()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Assert.NotEqual(0, CInt(Db.Scalar("select count(*) from Park")))
        Ui.Do(Sub() Click(pos.SimpleButton24))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Kot_Entry")))
        Assert.Equal(0, CInt(Db.Scalar("select Kot_No from Company where id = " & _CompanyCode)))
        Assert.Equal("0", Ui.Get(Function() pos.lblKotNo.Text))
    End Sub

    ' Taps the two items (Tea, Samosa) and sends the order to the kitchen as a pick-up.
    Private Sub OrderTwoItems(pos As frmPOSMain)
        Ui.Do(Sub()
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  pos.CmbOrderType.SelectedIndex = 1
                  pos.CmbCaptain.EditValue = CInt(_UserName)
                  Click(pos.SimpleButton3)
              End Sub)
    End Sub

    ' "Order" writes the KOT with its lines and parks the bill; the screen is cleared.
    <Fact>
    Public Sub SendAnOrderToTheKitchen()
        Dim pos = OpenCounter()
        Dim before = CInt(Db.Scalar("select count(*) from Park"))
        ' the kitchen printer set up in its master keeps it: the Kitchen queue
        File.WriteAllText(Application.StartupPath & "\KitchenPrinter.txt", "Kitchen")
        Dim pdfs = PdfsIn("PDF/Kitchen")
        OrderTwoItems(pos)
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from Park")))
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Assert.Equal(35.0, CDbl(Db.Scalar("select top 1 [Grand Total] from Park order by id desc")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Park_List where [Invoice Code] = " & park & "")))
        Assert.Equal("Pending", CStr(Db.Scalar("select top 1 Status from Kot_Entry order by id desc")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Kot_EntryList where [Invoice Code] = " & park & "")))
        Assert.Equal(0, Ui.Get(Function() pos.GridView5.DataRowCount))
        ' the kitchen ticket of the order lists both items
        Dim ticket = Shown(New POS_KitchenPrint(park, CInt(Db.Scalar("select top 1 Kot_No from Park_List order by id desc"))))
        Assert.Contains("Tea", ticket)
        Assert.Contains("Samosa", ticket)
        ' and it was printed on the Kitchen queue
        Assert.Contains("Samosa", Printed("PDF/Kitchen", pdfs, "Tea"))
    End Sub

    ' An order whose second line has no MRP fails to save, and leaves no KOT header and no KOT line.
    <Fact>
    Public Sub AFailedOrderLeavesNoKot()
        Dim pos = OpenCounter()
        Dim kots = CInt(Db.Scalar("select count(*) from Kot_Entry"))
        Dim lines = CInt(Db.Scalar("select count(*) from Kot_EntryList"))
        OrderWithALineWithoutMrp(pos)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.Equal(kots, CInt(Db.Scalar("select count(*) from Kot_Entry")))
        Assert.Equal(lines, CInt(Db.Scalar("select count(*) from Kot_EntryList")))
    End Sub

    ' Without the Setting folder the failed order is still logged there and shown.
    <Fact>
    Public Sub AFailedOrderIsShownWithoutTheSettingFolder()
        Dim pos = OpenCounter()
        Dim setting = Path.Combine(Application.StartupPath, "Setting")
        If Directory.Exists(setting) Then Directory.Delete(setting, True)
        OrderWithALineWithoutMrp(pos)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.Contains("Pos Save Park 2", File.ReadAllText(Path.Combine(setting, "log.txt")))
    End Sub

    ' Taps the two items, empties the MRP of the second line and sends the order to the kitchen.
    Private Sub OrderWithALineWithoutMrp(pos As frmPOSMain)
        Ui.Do(Sub()
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  pos.GridView5.SetRowCellValue(1, pos.colWithoutGSTRate_New, DBNull.Value)
                  pos.CmbOrderType.SelectedIndex = 1
                  pos.CmbCaptain.EditValue = CInt(_UserName)
                  Click(pos.SimpleButton3)
              End Sub)
    End Sub

    ' The parked order is unparked from "View Order": its lines and total are back on the bill.
    <Fact>
    Public Sub UnparkAnOrder()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Ui.Do(Sub()
                  Assert.Equal(2, pos.GridView5.DataRowCount)
                  Assert.Equal("35", pos.LabelControl10.Text)
              End Sub)
    End Sub

    ' Another company's parked order of the same number does not join the unparked bill.
    <Fact>
    Public Sub UnparkOnlyThisCompanysLines()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Db.Scalar("insert into Park_List (Item, [Type], [HSN/SAC], [1/Rate], [1/Discount], [Total Discount], [Taxable Values], CGST, [CGST Amt.], SGST, [SGST Amt.], IGST, [IGST Amt.], CESS, [CESS Amt.], [Total Amt.], [Invoice Code], [Company Code], Quantity, Saving, mesure, Kot_No, Remark) " &
                  "select top 1 Item, [Type], [HSN/SAC], [1/Rate], [1/Discount], [Total Discount], [Taxable Values], CGST, [CGST Amt.], SGST, [SGST Amt.], IGST, [IGST Amt.], CESS, [CESS Amt.], [Total Amt.], [Invoice Code], [Company Code] + 1, Quantity, Saving, mesure, Kot_No, Remark from Park_List where [Invoice Code] = " & park)
        Unpark(pos)
        Assert.Equal(2, Ui.Get(Function() pos.GridView5.DataRowCount))
    End Sub

    ' Opens "View Order" and double-clicks the last parked order.
    Private Sub Unpark(pos As frmPOSMain)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Ui.Do(Sub()
                  Click(pos.SimpleButton17)
                  Assert.True(pos.GridView4.DataRowCount > 0)
                  For r = 0 To pos.GridView4.DataRowCount - 1
                      If CStr(pos.GridView4.GetRowCellValue(r, pos.colInvoiceID)) = park Then pos.GridView4.FocusedRowHandle = r
                  Next
                  pos.RepUnPark.GetType().GetMethod("RaiseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pos.RepUnPark, {pos.GridControl3, EventArgs.Empty})
              End Sub)
    End Sub

    ' The Delete cell of a parked order in "View Order" (its in-cell button, double-clicked) drops the park and its lines.
    <Fact>
    Public Sub DeleteAParkedOrder()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        DeleteParked(pos, park)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park where [Invoice ID] = '" & park & "'")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park_List where [Invoice Code] = " & park)))
    End Sub

    ' Another company's parked order of the same number keeps its line when this one is deleted.
    <Fact>
    Public Sub DeleteAParkedOrderKeepsAnotherCompanysLines()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Db.Scalar("insert into Park_List (Item, Quantity, [Invoice Code], [Company Code]) values ('1', 1, " & park & ", " & (_CompanyCode + 1) & ")")
        DeleteParked(pos, park)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Park_List where [Invoice Code] = " & park)))
    End Sub

    ' Opens "View Order" and double-clicks the Delete cell of the parked order.
    Private Sub DeleteParked(pos As frmPOSMain, park As String)
        Ui.Do(Sub()
                  Click(pos.SimpleButton17)
                  pos.GridView4.FocusedRowHandle = Enumerable.Range(0, pos.GridView4.DataRowCount).First(Function(r) CStr(pos.GridView4.GetRowCellValue(r, pos.colInvoiceID)) = park)
                  pos.GridView4.FocusedColumn = pos.GridColumn19
                  pos.GridView4.ShowEditor()
                  Dim cell = Editors(pos.GridControl3).Single()
                  cell.GetType().GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cell, {EventArgs.Empty})
              End Sub)
    End Sub

    ' The editors open in a grid.
    Private Shared Function Editors(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(k) If(TypeOf k Is DevExpress.XtraEditors.BaseEdit, {k}, Editors(k)))
    End Function

    ' "View Table" picks the table T1; its order is parked on the table, which turns "Running Table";
    ' picking T1 again brings the order back on the bill.
    <Fact>
    Public Sub OrderForATable()
        Session.SignInAsAdmin()
        Db.Scalar("insert into Table_Master (Table_Name, [Type], Capacity, Company_ID) values ('T1', 'Blank Table', 4, " & _CompanyCode & ")")
        Dim table = CInt(Db.Scalar("select max(Table_ID) from Table_Master"))
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        Ui.Handlers.Add(Function(f)
                            Dim pick = TryCast(f, FrmTableDisplay)
                            If pick Is Nothing Then Return False
                            Tap(pick.TileView6, Enumerable.Range(0, pick.TileView6.DataRowCount).First(Function(r) CInt(pick.TileView6.GetRowCellValue(r, pick.colTable_ID)) = table))
                            Return True
                        End Function)
        Ui.Do(Sub()
                  Click(pos.SimpleButton25)
                  Assert.Equal(table, CInt(pos.cmdTable.EditValue))
                  Tap(pos.TileView1, 0)
                  Tap(pos.TileView1, 1)
                  pos.CmbOrderType.Text = "Table"
                  Click(pos.SimpleButton3)
                  Assert.Equal(0, pos.GridView5.DataRowCount)
              End Sub, 60)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Park where Table_ID = " & table)))
        Assert.Equal("Running Table", CStr(Db.Scalar("select [Type] from Table_Master where Table_ID = " & table)))
        Ui.Do(Sub()
                  Click(pos.SimpleButton25)
                  Assert.Equal(2, pos.GridView5.DataRowCount)
              End Sub, 60)
    End Sub

    ' The unparked order is printed as a paid bill: a Sale Invoice with its lines, the park gone, the
    ' bill printed on the default printer (the PDF queue).
    <Fact>
    Public Sub PrintAnUnparkedBill()
        Dim pos = OpenCounter()
        Dim before = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Dim pdfs = PdfsIn("PDF")
        Dim park = PayABill(pos, print:=True)
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
        Assert.Equal(35.0, CDbl(Db.Scalar("select top 1 [Grand Total] from [Sale Invoice] order by id desc")))
        Assert.Equal("Paid", CStr(Db.Scalar("select top 1 Ispaid from [Sale Invoice] order by id desc")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park where [Invoice ID] = '" & park & "'")))
        ' the bill was printed on the default queue
        Dim bill = Printed("PDF", pdfs, "Samosa")
        Assert.Contains("Tea", bill)
        Assert.Contains("35.00", bill)
    End Sub

    ' Orders the two items, unparks the order and saves it as a bill paid in cash (or left unpaid), with
    ' "No Print" on unless it is printed directly; gives the parked order's id.
    Private Function PayABill(pos As frmPOSMain, Optional paid As Boolean = True, Optional print As Boolean = False) As String
        OrderTwoItems(pos)
        Unpark(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Ui.Do(Sub()
                  pos.ChkPayOption.Checked = False
                  pos.ChkISPaid.Checked = paid
                  pos.ChkNoPrint.Checked = Not print
                  pos.ChkDirectPrint.Checked = print
                  Click(pos.SimpleButton2)
                  ' the options are kept in the registry: back to no printing for the next screens
                  pos.ChkDirectPrint.Checked = False
                  pos.ChkNoPrint.Checked = True
              End Sub)
        Return park
    End Function

    ' With the sale prefix changed from INV to INVOICE/ after the bill INV00001, "Print" (pay option
    ' off) fails to number the bill: the failure is shown, and a customer picked next still gives
    ' the bill his GST number.
    <Fact>
    Public Sub AFailedBillIsShown()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Db.Scalar("insert into Business ([Business Name], [User Name], [State], [Role], [GST Tin], [Company Code]) values ('Joshi Foods', 'x', '" & _CompanyState & "', 'Business', '27AAAPJ1234A1Z5', " & _CompanyCode & ")")
        Dim customer = CInt(Db.Scalar("select max(id) from Business"))
        Db.Scalar("insert into [Sale Invoice] ([Invoice ID], [Company Code]) values ('INV00001', " & _CompanyCode & ")")
        Dim prefix = _NewSalePrefix
        _NewSalePrefix = "INVOICE/"
        Try
            Ui.Do(Sub()
                      pos.ChkPayOption.Checked = False
                      pos.ChkISPaid.Checked = True
                      pos.ChkNoPrint.Checked = True
                      Click(pos.SimpleButton2)
                      pos.BusinessTableAdapter.Fill(pos.DrateNex_OfficeDataSet.Business, _CompanyCode)
                      pos.LookUpEdit1.EditValue = customer
                      Assert.Equal("27AAAPJ1234A1Z5", CStr(GetCurrentRowValueViaBinding(pos.SaleInvoiceBindingSource, "GST Tin")))
                  End Sub)
            Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Finally
            _NewSalePrefix = prefix
            Db.Scalar("delete from [Sale Invoice] where [Invoice ID] = 'INV00001' and [Grand Total] is null")
        End Try
    End Sub

    ' With the bill layout chosen in the POS settings, "Last Billing Record" lists today's bills;
    ' "Print" prints the unpaid bill again, on the default printer, and its pay button settles it in cash.
    <Fact>
    Public Sub ReprintAndSettleALastBill()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        PayABill(pos, False)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Dim pdfs = PdfsIn("PDF")
        Dim listed As New List(Of String)
        Dim settling = False
        Ui.Handlers.Add(Function(f)
                            Dim record = TryCast(f, FrmSaleRecord_Print)
                            ' the bills are listed by a background load once the window shows
                            If record Is Nothing OrElse record.GridView1.DataRowCount = 0 Then Return False
                            For r = 0 To record.GridView1.DataRowCount - 1
                                listed.Add(CStr(record.GridView1.GetRowCellValue(r, record.colInvoiceID)))
                            Next
                            record.GridView1.FocusedRowHandle = listed.IndexOf(invoice)
                            Click(record.SimpleButton2)
                            Press(record.RepositoryItemButtonEdit1)
                            settling = record.Panel2.Visible
                            Click(record.SimpleButton15)
                            record.Close()
                            Return True
                        End Function)
        Ui.Do(Sub()
                  pos.RadioGroup1.SelectedIndex = 1
                  Click(pos.SimpleButton8)
              End Sub)
        Assert.Contains(invoice, listed)
        Assert.True(settling)
        Assert.Contains("Samosa", Printed("PDF", pdfs, "Tea"))
        Assert.Equal("Paid", CStr(Db.Scalar("select Ispaid from [Sale Invoice] where [Invoice ID] = '" & invoice & "'")))
        Assert.Equal("Cash", CStr(Db.Scalar("select PayType from Payment_Option where Invoice_ID = '" & invoice & "'")))
    End Sub

    ' A layout picked in the LayOut list (the Down key picks the next one, as a pick from the drop-down
    ' does) shows the tile panel of that layout.
    <Fact>
    Public Sub TheLayoutPickedShowsItsTiles()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  pos.CmbLayout.SelectedIndex = 1
                  pos.CmbLayout.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pos.CmbLayout, {New KeyEventArgs(Keys.Down)})
                  Assert.Equal("LayOut3", pos.CmbLayout.Text)
                  Assert.True(pos.GridControl7.Visible)
                  Assert.False(pos.GridControl1.Visible)
              End Sub)
    End Sub

    ' The print template chosen under "Options" is the one the counter shows (each choice's first word
    ' beside its circle) and keeps at its next opening.
    <Fact>
    Public Sub ThePrintTemplateChosenIsKept()
        Ui.Do(Sub() setreg(_ProductName, "regposwiprint", "3"))
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  Assert.Equal(3, pos.RadioGroup1.SelectedIndex)
                  Assert.Equal("3", getreg(_ProductName, "regposwiprint"))
                  For Each b In pos.RadioGroup1.Controls(0).Controls.OfType(Of RadioButton)()
                      Assert.True(b.Width >= TextRenderer.MeasureText(b.Text.Split(" "c)(0), b.Font).Width + 16, b.Text & " is cut")
                  Next
              End Sub)
    End Sub

    ' "Last Billing Record" searched by the bill number lists that bill alone; "Cash -> Wallet" turns
    ' its cash payment and receipt into wallet ones and takes the cash off the counter; "Wallet -> Cash" back.
    ' Two bills are paid on the one screen: the second is a bill of its own.
    <Fact>
    Public Sub ConvertALastBillsPayment()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        PayABill(pos)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        PayABill(pos)
        Dim listed As New List(Of String)
        Dim converted As New List(Of String)
        Ui.Handlers.Add(Function(f)
                            Dim record = TryCast(f, FrmSaleRecord_Print)
                            ' the bills are listed by a background load once the window shows
                            If record Is Nothing OrElse record.GridView1.DataRowCount = 0 Then Return False
                            If listed.Count > 0 Then Return True
                            record.TextEdit1.Text = invoice
                            Click(record.SimpleButton1)
                            For r = 0 To record.GridView1.DataRowCount - 1
                                listed.Add(CStr(record.GridView1.GetRowCellValue(r, record.colInvoiceID)))
                            Next
                            record.GridView1.FocusedRowHandle = 0
                            ' Converted from the window's own loop: the message each conversion shows is answered by the next tick.
                            record.BeginInvoke(New Action(Sub()
                                                              For Each way In {"Cash -> Wallet", "Wallet -> Cash"}
                                                                  record.CmbLayout.Text = way
                                                                  Click(record.SimpleButton5)
                                                                  converted.Add(Db.Scalar("select PayType from Payment_Option where Invoice_ID = '" & invoice & "'") & "|" &
                                                                                Db.Scalar("select top 1 [Payment Method] from Receipt where Invoice_No = '" & invoice & "' order by id desc"))
                                                              Next
                                                              record.Close()
                                                          End Sub))
                            Return True
                        End Function)
        Ui.Do(Sub() Click(pos.SimpleButton8))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from [Sale Invoice] where [Invoice ID] >= '" & invoice & "'")))
        Assert.Equal({invoice}, listed)
        Assert.Equal({"WALLET|WALLET", "CASH|CASH"}, converted)
        Dim counter = "select Amount from Staff_Master where Doc_No = '" & invoice & "' and Remark = "
        Assert.Equal(35.0, CDbl(Db.Scalar(counter & "'Cash To Wallet' and Cr_Dr = 'DR'")))
        Assert.Equal(35.0, CDbl(Db.Scalar(counter & "'Wallet To Cash' and Cr_Dr = 'CR'")))
    End Sub

    ' "Cash -> Wallet" while another counter's save holds the bill's payment can't save it: the failure
    ' is shown, not given as a success.
    <Fact>
    Public Sub AConversionToWalletThatCannotSaveIsShown()
        ConvertWhileHeld("Cash -> Wallet")
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Convert to Cash to Wallet"))
    End Sub

    ' "Wallet -> Cash" of a bill turned to wallet, while another counter's save holds its payment: the
    ' failure is shown, not given as a success.
    <Fact>
    Public Sub AConversionToCashThatCannotSaveIsShown()
        ConvertWhileHeld("Cash -> Wallet", "Wallet -> Cash")
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Convert to Wallet To Cash"))
    End Sub

    ' Pays a bill in cash and converts it on "Last Billing Record" the given ways, the last one while
    ' another counter's open save holds the bill's payment row.
    Private Sub ConvertWhileHeld(ParamArray ways As String())
        Ui.Do(Sub() setreg(_ProductName, "regposwiprint", "1"))
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        PayABill(pos)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Dim converting = False
        Ui.Handlers.Add(Function(f)
                            Dim record = TryCast(f, FrmSaleRecord_Print)
                            If record Is Nothing OrElse record.GridView1.DataRowCount = 0 Then Return False
                            If converting Then Return True
                            converting = True
                            record.TextEdit1.Text = invoice
                            Click(record.SimpleButton1)
                            record.GridView1.FocusedRowHandle = 0
                            record.BeginInvoke(New Action(Sub()
                                                              For Each way In ways
                                                                  record.CmbLayout.Text = way
                                                                  If way IsNot ways.Last Then Click(record.SimpleButton5) : Continue For
                                                                  Using other As New SqlClient.SqlConnection(Db.ConnectionString)
                                                                      other.Open()
                                                                      Using save = other.BeginTransaction()
                                                                          Dim hold As New SqlClient.SqlCommand("update Payment_Option set Detail = Detail where Invoice_ID = @invoice", other, save)
                                                                          hold.Parameters.AddWithValue("@invoice", invoice)
                                                                          hold.ExecuteNonQuery()
                                                                          Click(record.SimpleButton5)
                                                                      End Using
                                                                  End Using
                                                              Next
                                                              record.Close()
                                                          End Sub))
                            Return True
                        End Function)
        Ui.Do(Sub() Click(pos.SimpleButton8), 150)
    End Sub

    ' "Report" lists the user's cash rows of the counter: the shift's opening and the bill's cash.
    <Fact>
    Public Sub ShowMyShiftReport()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        PayABill(pos)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Dim rows As New List(Of String)
        Ui.Handlers.Add(Function(f)
                            Dim report = TryCast(f, StaffMasterRpt_Pos)
                            ' the rows are loaded by a background load once the window shows
                            If report Is Nothing OrElse report.GridView1.DataRowCount = 0 Then Return False
                            For r = 0 To report.GridView1.DataRowCount - 1
                                rows.Add(report.GridView1.GetRowCellValue(r, report.colType) & "|" & report.GridView1.GetRowCellValue(r, report.colDoc_No) & "|" & CDbl(report.GridView1.GetRowCellValue(r, report.colAmount)))
                            Next
                            report.Close()
                            Return True
                        End Function)
        Ui.Do(Sub() Press(pos.BarButtonItem2))
        Assert.Equal(CInt(Db.Scalar("select count(*) from Staff_Master where UserName = '" & _UserName & "' and Company_Code = " & _CompanyCode)), rows.Count)
        Assert.Contains(rows, Function(r) r.StartsWith("Opening|"))
        Assert.Contains("BUY|" & invoice & "|35", rows)
    End Sub

    ' With the payment option on, "Print" opens the payment panel; 20 in cash and 15 by cheque make
    ' the bill's 35 and "Submit" saves the sale with one payment row for each.
    <Fact>
    Public Sub SplitThePayment()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Dim before = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Ui.Do(Sub()
                  pos.ChkPayOption.Checked = True
                  pos.ChkISPaid.Checked = True
                  pos.ChkNoPrint.Checked = True
                  Click(pos.SimpleButton2)
                  Assert.True(pos.PnlPaymentOption.Visible)
                  Click(pos.btn_Cash)
                  pos.txtAmount.Text = "20"
                  Click(pos.btn_ok)
                  Click(pos.btn_Cheque)
                  pos.txtAmount.Text = "15"
                  pos.cmbBank.Text = "State Bank"
                  Click(pos.btn_ok)
                  Assert.Equal(2, pos.GridView6.DataRowCount)
                  Click(pos.SimpleButton15)
              End Sub)
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Assert.Equal(35.0, CDbl(Db.Scalar("select sum(Amount) from Payment_Option where Invoice_ID = '" & invoice & "'")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Payment_Option where Invoice_ID = '" & invoice & "'")))
        ' the option is kept in the registry: back to the default for the next screens
        Ui.Do(Sub() pos.ChkPayOption.Checked = False)
    End Sub

    ' A bill of 35 paid as 0.1, 32.2 and 2.7 is paid to the cent (the sum in Double is
    ' 35.00000000000001): "Submit" saves the sale and says no "Amount Not Same".
    <Fact>
    Public Sub PayInCentsThatAddUpToTheBill()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Dim before = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Ui.Do(Sub()
                  pos.ChkPayOption.Checked = True
                  pos.ChkISPaid.Checked = True
                  pos.ChkNoPrint.Checked = True
                  Click(pos.SimpleButton2)
                  For Each amount In {"0.1", "32.2", "2.7"}
                      Click(pos.btn_Cash)
                      pos.txtAmount.Text = amount
                      Click(pos.btn_ok)
                  Next
                  Click(pos.SimpleButton15)
                  pos.ChkPayOption.Checked = False
              End Sub)
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Amount Not Same"))
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
    End Sub

    ' A bill paid as 20 and then 15 in cash writes two cash rows in the counter's cash, the second
    ' numbered after the first and opening with its closing.
    <Fact>
    Public Sub TwoCashPaymentsFollowEachOther()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Ui.Do(Sub()
                  pos.ChkPayOption.Checked = True
                  pos.ChkISPaid.Checked = True
                  pos.ChkNoPrint.Checked = True
                  Click(pos.SimpleButton2)
                  For Each amount In {"20", "15"}
                      Click(pos.btn_Cash)
                      pos.txtAmount.Text = amount
                      Click(pos.btn_ok)
                  Next
                  Click(pos.SimpleButton15)
                  pos.ChkPayOption.Checked = False
              End Sub)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Dim row = "from Staff_Master where Doc_No = '" & invoice & "' and Amount = "
        Assert.Equal(CInt(Db.Scalar("select Sr_No " & row & "20")) + 1, CInt(Db.Scalar("select Sr_No " & row & "15")))
        Assert.Equal(CDbl(Db.Scalar("select Closing_Amount " & row & "20")), CDbl(Db.Scalar("select Opening_Amount " & row & "15")))
    End Sub

    ' A bill of the customer Visitor paid as 20 in cash and 15 by cheque: the sale takes 35 off the
    ' customer's balance of 100, and each payment adds to the balance the one before it left.
    <Fact>
    Public Sub TwoPaymentsOfACustomerFollowEachOther()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Dim customer = CInt(Db.Scalar("select top 1 id from Business where [Business Name] = 'Visitor'"))
        Ui.Do(Sub() pos.LookUpEdit1.EditValue = customer)
        Dim opening As New Business_Balance_Ledger With {.Date = Now, .Type = "Opening", .Doc_No = "Not Available", .Company_Code = _CompanyCode, .Identy = customer, .Credit = 0, .Closing_Balance = 100}
        Dim dc As New DataClasses1DataContext
        dc.Business_Balance_Ledgers.InsertOnSubmit(opening)
        dc.SubmitChanges()
        Ui.Do(Sub()
                  pos.ChkPayOption.Checked = True
                  pos.ChkISPaid.Checked = True
                  pos.ChkNoPrint.Checked = True
                  Click(pos.SimpleButton2)
                  Click(pos.btn_Cash)
                  pos.txtAmount.Text = "20"
                  Click(pos.btn_ok)
                  Click(pos.btn_Cheque)
                  pos.txtAmount.Text = "15"
                  pos.cmbBank.Text = "State Bank"
                  Click(pos.btn_ok)
                  Click(pos.SimpleButton15)
                  pos.ChkPayOption.Checked = False
              End Sub)
        Dim balances = From l In New DataClasses1DataContext().Business_Balance_Ledgers Where l.Identy = customer And l.id >= opening.id Order By l.id Select CDbl(l.Closing_Balance)
        Assert.Equal({100.0, 65.0, 85.0, 100.0}, balances.ToArray())
    End Sub

    ' A cash sale at a counter where the user has no cash row yet: a bill paid in cash still writes its cash row,
    ' opening at 0.
    <Fact>
    Public Sub PayCashAtACounterWithoutCashRows()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Dim counter = GblCounterName
        GblCounterName = "Counter 8"
        Try
            Ui.Do(Sub()
                      pos.ChkPayOption.Checked = True
                      pos.ChkISPaid.Checked = True
                      pos.ChkNoPrint.Checked = True
                      Click(pos.SimpleButton2)
                      Click(pos.btn_Cash)
                      pos.txtAmount.Text = "35"
                      Click(pos.btn_ok)
                      Click(pos.SimpleButton15)
                      pos.ChkPayOption.Checked = False
                  End Sub)
        Finally
            GblCounterName = counter
        End Try
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Staff_Master where Type = 'BUY' and Doc_No = '" & invoice & "' and Opening_Amount = 0 and Closing_Amount = 35")))
    End Sub

    ' The same with the pay option off: a cash bill taken with "Print" at a counter where the user
    ' has no cash row yet writes its cash row, opening at 0.
    <Fact>
    Public Sub TakeACashBillAtACounterWithoutCashRows()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Unpark(pos)
        Dim rows = "select count(*) from Staff_Master where Type = 'BUY' and Opening_Amount = 0 and Closing_Amount = 35"
        Dim before = CInt(Db.Scalar(rows))
        Dim counter = GblCounterName
        GblCounterName = "Counter 7"
        Try
            Ui.Do(Sub()
                      pos.ChkPayOption.Checked = False
                      pos.ChkISPaid.Checked = True
                      pos.ChkNoPrint.Checked = True
                      Click(pos.SimpleButton2)
                  End Sub)
        Finally
            GblCounterName = counter
        End Try
        Assert.Equal(before + 1, CInt(Db.Scalar(rows)))
    End Sub

    ' "Staff Manage" keeps the counter's cash: a deposit of 100 and a withdrawal of 30 move the
    ' closing cash by 70; an adjustment with a wrong adjust password is refused and adds no row.
    <Fact>
    Public Sub MoveCounterCash()
        Dim pos = OpenCounter()
        Dim last = "select top 1 Closing_Amount from Staff_Master where UserName = '" & _UserName & "' and Billing_Counter = '" & GblCounterName & "' order by ID desc"
        Dim start = CDbl(Db.Scalar(last))
        Dim rows = CInt(Db.Scalar("select count(*) from Staff_Master"))
        Ui.Do(Sub()
                  Press(pos.BarButtonItem3)
                  Assert.True(pos.PnlStaffManage.Visible)
                  For Each move In {New With {.Type = "Deposit", .Amount = "100"}, New With {.Type = "WithDraw", .Amount = "30"}}
                      pos.ComboBoxEdit1.Text = move.Type
                      pos.TextEdit3.Text = move.Amount
                      Click(pos.SimpleButton18)
                  Next
              End Sub)
        Assert.Equal(start + 70, CDbl(Db.Scalar(last)))
        Assert.Equal(rows + 2, CInt(Db.Scalar("select count(*) from Staff_Master")))
        Ui.Do(Sub()
                  pos.ComboBoxEdit1.Text = "Adjust"
                  pos.TextEdit3.Text = "5"
                  pos.txtPassword.Text = "not the password"
                  Click(pos.SimpleButton18)
              End Sub)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Password is incorrect!"))
        Assert.Equal(rows + 2, CInt(Db.Scalar("select count(*) from Staff_Master")))
    End Sub

    ' Opens the kitchen display as the start does in mode K: frmHandlerKot holds FrmKotMain.
    Private Function OpenKitchen() As FrmKotMain
        Return Ui.Get(Function()
                          Dim handler As New frmHandlerKot()
                          handler.Show()
                          Return handler.Controls.OfType(Of FrmKotMain)().Single()
                      End Function)
    End Function

    ' A press on the button of a grid's in-cell button editor.
    Private Shared Sub Press(item As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit)
        item.GetType().GetMethod("RaiseButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {item, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(item.Buttons(0))})
    End Sub

    ' A click on a ribbon or bar item, as its link raises it.
    Private Shared Sub Press(item As DevExpress.XtraBars.BarItem)
        EditorsTests.ClickItem(item)
    End Sub

    ' The kitchen lists the order's pending lines; "+1" makes Tea ready, "Kot N Complate" completes
    ' the KOT with all its lines, and the pending list no longer shows it.
    <Fact>
    Public Sub CompleteAKotInTheKitchen()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Dim kot = OpenKitchen()
        Ui.Do(Sub()
                  Dim mine = Enumerable.Range(0, kot.GridView2.DataRowCount).Where(Function(r) CStr(kot.GridView2.GetRowCellValue(r, kot.colInvoiceID)) = park).ToList()
                  Assert.Equal(2, mine.Count)
                  kot.GridView2.FocusedRowHandle = mine.First(Function(r) CStr(kot.GridView2.GetRowCellValue(r, kot.colItemName)) = "Tea")
                  Press(kot.RepositoryItemButtonEdit5)
              End Sub)
        Assert.Equal("Ready", CStr(Db.Scalar("select k.Status from Kot_EntryList k join Item i on i.id = k.Item where i.[Item Name] = 'Tea' and k.[Invoice Code] = " & park)))
        Assert.Equal("Pending", CStr(Db.Scalar("select Status from Kot_Entry where [Invoice ID] = '" & park & "'")))
        Ui.Do(Sub() Click(kot.SimpleButton9))
        Assert.Equal("Complate", CStr(Db.Scalar("select Status from Kot_Entry where [Invoice ID] = '" & park & "'")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Kot_EntryList where Status <> 'Ready' and [Invoice Code] = " & park)))
        Assert.Equal(0, Ui.Get(Function() Enumerable.Range(0, kot.GridView2.DataRowCount).Count(Function(r) CStr(kot.GridView2.GetRowCellValue(r, kot.colInvoiceID)) = park)))
    End Sub

    ' A completed KOT, reopened by Minus on a line in the "Complate" list or by "Kot N Pending", is listed as
    ' pending with no end time, nor have its lines one.
    <Fact>
    Public Sub ReopenAKotInTheKitchen()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Dim kot = OpenKitchen()
        Dim rows = Function() Enumerable.Range(0, kot.GridView2.DataRowCount).Where(Function(r) CStr(kot.GridView2.GetRowCellValue(r, kot.colInvoiceID)) = park).ToList()
        ' The KOT's button on its first line, then the list of the given status, searched.
        Dim toggle = Sub(status As String)
                         Ui.Do(Sub()
                                   kot.GridView2.FocusedRowHandle = rows().First()
                                   Click(kot.SimpleButton9)
                                   kot.CmbStauts.EditValue = status
                                   Click(kot.SimpleButton1)
                                   kot.GridView2.FocusedRowHandle = rows().First()
                               End Sub)
                     End Sub
        toggle("Complate")
        Ui.Do(Sub()
                  Press(kot.RepositoryItemButtonEdit6)
                  kot.CmbStauts.EditValue = "Pending"
                  Click(kot.SimpleButton1)
              End Sub)
        Assert.EndsWith("End Date ", Ui.Get(Function() CStr(kot.GridView2.GetRowCellValue(rows().First(), kot.ColKotNo))))
        Assert.Equal("", Ui.Get(Function() CStr(kot.GridView2.GetRowCellValue(rows().First(), kot.ColEnd_date))))
        toggle("Complate")
        toggle("Pending")
        Assert.Equal({"", ""}, Ui.Get(Function() rows().Select(Function(r) CStr(kot.GridView2.GetRowCellValue(r, kot.ColEnd_date))).ToArray()))
    End Sub

    ' "Pending Item Report" totals the items still to cook, ordered against done.
    <Fact>
    Public Sub ReportThePendingKotItems()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim kot = OpenKitchen()
        ' Child gives the report the icon of the main form, made first at the program's start.
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        Dim rows As New List(Of String)
        Ui.Handlers.Add(Function(f)
                            Dim report = TryCast(f, RptPendingKotItem)
                            If report Is Nothing Then Return False
                            For r = 0 To report.GridView1.DataRowCount - 1
                                rows.Add(report.GridView1.GetRowCellValue(r, report.colItemName) & "=" & CInt(report.GridView1.GetRowCellValue(r, report.colPending)))
                            Next
                            report.Close()
                            Return True
                        End Function)
        Ui.Do(Sub() Click(kot.SimpleButton2))
        Assert.Contains(rows, Function(r) r.StartsWith("Tea=") AndAlso CInt(r.Substring(4)) >= 1)
        Assert.Contains(rows, Function(r) r.StartsWith("Samosa=") AndAlso CInt(r.Substring(7)) >= 1)
    End Sub

    ' Opens the captain screen as the start does in mode C: frmHandlerCaptain first asks the table or
    ' order type (FrmTableDisplay, here "Pick Up", or the given table's tile), then holds FrmCaptain_Main.
    Private Function OpenCaptain(Optional table As Integer = 0) As FrmCaptain_Main
        Session.SignInAsAdmin()
        SeedItems()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        Ui.Handlers.Add(Function(f)
                            Dim pick = TryCast(f, FrmTableDisplay)
                            If pick Is Nothing Then Return False
                            If table = 0 Then
                                Click(pick.SimpleButton2)
                            Else
                                Tap(pick.TileView6, Enumerable.Range(0, pick.TileView6.DataRowCount).First(Function(r) CInt(pick.TileView6.GetRowCellValue(r, pick.colTable_ID)) = table))
                            End If
                            Return True
                        End Function)
        ' The captain's KOT ticket is printed and then always previewed: the preview is closed.
        Ui.Handlers.Add(Function(f)
                            If f.Text <> "Print Preview" Then Return False
                            f.Close()
                            Return True
                        End Function)
        Dim cap = Ui.Get(Function()
                             Dim handler As New frmHandlerCaptain()
                             handler.Show()
                             Return handler.Controls.OfType(Of FrmCaptain_Main)().Single()
                         End Function)
        ' Like the counter, the screen starts its first bill on its one-shot Timer1.
        While Ui.Get(Function() cap.Timer1.Enabled)
            Threading.Thread.Sleep(50)
        End While
        Return cap
    End Function

    ' Taps the two items on the captain screen and sends the order ("Order"); gives the KOT's order id.
    Private Function CaptainOrder(cap As FrmCaptain_Main) As String
        Ui.Do(Sub() Tap(cap.TileView1, 0), 60)
        Ui.Do(Sub() Tap(cap.TileView1, 1), 60)
        Assert.Equal(2, Ui.Get(Function() cap.GridView5.DataRowCount))
        Ui.Do(Sub() Click(cap.SimpleButton3), 60)
        Return CStr(Db.Scalar("select top 1 [Invoice ID] from Kot_Entry order by id desc"))
    End Function

    ' Taps the KOT tile of the order: its lines come back on the captain's bill.
    Private Sub OpenKot(cap As FrmCaptain_Main, order As String)
        Dim kotNo = CInt(Db.Scalar("select KotNo from Kot_Entry where [Invoice ID] = '" & order & "'"))
        Ui.Do(Sub()
                  Dim tile = Enumerable.Range(0, cap.TileView3.DataRowCount).First(Function(r) CInt(cap.TileView3.GetRowCellValue(r, "Kot_No")) = kotNo)
                  Tap(cap.TileView3, tile)
              End Sub)
    End Sub

    ' The captain's pick-up order of two tiles goes to the kitchen as a KOT with its lines
    ' and is parked; the screen shows the KOT among the order type's tiles.
    <Fact>
    Public Sub TakeACaptainOrder()
        Dim cap = OpenCaptain()
        Assert.Equal("Pick Up", Ui.Get(Function() cap.lbltype.Text))
        Dim before = CInt(Db.Scalar("select count(*) from Kot_Entry"))
        Dim order = CaptainOrder(cap)
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from Kot_Entry")))
        Dim kotNo = CInt(Db.Scalar("select KotNo from Kot_Entry where [Invoice ID] = '" & order & "'"))
        Assert.Equal("Pick Up", CStr(Db.Scalar("select OrderType from Kot_Entry where [Invoice ID] = '" & order & "'")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Kot_EntryList where [Invoice Code] = " & order)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Park where [Invoice ID] = '" & order & "'")))
        Assert.Equal(0, Ui.Get(Function() cap.GridView5.DataRowCount))
        Assert.Contains(kotNo, Ui.Get(Function() Enumerable.Range(0, cap.TileView3.DataRowCount).Select(Function(r) CInt(cap.TileView3.GetRowCellValue(r, "Kot_No"))).ToList()))
    End Sub

    ' A captain's order whose second line has no MRP fails to save, and leaves no KOT header and no KOT line.
    <Fact>
    Public Sub AFailedCaptainOrderLeavesNoKot()
        Dim cap = OpenCaptain()
        Dim kots = CInt(Db.Scalar("select count(*) from Kot_Entry"))
        Dim lines = CInt(Db.Scalar("select count(*) from Kot_EntryList"))
        CaptainOrderWithALineWithoutMrp(cap)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.Equal(kots, CInt(Db.Scalar("select count(*) from Kot_Entry")))
        Assert.Equal(lines, CInt(Db.Scalar("select count(*) from Kot_EntryList")))
    End Sub

    ' Without the Setting folder the captain's failed order is still logged there and shown.
    <Fact>
    Public Sub AFailedCaptainOrderIsShownWithoutTheSettingFolder()
        Dim cap = OpenCaptain()
        Dim setting = Path.Combine(Application.StartupPath, "Setting")
        If Directory.Exists(setting) Then Directory.Delete(setting, True)
        CaptainOrderWithALineWithoutMrp(cap)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("We encounter an error!"))
        Assert.Contains("Pos Save Park 2", File.ReadAllText(Path.Combine(setting, "log.txt")))
    End Sub

    ' Taps the two items on the captain screen, empties the MRP of the second line and sends the order.
    Private Sub CaptainOrderWithALineWithoutMrp(cap As FrmCaptain_Main)
        Ui.MessageAnswer = DialogResult.Cancel
        Ui.Do(Sub() Tap(cap.TileView1, 0), 60)
        Ui.Do(Sub() Tap(cap.TileView1, 1), 60)
        Ui.Do(Sub()
                  cap.GridView5.SetRowCellValue(1, cap.colWithoutGSTRate_New, DBNull.Value)
                  Click(cap.SimpleButton3)
              End Sub, 60)
    End Sub

    ' A weighed item (no scale here: its weight is typed, 0.5) is ordered at its weight and charged at its rate
    ' per unit: the parked line keeps 0.5 and 20 x 0.5.
    <Fact>
    Public Sub TakeACaptainOrderOfAWeighedItem()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set AskWeight = 1 where [Item Name] = 'Tea'")
        Try
            Dim cap = OpenCaptain()
            Dim tea = CInt(Db.Scalar("select id from [Item] where [Item Name] = 'Tea'"))
            AccountTests.Answer(Of DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog)(Sub(f) f.Controls.OfType(Of frmCustomWeightAsk)().Single().TextEdit1.Text = "0.5")
            Ui.Do(Sub() Tap(cap.TileView1, Enumerable.Range(0, cap.TileView1.DataRowCount).First(Function(r) CInt(cap.TileView1.GetRowCellValue(r, cap.colid1)) = tea)), 60)
            Ui.Do(Sub() Click(cap.SimpleButton3), 60)
            Assert.Equal(0.5, CDbl(Db.Scalar("select top 1 Quantity from Park_List order by id desc")))
            Assert.Equal(10.0, CDbl(Db.Scalar("select top 1 [Total Amt.] from Park_List order by id desc")), 2)
        Finally
            Db.Scalar("update [Item] set AskWeight = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' A second tap on a weighed item whose weight dialog is closed with no weight leaves its line as it was.
    <Fact>
    Public Sub CloseTheWeightDialogOfACaptainsWeighedItem()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set AskWeight = 1 where [Item Name] = 'Tea'")
        Try
            Dim cap = OpenCaptain()
            Dim tea = CInt(Db.Scalar("select id from [Item] where [Item Name] = 'Tea'"))
            Dim row = Ui.Get(Function() Enumerable.Range(0, cap.TileView1.DataRowCount).First(Function(r) CInt(cap.TileView1.GetRowCellValue(r, cap.colid1)) = tea))
            For Each weight In {"0.5", ""}
                AccountTests.Answer(Of DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog)(Sub(f) f.Controls.OfType(Of frmCustomWeightAsk)().Single().TextEdit1.Text = weight)
                Ui.Do(Sub() Tap(cap.TileView1, row), 60)
            Next
            Assert.Equal(0.5, Ui.Get(Function() CDbl(cap.GridView5.GetRowCellValue(0, cap.colQuantity))))
        Finally
            Db.Scalar("update [Item] set AskWeight = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' A line taken for a customer of another state is charged CGST and SGST once the customer of the
    ' company's state is picked instead.
    <Fact>
    Public Sub PickACaptainsCustomerOfTheSameStateAfterOneOfAnother()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set IGST = 18, CGST = 9, SGST = 9 where [Item Name] = 'Tea'")
        Db.Scalar("insert into Business ([Business Name], [User Name], [State], [Company Code]) values ('Far Traders', 'x', 'Elsewhere', " & _CompanyCode & ")")
        Try
            Dim cap = OpenCaptain()
            Dim tea = CInt(Db.Scalar("select id from [Item] where [Item Name] = 'Tea'"))
            Dim far = CInt(Db.Scalar("select max(id) from Business where [Business Name] = 'Far Traders'"))
            Dim visitor = CInt(Db.Scalar("select id from Business where [Business Name] = 'Visitor'"))
            Ui.Do(Sub()
                      cap.LookUpEdit1.EditValue = far
                      Tap(cap.TileView1, Enumerable.Range(0, cap.TileView1.DataRowCount).First(Function(r) CInt(cap.TileView1.GetRowCellValue(r, cap.colid1)) = tea))
                      cap.LookUpEdit1.EditValue = visitor
                      Assert.Equal(1, cap.GridView5.DataRowCount)
                      Assert.Equal(0.0, CDbl(cap.GridView5.GetRowCellValue(0, cap.colIGST)))
                      Assert.Equal(1.8, CDbl(cap.GridView5.GetRowCellValue(0, cap.colCGSTAmt_)), 2)
                  End Sub, 60)
        Finally
            Db.Scalar("update [Item] set IGST = 0, CGST = 0, SGST = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' An item priced at the counter whose price prompt is closed empty is billed at its own price.
    <Fact>
    Public Sub CloseThePricePromptEmpty()
        Session.SignInAsAdmin()
        SeedItems()
        Db.Scalar("update [Item] set RateEditable = 1 where [Item Name] = 'Tea'")
        Try
            Dim pos = OpenCounter()
            AccountTests.Answer(Of DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog)(Sub(f) f.Controls.OfType(Of ItemQuantity)().Single().TextEdit1.Text = "")
            Ui.Do(Sub()
                      Tap(pos.TileView1, Enumerable.Range(0, pos.TileView1.DataRowCount).Single(Function(r) CStr(pos.TileView1.GetRowCellValue(r, "Item Name")) = "Tea"))
                      Assert.Equal("20.00", pos.LabelControl8.Text)
                  End Sub, 60)
        Finally
            Db.Scalar("update [Item] set RateEditable = 0 where [Item Name] = 'Tea'")
        End Try
    End Sub

    ' A line not yet ordered is taken off the captain's bill by its delete button.
    <Fact>
    Public Sub DeleteACaptainsLineNotYetOrdered()
        Dim cap = OpenCaptain()
        Ui.Do(Sub() Tap(cap.TileView1, 0), 60)
        Ui.Do(Sub() Tap(cap.TileView1, 1), 60)
        Ui.Do(Sub() Press(cap.RepositoryItemButtonEdit4), 60)
        Assert.Equal(1, Ui.Get(Function() cap.GridView5.DataRowCount))
    End Sub

    ' The captain opens the KOT, "Print" and "Ok" as unpaid: a Sale Invoice of 35 marked UnPaid; the
    ' parked order and its KOT are gone.
    <Fact>
    Public Sub BillACaptainOrder()
        Dim cap = OpenCaptain()
        Dim order = CaptainOrder(cap)
        OpenKot(cap, order)
        Assert.Equal(2, Ui.Get(Function() cap.GridView5.DataRowCount))
        Dim before = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Ui.Do(Sub()
                  Click(cap.SimpleButton8)
                  Assert.True(cap.Panel1.Visible)
                  Click(cap.SimpleButton13)
              End Sub, 60)
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
        Assert.Equal(35.0, CDbl(Db.Scalar("select top 1 [Grand Total] from [Sale Invoice] order by id desc")))
        Assert.Equal("UnPaid", CStr(Db.Scalar("select top 1 Ispaid from [Sale Invoice] order by id desc")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Park where [Invoice ID] = '" & order & "'")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Kot_Entry where [Invoice ID] = '" & order & "'")))
        ' a second order billed on the same screen is a bill of its own
        OpenKot(cap, CaptainOrder(cap))
        Ui.Do(Sub()
                  Click(cap.SimpleButton8)
                  Click(cap.SimpleButton13)
              End Sub, 60)
        Assert.Equal(before + 2, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
    End Sub

    ' A table's two KOTs billed one at a time as unpaid are two invoices, each of its own KOT's line, and the
    ' parked order's total keeps only the open KOT's; "Ok" as unpaid with no KOT opened writes no invoice.
    <Fact>
    Public Sub BillATablesKotsOneAtATime()
        Session.SignInAsAdmin()
        Db.Scalar("insert into Table_Master (Table_Name, [Type], Capacity, Company_ID) values ('T2', 'Blank Table', 4, " & _CompanyCode & ")")
        Dim cap = OpenCaptain(CInt(Db.Scalar("select max(Table_ID) from Table_Master")))
        For Each tile In {0, 1}
            Ui.Do(Sub() Tap(cap.TileView1, tile), 60)
            Ui.Do(Sub() Click(cap.SimpleButton3), 60)
        Next
        Dim kots = Ui.Get(Function() Enumerable.Range(0, cap.TileView3.DataRowCount).Select(Function(r) CInt(cap.TileView3.GetRowCellValue(r, "Kot_No"))).ToList())
        Assert.Equal(2, kots.Count)
        Dim before = CInt(Db.Scalar("select count(*) from [Sale Invoice]"))
        Dim park = CStr(Db.Scalar("select [Invoice Code] from Park_List where Kot_No = " & kots(0)))
        For Each kot In kots
            Dim item = CStr(Db.Scalar("select Item from Park_List where Kot_No = " & kot))
            Ui.Do(Sub() Tap(cap.TileView3, Enumerable.Range(0, cap.TileView3.DataRowCount).First(Function(r) CInt(cap.TileView3.GetRowCellValue(r, "Kot_No")) = kot)), 60)
            Ui.Do(Sub()
                      Click(cap.SimpleButton8)
                      Click(cap.SimpleButton13)
                      ' with the billed KOT gone, "Ok" again finds no lines on the bill
                      Click(cap.SimpleButton8)
                      Click(cap.SimpleButton13)
                  End Sub, 60)
            Dim id = Db.Scalar("select max(id) from [Sale Invoice]")
            Assert.Equal(item, CStr(Db.Scalar("select Item from [Sale Invoice Item List] where [Invoice Code] = " & id)))
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from [Sale Invoice Item List] where [Invoice Code] = " & id)))
            ' the order's parked total is what is left open
            Assert.Equal(CDbl(Db.Scalar("select isnull(sum([Total Amt.]), 0) from Park_List where [Invoice Code] = " & park)), CDbl(Db.Scalar("select isnull(sum([Grand Total]), 0) from Park where [Invoice ID] = '" & park & "'")), 2)
        Next
        Assert.Equal(before + 2, CInt(Db.Scalar("select count(*) from [Sale Invoice]")))
    End Sub

    ' "Preview Report" lists the running order's lines of the order type.
    ' The captain's day screens open from its ribbon.
    <Fact>
    Public Sub PreviewTheRunningBill()
        Dim cap = OpenCaptain()
        CaptainOrder(cap)
        Dim lines = -1
        Ui.Handlers.Add(Function(f)
                            Dim preview = TryCast(f, FrmPerviewReport)
                            If preview Is Nothing Then Return False
                            lines = preview.GridView1.DataRowCount
                            preview.Close()
                            Return True
                        End Function)
        Ui.Do(Sub() Click(cap.SimpleButton12), 60)
        Assert.True(lines >= 2)
        Dim opened As New List(Of String)
        Ui.Handlers.Add(Function(f)
                            If Not (TypeOf f Is StaffMasterRpt_Pos OrElse TypeOf f Is DailyCashCounterReport OrElse TypeOf f Is TodaySalesRecord OrElse TypeOf f Is CashCounterRecord) Then Return False
                            ' the shift report loads the shift's rows in the background once it shows
                            If TypeOf f Is StaffMasterRpt_Pos AndAlso DirectCast(f, StaffMasterRpt_Pos).GridView1.DataRowCount = 0 Then Return True
                            opened.Add(f.GetType().Name)
                            f.Close()
                            Return True
                        End Function)
        Ui.Do(Sub()
                  For Each item In {cap.BarButtonItem2, cap.BarButtonItem5, cap.btnTodaySales, cap.btnCashCounter}
                      Press(item)
                  Next
              End Sub)
        Assert.Equal({"StaffMasterRpt_Pos", "DailyCashCounterReport", "TodaySalesRecord", "CashCounterRecord"}, opened)
    End Sub

    ' The day end keeps the counted cash against the system's and refuses a second day end the same day.
    <Fact>
    Public Sub CloseTheDay()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  Dim dayEnd As New FrmDayEndProcess(100)
                  dayEnd.Show()
                  dayEnd.txtCloseAmount.Text = "90"
                  dayEnd.txtAmount.Focus()
                  dayEnd.txtCloseAmount.Focus()
                  dayEnd.txtAmount.Focus()
                  Click(dayEnd.SimpleButton1)
              End Sub)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from DayEndProcess")))
        Assert.Equal(90.0, CDbl(Db.Scalar("select top 1 Close_Amount from DayEndProcess")))
        Ui.Do(Sub()
                  Dim again As New FrmDayEndProcess(100)
                  again.Show()
                  again.txtCloseAmount.Text = "100"
                  Click(again.SimpleButton1)
                  again.Dispose()
              End Sub)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Today Exists record"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from DayEndProcess")))
    End Sub

    ' The day end at a counter where the user has no ledger row yet: the day end still writes its row to the counter's ledger.
    <Fact>
    Public Sub CloseTheDayAtACounterWithoutLedgerRows()
        Session.SignInAsAdmin()
        Dim counter = GblCounterName
        GblCounterName = "Counter 9"
        Db.Scalar("delete from DayEndProcess")
        Dim ledger = "select count(*) from Staff_Master where Remark = 'Day End Process' and Amount = 90"
        Dim rows = CInt(Db.Scalar(ledger))
        Try
            Ui.Do(Sub()
                      Dim dayEnd As New FrmDayEndProcess(100)
                      dayEnd.Show()
                      dayEnd.txtCloseAmount.Text = "90"
                      Click(dayEnd.SimpleButton1)
                  End Sub)
        Finally
            GblCounterName = counter
            Db.Scalar("delete from DayEndProcess")
        End Try
        Assert.Equal(rows + 1, CInt(Db.Scalar(ledger)))
    End Sub

    ' The line's sales man button picks a sales man in its flyout, the remark button adds a note;
    ' the order sent to the kitchen keeps both on the item's KOT line.
    <Fact>
    Public Sub AssignASalesmanAndARemark()
        Dim pos = OpenCounter()
        Db.Scalar("insert into SalesMan_Master (Saleman_Code, Saleman_Name, Company_ID) values ('S1', 'Mohan', " & _CompanyCode & ")")
        Dim salesman = CInt(Db.Scalar("select max(Salesman_ID) from SalesMan_Master"))
        Ui.Handlers.Add(Function(f)
                            Dim pick = f.Controls.OfType(Of Salesman_Select)().FirstOrDefault()
                            If pick Is Nothing Then Return False
                            pick.cmbSales.EditValue = salesman
                            Click(pick.SimpleButton1)
                            Return True
                        End Function)
        Ui.Handlers.Add(Function(f)
                            Dim remark = f.Controls.OfType(Of FrmRemrak_Add)().FirstOrDefault()
                            If remark Is Nothing Then Return False
                            remark.TextEdit1.Text = "less sugar"
                            Click(remark.SimpleButton1)
                            Return True
                        End Function)
        Ui.Do(Sub()
                  Tap(pos.TileView1, 0)
                  Press(pos.btnSalesMan)
                  Press(pos.RepbtnRemark)
                  pos.CmbOrderType.SelectedIndex = 1
                  pos.CmbCaptain.EditValue = CInt(_UserName)
                  Click(pos.SimpleButton3)
              End Sub)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Assert.Equal(salesman, CInt(Db.Scalar("select Salesman_ID from Kot_EntryList where [Invoice Code] = " & park)))
        Assert.Equal("less sugar", CStr(Db.Scalar("select Remark from Kot_EntryList where [Invoice Code] = " & park)))
    End Sub

    ' "Receipt" takes 50 in cash from the customer: the Receipt row, the counter's cash row, and the
    ' receipt printed with its number. Saved empty first, it marks the customer box on the visible form (no scroll bar).
    <Fact>
    Public Sub TakeACustomerPayment()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        Dim customer = CInt(Db.Scalar("select top 1 id from Business where [Business Name] = 'Visitor'"))
        Dim number As String = Nothing
        Dim scrolls = True
        Ui.Handlers.Add(Function(f)
                            Dim receipt = TryCast(f, PosReceipt)
                            If receipt Is Nothing Then Return False
                            If number IsNot Nothing Then Return True
                            Click(receipt.SimpleButton1)
                            scrolls = receipt.DataLayoutControl1.HorizontalScroll.Visible
                            receipt.LookUpEdit1.EditValue = customer
                            receipt.AmountSpinEdit.EditValue = 50
                            receipt.ImageComboBoxEdit1.EditValue = "Cash"
                            number = CStr(receipt.ReceiptBindingSource.Current("Receipt Number"))
                            ' Saved from the form's own loop: the question it asks then is answered by the next tick.
                            receipt.BeginInvoke(New Action(Sub() Click(receipt.SimpleButton1)))
                            Return True
                        End Function)
        ' No preview of the printed receipt.
        Ui.MessageAnswer = DialogResult.No
        Ui.Do(Sub() Press(pos.BarButtonItem4))
        Assert.Equal(50.0, CDbl(Db.Scalar("select top 1 Amount from Receipt where [Receipt Number] = '" & number & "' order by id desc")))
        Assert.Equal(customer, CInt(Db.Scalar("select top 1 [Business Name] from Receipt where [Receipt Number] = '" & number & "' order by id desc")))
        Assert.Equal("Cash Receipt", CStr(Db.Scalar("select top 1 [Type] from Staff_Master where Doc_No = '" & number & "' order by id desc")))
        Assert.Contains(number, Shown(New XtraReport1(number)))
        Assert.False(scrolls)
    End Sub

    ' After a paid bill, "Today Sales", "Cash Counter", "Daily Cash Counter" and "DashBorad"
    ' show the day's bills, sales and counter cash as the saved rows hold them.
    <Fact>
    Public Sub ShowTheDaysFigures()
        Dim pos = OpenCounter()
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
        PayABill(pos)
        Dim invoice = CStr(Db.Scalar("select top 1 [Invoice ID] from [Sale Invoice] order by id desc"))
        Dim shown As New Dictionary(Of String, String)
        Ui.Handlers.Add(Function(f)
                            Dim board = f.Controls.OfType(Of DashBoard)().FirstOrDefault()
                            If board IsNot Nothing Then shown("board") = board.lblBills.Text & "|" & board.lblToday.Text
                            If TypeOf f Is TodaySalesRecord Then shown("sales") = DirectCast(f, TodaySalesRecord).lblTotal.Text
                            If TypeOf f Is CashCounterRecord Then shown("cash") = DirectCast(f, CashCounterRecord).lblBalance.Text
                            Dim daily = TryCast(f, DailyCashCounterReport)
                            If daily IsNot Nothing Then
                                Dim view = daily.GridView1
                                Dim row = Enumerable.Range(0, view.DataRowCount).Single(Function(r) CStr(view.GetRowCellValue(r, "Billing Counter")) = GblCounterName)
                                shown("daily") = CDbl(view.GetRowCellValue(row, "Cash In")).ToString("n2") & "|" & CDbl(view.GetRowCellValue(row, "Closing")).ToString("n2")
                            End If
                            If board Is Nothing AndAlso Not (TypeOf f Is TodaySalesRecord OrElse TypeOf f Is CashCounterRecord OrElse daily IsNot Nothing) Then Return False
                            f.Close()
                            Return True
                        End Function)
        Ui.Do(Sub()
                  For Each item In {pos.btnTodaySales, pos.btnCashCounter, pos.BarButtonItem5, pos.BarButtonItem6}
                      Press(item)
                  Next
              End Sub)
        Dim today = " from [Sale Invoice] where [Company Code] = " & _CompanyCode & " and [Invoice Date] = '" & Now.ToString("yyyy-MM-dd") & "'"
        Dim bills = CInt(Db.Scalar("select count(*)" & today))
        Dim sales = CDbl(Db.Scalar("select sum([Grand Total])" & today))
        Assert.Equal("Today Bills " & bills & "|Today Rs. " & sales.ToString("n2"), shown("board"))
        Assert.Equal("Bills: " & bills & "     Total Sales Rs. " & sales.ToString("n2"), shown("sales"))
        ' the bill's cash is a CR row of the counter
        Dim counter = " from Staff_Master where Billing_Counter = '" & GblCounterName & "' and Company_Code = " & _CompanyCode
        Assert.Equal(35.0, CDbl(Db.Scalar("select Amount" & counter & " and Cr_Dr = 'CR' and Doc_No = '" & invoice & "'")))
        Dim cashIn = CDbl(Db.Scalar("select sum(Amount)" & counter & " and Cr_Dr = 'CR' and P_Date >= '" & Now.ToString("yyyy-MM-dd") & "'"))
        Dim balance = CDbl(Db.Scalar("select top 1 Closing_Amount" & counter & " order by ID desc"))
        Assert.Contains("Cash In Rs. " & cashIn.ToString("n2"), shown("cash"))
        Assert.EndsWith("Balance Rs. " & balance.ToString("n2"), shown("cash"))
        Assert.Equal(cashIn.ToString("n2") & "|" & balance.ToString("n2"), shown("daily"))
    End Sub

    ' "Shortcut" shows the shortcut panel and locks the bill's panels; its close button frees them.
    <Fact>
    Public Sub ShowTheShortcuts()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  Click(pos.btnShortCut)
                  Assert.True(pos.PnlShortcut.Visible)
                  Assert.False(pos.PanelControl3.Enabled)
                  Click(pos.SimpleButton21)
                  Assert.False(pos.PnlShortcut.Visible)
                  Assert.True(pos.PanelControl3.Enabled)
              End Sub)
    End Sub

    ' The duplicate and direct print options are kept: the next counter screen opens with them on.
    <Fact>
    Public Sub KeepThePrintSettings()
        Dim pos = OpenCounter()
        Ui.Do(Sub()
                  pos.ChkDuplicatePrint.Checked = True
                  pos.ChkDirectPrint.Checked = True
              End Sub)
        Dim again = OpenCounter()
        Ui.Do(Sub()
                  Assert.True(again.ChkDuplicatePrint.Checked)
                  Assert.True(again.ChkDirectPrint.Checked)
                  ' back to the default for the next screens
                  again.ChkDuplicatePrint.Checked = False
                  again.ChkDirectPrint.Checked = False
              End Sub)
    End Sub

    ' A ready line as the cook presses it: one click on the "+1" button of a line's cell, not focused before, makes the line ready.
    <Fact>
    Public Sub MarkAKitchenLineReadyWithOneClick()
        Dim pos = OpenCounter()
        OrderTwoItems(pos)
        Dim park = CStr(Db.Scalar("select top 1 [Invoice ID] from Park order by id desc"))
        Dim kot = OpenKitchen()
        Ui.Do(Sub()
                  kot.FindForm().Size = New Drawing.Size(1600, 1000)
                  Dim view = kot.GridView2
                  Dim tea = Enumerable.Range(0, view.DataRowCount).First(Function(r) CStr(view.GetRowCellValue(r, kot.colInvoiceID)) = park AndAlso CStr(view.GetRowCellValue(r, kot.colItemName)) = "Tea")
                  Ui.ClickCell(view, tea, view.Columns.First(Function(c) c.ColumnEdit Is kot.RepositoryItemButtonEdit5), True)
              End Sub)
        Assert.Equal("Ready", CStr(Db.Scalar("select k.Status from Kot_EntryList k join Item i on i.id = k.Item where i.[Item Name] = 'Tea' and k.[Invoice Code] = " & park)))
    End Sub
End Class
