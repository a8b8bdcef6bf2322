Imports System.ComponentModel
Imports System.Reflection
Imports LanroVel

' Sales, quotations, challans and purchase: each list, opened as Startup opens it, builds its
' ribbon page; its buttons open the editors, which save, edit, delete, print and convert documents.
Public Class EditorsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        ' The program's code loads its images by relative paths such as "Images\G.png"; its build folder holds them.
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        ' The build's copy under backslash names skips names with spaces ("Images\PrintListRange (2).png"): made
        ' here with cp, as managed file calls map backslashes under MONO_IOMAP.
        Dim script = Path.Combine(Path.GetTempPath(), "r3images.sh")
        File.WriteAllText(script, "cd Images && for f in *\ *; do [ -e ""../Images\\$f"" ] || cp ""$f"" ""../Images\\$f""; done" & vbLf)
        Using p = Process.Start(New ProcessStartInfo("sh", script) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
        ' The main window has its window, as at the program's start: the lists' tasks hand their ribbon pages to it.
        Ui.Do(Sub() Assert.NotEqual(IntPtr.Zero, MainForm.Handle))
        ' The program's error window (GlobalModule.ErrorMessage) keeps its error with the messages and is closed.
        Ui.Handlers.Add(Function(f)
                            If TypeOf f IsNot Report Then Return False
                            Ui.Messages.Add(ErrorReport)
                            f.Close()
                            Return True
                        End Function)
    End Sub

    ' ---- helpers ----

    ' The program's main window (its default instance), whose ribbon the lists build their pages in.
    Private Shared ReadOnly Property MainForm As Startup
        Get
            Return LanroVel.My.MyProject.Forms.Startup
        End Get
    End Property

    ' A customer (as New_Business saves one, with its opening ledger row), two items with an opening stock of 100 and
    ' a salesman, once per class.
    Private Shared Seeded As Boolean
    Private Shared CustomerId, ItemA, ItemB, SalesmanId As Integer

    Private Sub Seed()
        If Seeded Then Return
        Dim dc As New DataClasses1DataContext
        Dim b As New linqBusiness With {.Business_Name = "Acme Traders", .User_Name = "Acme Traders", .Role = "Customer", .State = _CompanyState, .Address = "1 Main Road", .Company_Code = _CompanyCode}
        dc.linqBusinesses.InsertOnSubmit(b)
        dc.SubmitChanges()
        dc.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = Now, .Type = "Opening", .Doc_No = "Not Available", .Company_Code = _CompanyCode, .Identy = b.id, .Credit = 0, .Closing_Balance = 0})
        Dim a As New linqItem With {.Item_Name = "Rice", .Type = "Goods", .Selling_Price = 100, .Purchase_Price = 80, .IGST = 18, .CGST = 9, .SGST = 9, .CESS = 0, .Discount = 0, .Company_Code = _CompanyCode, .Status = True}
        Dim c As New linqItem With {.Item_Name = "Sugar", .Type = "Goods", .Selling_Price = 50, .Purchase_Price = 40, .IGST = 5, .CGST = 2.5, .SGST = 2.5, .CESS = 0, .Discount = 0, .Company_Code = _CompanyCode, .Status = True}
        dc.linqItems.InsertOnSubmit(a)
        dc.linqItems.InsertOnSubmit(c)
        dc.SubmitChanges()
        Db.Scalar("INSERT INTO tblInventory (Item, CreditDebit, [Company Code]) VALUES (" & a.id & ", 0, " & _CompanyCode & "), (" & c.id & ", 0, " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO tblinventoryledger (Item, Purchased, Sold, Available, Type) VALUES (" & a.id & ", 100, 0, 100, 'Opening'), (" & c.id & ", 100, 0, 100, 'Opening')")
        Dim man As New tblSalesMan_Master With {.Saleman_Code = "S0", .Saleman_Name = "Mohan", .Company_ID = _CompanyCode}
        Dim sdc As New NewsDBMLDataContext
        sdc.tblSalesMan_Masters.InsertOnSubmit(man)
        sdc.SubmitChanges()
        CustomerId = b.id : ItemA = a.id : ItemB = c.id : SalesmanId = man.Salesman_ID
        Seeded = True
    End Sub

    ' The list added to a shown window, as Startup adds it to its panel; its Load builds the ribbon page.
    Friend Shared Function OpenList(make As Func(Of Control), category As String) As Control
        Dim list As Control = Nothing
        Ui.Do(Sub()
                  For Each old In MainForm.RibbonControl1.PageCategories.Where(Function(p) p.Name = category).ToList()
                      MainForm.RibbonControl1.PageCategories.Remove(old)
                  Next
                  Dim host As New Form With {.Width = 1000, .Height = 700}
                  host.Show()
                  list = make()
                  list.Dock = DockStyle.Fill
                  host.Controls.Add(list)
              End Sub)
        Dim built = Function(seconds As Integer)
                        Dim until = Now.AddSeconds(seconds)
                        Do Until Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category)) OrElse Now > until
                            Threading.Thread.Sleep(100)
                        Loop
                        Return Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category))
                    End Function
        ' Under Mono the Load's Invoke from its task is now and then lost (its window handle was made anew on the way):
        ' the Load is raised once more, as the list's next showing would.
        If Not built(5) Then Ui.Do(Sub() GetType(UserControl).GetMethod("OnLoad", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty}))
        built(45)
        Assert.True(Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category)), category & " was not built")
        Return list
    End Function

    Friend Shared Function RibbonItem(category As String, caption As String) As DevExpress.XtraBars.BarItem
        Dim cat = MainForm.RibbonControl1.PageCategories.Last(Function(p) p.Name = category)
        Dim items As New List(Of DevExpress.XtraBars.BarItem)
        For Each page In cat.Pages
            For Each g In page.Groups
                For Each l As DevExpress.XtraBars.BarItemLink In g.ItemLinks
                    items.Add(l.Item)
                    Dim menu = TryCast(TryCast(l.Item, DevExpress.XtraBars.BarButtonItem)?.DropDownControl, DevExpress.XtraBars.PopupMenu)
                    If menu IsNot Nothing Then
                        For Each m As DevExpress.XtraBars.BarItemLink In menu.ItemLinks
                            items.Add(m.Item)
                            Dim sub1 = TryCast(m.Item, DevExpress.XtraBars.BarSubItem)
                            If sub1 IsNot Nothing Then items.AddRange(sub1.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink).Select(Function(x) x.Item))
                        Next
                    End If
                Next
            Next
        Next
        Dim found = items.FirstOrDefault(Function(i) i.Caption = caption)
        If found Is Nothing Then Throw New InvalidOperationException(caption & " is not among " & String.Join(", ", items.Select(Function(i) i.Caption)) & " of " & MainForm.RibbonControl1.PageCategories.Count & " categories")
        Return found
    End Function

    ' A click on a ribbon item of the list's page (runs on the UI thread; modal editors are answered by handlers).
    Friend Shared Sub Click(category As String, caption As String)
        Ui.Do(Sub() ClickItem(RibbonItem(category, caption)))
    End Sub

    Friend Shared Sub ClickItem(item As DevExpress.XtraBars.BarItem)
        item.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {Nothing, Nothing})
    End Sub

    ' Answers the next window of type T once with the given action; its failure lands in Ui.Messages.
    Private Sub OnWindow(Of T As Form)(act As Action(Of T))
        Dim done = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse TypeOf f IsNot T Then Return False
                            done = True
                            Try
                                act(CType(f, T))
                            Catch ex As Exception
                                ' The failure is kept for the test's message and the window closed, so the test does not hang.
                                Ui.Messages.Add(ex.ToString())
                                f.Dispose()
                            End Try
                            Return True
                        End Function)
    End Sub

    ' Picks a value in an editor and leaves it: leaving writes the value into the bound row.
    Private Shared Sub Pick(editor As DevExpress.XtraEditors.BaseEdit, value As Object)
        editor.EditValue = value
        For Each b As Binding In editor.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' ---- sale invoices ----

    ' Fills a line of an editor's item grid as picking the item does, then moves on (FocusedColumnChanged
    ' recalculates it). The editors' grids share their field names.
    Private Shared Sub AddLine(view As DevExpress.XtraGrid.Views.Grid.GridView, item As Integer, qty As Double, rate As Double)
        view.AddNewRow()
        Dim cells As New Dictionary(Of String, Object) From {{"Item", item}, {"Quantity", qty}, {"1/Rate", rate}, {"1/Discount", 0}, {"CGST", 9}, {"SGST", 9}, {"IGST", 0}, {"CESS", 0}}
        For Each cell In cells
            view.SetFocusedRowCellValue(view.Columns(cell.Key), cell.Value)
        Next
        Commit(view)
    End Sub

    ' Moves off the row's first column and back, and ends the row's edit, as the user's next click does.
    Private Shared Sub Commit(view As DevExpress.XtraGrid.Views.Grid.GridView)
        view.FocusedColumn = view.VisibleColumns(1)
        view.FocusedColumn = view.VisibleColumns(0)
        view.UpdateCurrentRow()
    End Sub

    ' Sets the quantity of the first line.
    Private Shared Sub SetFirstQuantity(view As DevExpress.XtraGrid.Views.Grid.GridView, qty As Double)
        view.FocusedRowHandle = 0
        view.SetFocusedRowCellValue(view.Columns("Quantity"), qty)
        Commit(view)
    End Sub

    Private Function NewSaleInvoice(list As Sale_InvoiceWindow) As Integer
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          AddLine(f.GridView1, ItemA, 2, 100)
                                          AddLine(f.GridView1, ItemB, 3, 50)
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Return CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
    End Function

    <Fact>
    Public Sub SaleInvoiceIsCreatedWithTwoLines()
        ' The list's New
        Seed()
        Dim list = OpenSaleList()
        Dim id = NewSaleInvoice(list)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id)))
        Assert.Equal(2 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub SaleInvoicePercentOnTheTotalDiscountIsTakenOfTheLineValue()
        ' 10% applied on a line's Total Discount is 10% of quantity times rate (2 x 100), which the line is saved with.
        Seed()
        OpenSaleList()
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          AddLine(f.GridView1, ItemA, 2, 100)
                                          f.GridView1.FocusedRowHandle = 0
                                          f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
                                          f.TextEdit13.Text = "10"
                                          GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel5, {EventArgs.Empty})
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Dim id = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Assert.Equal(20.0, CDbl(Db.Scalar("SELECT [Total Discount] FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id)), 2)
        Assert.Equal(180 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub SaleInvoicePercentTypedWithItsSignAsksForAValue()
        ' "10%" typed in the line's percentage box, with its Total Discount focused, is refused with a message,
        ' and the invoice is then saved with the line as it was.
        Seed()
        OpenSaleList()
        Dim before = CInt(Db.Scalar("SELECT COALESCE(MAX(id), 0) FROM [Sale Invoice]"))
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          AddLine(f.GridView1, ItemA, 2, 100)
                                          f.GridView1.FocusedRowHandle = 0
                                          f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
                                          f.TextEdit14.Text = "10%"
                                          GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel6, {EventArgs.Empty})
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Dim id = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Assert.True(id > before, String.Join(vbLf, Ui.Messages))
        Assert.Contains("Please Enter some value.", Ui.Messages)
        Assert.Equal(2 * 100 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub SaleItemPickedBeforeTheCustomerIsPickedAgainAfterIt()
        ' An item picked before the customer is refused; picked again once the customer is in, the line takes
        ' the item's selling price.
        Seed()
        OpenSaleList()
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          PickItem(f.GridView1, ItemA)
                                          Pick(f.TextEdit2, CustomerId)
                                          PickItem(f.GridView1, ItemA)
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Dim id = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Assert.Equal(1, Ui.Messages.Where(Function(m) m = "Business Name not available").Count())
        Assert.Equal(100.0, CDbl(Db.Scalar("SELECT [1/Rate] FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id)), 2)
    End Sub

    <Fact>
    Public Sub SaleInvoicesReverseWindowClosesOnAClickElsewhereAndWithTheInvoice()
        ' The line's "..." shows the Reverse / Fix Quantity window; a click on the invoice closes it, and
        ' one left open goes with the invoice.
        Dim list = OpenSaleList()
        Dim closedByClick = False
        Dim beak As Form = Nothing
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Dim item = f.RepositoryItemButtonEdit1
                                          Dim press = Sub() item.GetType().GetMethod("RaiseButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {item, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(item.Buttons(0))})
                                          press()
                                          Assert.True(f.FlyoutPanel1.Visible)
                                          Ui.ClickOn(f.GridControl1)
                                          closedByClick = Not f.FlyoutPanel1.Visible
                                          press()
                                          beak = f.FlyoutPanel1.FindForm()
                                          f.Close()
                                      End Sub)
        Click("ctrinvsale", "New")
        Assert.Equal("", String.Join(" | ", Ui.Messages))
        Assert.True(closedByClick)
        Assert.False(Ui.Get(Function() beak.Visible))
    End Sub

    ' Focuses the list's row of the given document, as a click on it does; the list reloads after its editor closed.
    Private Shared Sub Focus(view As DevExpress.XtraGrid.Views.Grid.GridView, id As Integer)
        Dim until = Now.AddSeconds(60)
        Dim row = -1
        Do
            row = Ui.Get(Function() Enumerable.Range(0, view.RowCount).Where(Function(r) CInt(view.GetRowCellValue(r, "id")) = id).DefaultIfEmpty(-1).First())
            If row >= 0 OrElse Now > until Then Exit Do
            Threading.Thread.Sleep(200)
        Loop
        Assert.True(row >= 0, "row " & id & " is not listed")
        Ui.Do(Sub() view.FocusedRowHandle = row)
    End Sub

    <Fact>
    Public Sub SaleInvoiceIsListedAndEdited()
        ' The list shows the new invoice; its Edit reopens it with its lines and saves the change.
        Seed()
        Dim list = OpenSaleList()
        Dim id = NewSaleInvoice(list)
        Focus(list.GridView1, id)
        ' the right pane lists the focused invoice's items
        Assert.Equal(2, Ui.Get(Function() list.GridView2.DataRowCount))
        Dim lines = 0
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          lines = f.GridView1.DataRowCount
                                          SetFirstQuantity(f.GridView1, 5)
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "Edit")
        Assert.Equal(2, lines)
        Assert.Equal(5.0, CDbl(Db.Scalar("SELECT Quantity FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id & " AND Item = '" & ItemA & "'")))
        Assert.Equal(5 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub SaleListPaneFollowsTheFocusedInvoice()
        ' After a sort, after the list is reloaded when an edit is saved, and after a find-panel search, the item
        ' pane lists the lines of the invoice under the focus, and the header's BindingSource is on that invoice.
        Seed()
        Dim list = OpenSaleList()
        NewSaleInvoice(list)
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          AddLine(f.GridView1, ItemA, 1, 100)
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Dim last = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Dim focusedId = Function() Ui.Get(Function() CInt(list.GridView1.GetFocusedRowCellValue("id")))
        Dim paneShowsFocused = Sub()
                                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & focusedId())), Ui.Get(Function() list.GridView2.DataRowCount))
                                   Assert.Equal(focusedId(), Ui.Get(Function() CInt(list.BindingSource1.Current("id"))))
                               End Sub
        Focus(list.GridView1, last)
        Ui.Do(Sub() list.GridView1.Columns("id").SortOrder = DevExpress.Data.ColumnSortOrder.Descending)
        Assert.Equal(last, focusedId())
        paneShowsFocused()
        OnWindow(Of New_Sale_Invoice)(Sub(f) ClickItem(f.BarButtonItem1))
        Click("ctrinvsale", "Edit")
        paneShowsFocused()
        ' the search hides the focused first row: the one it leaves is focused
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = 0)
        Dim other = Ui.Get(Function() CInt(list.GridView1.GetRowCellValue(1, "id")))
        Dim find = Ui.Get(Function() Descendants(list.GridControl1).OfType(Of TextBox)().Single(Function(b) b.Visible))
        Ui.Do(Sub() find.Text = CStr(Db.Scalar("SELECT [Invoice ID] FROM [Sale Invoice] WHERE id = " & other)))
        Assert.Equal(other, focusedId())
        paneShowsFocused()
    End Sub

    <Fact>
    Public Sub SaleInvoiceIsDeleted()
        ' The list's Remove, answered Yes, deletes the invoice and its lines and gives their stock back, and
        ' credits its total back to the customer's balance.
        Seed()
        Dim list = OpenSaleList()
        Dim stock = Function() Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & ItemA) & "/" & Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & ItemB) &
                              "/" & Db.Scalar("SELECT TOP 1 [Closing Balance] FROM [Business Balance Ledger] WHERE Identy = " & CustomerId & " ORDER BY id DESC")
        Dim before = stock()
        Dim id = NewSaleInvoice(list)
        Assert.NotEqual(before, stock())
        Focus(list.GridView1, id)
        Ui.MessageAnswer = DialogResult.Yes
        Click("ctrinvsale", "Remove")
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice] WHERE id = " & id)))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id)))
        Assert.Equal(before, stock())
        Assert.Equal("Sale Invoice Deleted", Db.Scalar("SELECT TOP 1 Type FROM [Business Balance Ledger] WHERE Identy = " & CustomerId & " ORDER BY id DESC"))
    End Sub

    <Fact>
    Public Sub SaleInvoiceIsExportedToPdf()
        ' Invoice > Export To > PDF writes the invoice to the file the save dialog names.
        Seed()
        Dim list = OpenSaleList()
        Dim id = NewSaleInvoice(list)
        Focus(list.GridView1, id)
        Dim pdf = Path.Combine(Path.GetTempPath(), "inv" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Click("ctrinvsale", "PDF")
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
    End Sub

    <Fact>
    Public Sub ChallanColumnsArePinned()
        ' Frm_DeliveryChallan1's Fixed Item Left freezes the item column at the grid's left edge; Fixed Total Right
        ' puts the total column at its right edge.
        Seed()
        Dim list = OpenSaleList()
        Focus(list.GridView1, NewSaleInvoice(list))
        Dim frozen As String() = Nothing
        Dim lastColumn = ""
        OnWindow(Of Frm_DeliveryChallan1)(Sub(f)
                                              Dim grid = Descendants(f.GridControl1).OfType(Of DataGridView)().First()
                                              f.BarCheckItem1.Checked = True
                                              f.BarCheckItem2.Checked = True
                                              Dim cols = grid.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(c) c.DisplayIndex).ToList()
                                              frozen = cols.Where(Function(c) c.Frozen).Select(Function(c) c.HeaderText).ToArray()
                                              lastColumn = cols.Last().HeaderText
                                              f.Close()
                                          End Sub)
        Click("ctrinvsale", "Invoice To Delivery Challan")
        Assert.Equal({"Item"}, frozen)
        Assert.Equal("Total Amt.", lastColumn)
    End Sub

    ' The controls in a control, as the user sees them on the screen.
    Friend Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    <Fact>
    Public Sub SaleInvoiceBecomesQuotationAndChallan()
        ' Invoice To Quotation and Invoice To Delivery Challan save the invoice's lines as a new document.
        Seed()
        Dim list = OpenSaleList()
        Dim id = NewSaleInvoice(list)
        Focus(list.GridView1, id)
        OnWindow(Of Frm_Quotation1)(Sub(f) ClickItem(f.BarButtonItem1))
        Click("ctrinvsale", "Invoice To Quotation")
        Dim q = CInt(Db.Scalar("SELECT MAX(id) FROM Quotation"))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation_List WHERE [Quotation ID] = " & q)))
        OnWindow(Of Frm_DeliveryChallan1)(Sub(f) ClickItem(f.BarButtonItem1))
        Click("ctrinvsale", "Invoice To Delivery Challan")
        Dim c = CInt(Db.Scalar("SELECT MAX(id) FROM Delivery_Challan"))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Delivery_Challan_List WHERE [Challan ID] = " & c)))
    End Sub


    <Fact>
    Public Sub QuotationRateIsTheBillAmountPlusTheDiscount()
        ' In the quotation made from an invoice, a bill amount of 118 and a discount of 12 give the rate 130; applied
        ' to the first line (18 % tax) it keeps the rate 130 and a discount of 30 on the taxable 100.
        Seed()
        Dim list = OpenSaleList()
        Focus(list.GridView1, NewSaleInvoice(list))
        OnWindow(Of Frm_Quotation1)(Sub(f)
                                        f.GridView1.FocusedRowHandle = 0
                                        f.txtBillAmt.Text = "118"
                                        f.txtDis.Text = "12"
                                        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txtDis, {EventArgs.Empty})
                                        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel2, {EventArgs.Empty})
                                        ClickItem(f.BarButtonItem1)
                                    End Sub)
        Click("ctrinvsale", "Invoice To Quotation")
        Dim q = CInt(Db.Scalar("SELECT MAX(id) FROM Quotation"))
        Assert.Equal(130.0, CDbl(Db.Scalar("SELECT [1/Rate] FROM Quotation_List WHERE [Quotation ID] = " & q & " AND Item = '" & ItemA & "'")), 2)
        Assert.Equal(30.0, CDbl(Db.Scalar("SELECT [Total Discount] FROM Quotation_List WHERE [Quotation ID] = " & q & " AND Item = '" & ItemA & "'")), 2)
    End Sub

    Private Function OpenSaleList() As Sale_InvoiceWindow
        Return CType(OpenList(Function() New Sale_InvoiceWindow, "ctrinvsale"), Sale_InvoiceWindow)
    End Function

    ' ---- quotations and delivery challans ----

    ' Saves a new document with two lines through the list's New and returns its id.
    Private Function NewDocument(Of T As Form)(category As String, table As String, fill As Action(Of T)) As Integer
        OnWindow(Of T)(fill)
        Click(category, "New")
        Return CInt(Db.Scalar("SELECT MAX(id) FROM " & table))
    End Function

    <Fact>
    Public Sub QuotationIsCreatedEditedAndDeleted()
        ' The quotation list's New saves two lines, Edit changes one, Remove deletes all.
        Seed()
        Dim list = CType(OpenList(Function() New FrmQuotation, "ctrQuotationChallan"), FrmQuotation)
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      AddLine(f.GridView1, ItemA, 2, 100)
                                                                                      AddLine(f.GridView1, ItemB, 3, 50)
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation_List WHERE [Quotation ID] = " & id)))
        Focus(list.GridView1, id)
        OnWindow(Of Frm_Quotation)(Sub(f)
                                       SetFirstQuantity(f.GridView1, 5)
                                       ClickItem(f.BarButtonItem1)
                                   End Sub)
        Click("ctrQuotationChallan", "Edit")
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation_List WHERE [Quotation ID] = " & id)))
        Assert.Equal(5 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Quotation WHERE id = " & id)), 2)
        Focus(list.GridView1, id)
        Ui.MessageAnswer = DialogResult.Yes
        Click("ctrQuotationChallan", "Remove")
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation WHERE id = " & id)))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation_List WHERE [Quotation ID] = " & id)))
    End Sub

    <Fact>
    Public Sub QuotationPercentOnTheTotalDiscountTakesTheWholeLine()
        ' 10 % given with the line's Total Discount focused takes 10 % of the line (3 at 200), not of one unit.
        Seed()
        OpenList(Function() New FrmQuotation, "ctrQuotationChallan")
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      AddLine(f.GridView1, ItemA, 3, 200)
                                                                                      f.GridView1.FocusedRowHandle = 0
                                                                                      f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
                                                                                      f.TextEdit13.Text = "10"
                                                                                      GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel5, {EventArgs.Empty})
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Assert.Equal(60.0, CDbl(Db.Scalar("SELECT [Total Discount] FROM Quotation_List WHERE [Quotation ID] = " & id)), 2)
        Assert.Equal(540 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Quotation WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub QuotationBecomesSaleInvoice()
        ' Quotation To Invoice opens the new sale invoice with the quotation's lines; its Save keeps them.
        Seed()
        Dim list = CType(OpenList(Function() New FrmQuotation, "ctrQuotationChallan"), FrmQuotation)
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      AddLine(f.GridView1, ItemA, 2, 100)
                                                                                      AddLine(f.GridView1, ItemB, 3, 50)
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Focus(list.GridView1, id)
        Dim before = CInt(Db.Scalar("SELECT COALESCE(MAX(id), 0) FROM [Sale Invoice]"))
        ' The invoice asks each line's salesman (its Salesman column), which a quotation does not hold.
        OnWindow(Of New_Sale_Invoice1)(Sub(f)
                                           For r = 0 To f.GridView1.DataRowCount - 1
                                               f.GridView1.SetRowCellValue(r, f.ColSalesman_ID, SalesmanId)
                                           Next
                                           ClickItem(f.BarButtonItem1)
                                       End Sub)
        Click("ctrQuotationChallan", "Quotation To Invoice")
        Dim inv = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Assert.True(inv > before, String.Join(vbLf, Ui.Messages))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & inv)))
        Assert.Equal(2 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & inv)), 2)
    End Sub

    <Fact>
    Public Sub QuotationInvoiceRateIsTheBillAmountPlusTheDiscount()
        ' In the invoice made from a quotation, a bill amount of 118 and a discount of 12 give the rate 130; applied
        ' to the line (18 % tax) it keeps the rate 130 and a discount of 30 on the taxable 100.
        Seed()
        Dim list = CType(OpenList(Function() New FrmQuotation, "ctrQuotationChallan"), FrmQuotation)
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      AddLine(f.GridView1, ItemA, 2, 100)
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Focus(list.GridView1, id)
        OnWindow(Of New_Sale_Invoice1)(Sub(f)
                                           f.GridView1.SetRowCellValue(0, f.ColSalesman_ID, SalesmanId)
                                           f.GridView1.FocusedRowHandle = 0
                                           f.txtBillAmt.Text = "118"
                                           f.txtDis.Text = "12"
                                           GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txtDis, {EventArgs.Empty})
                                           GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel2, {EventArgs.Empty})
                                           ClickItem(f.BarButtonItem1)
                                       End Sub)
        Click("ctrQuotationChallan", "Quotation To Invoice")
        Dim inv = CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
        Assert.Equal(130.0, CDbl(Db.Scalar("SELECT [1/Rate] FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & inv & " AND Item = '" & ItemA & "'")), 2)
        Assert.Equal(30.0, CDbl(Db.Scalar("SELECT [Total Discount] FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & inv & " AND Item = '" & ItemA & "'")), 2)
    End Sub

    ' The grid's open in-cell editor, as the user sees it in the focused cell.
    Private Shared Function CellEditor(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraEditors.BaseEdit
        view.ShowEditor()
        Return OpenEditor(view)
    End Function

    ' The in-cell editor the grid has open, if any.
    Private Shared Function OpenEditor(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraEditors.BaseEdit
        Return CType(GetType(DevExpress.XtraGrid.Views.Grid.GridView).GetField("_editor", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(view), DevExpress.XtraEditors.BaseEdit)
    End Function

    Private Shared Sub PressEnter(editor As Control)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(editor, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' Picks an item for a new line as a user does: the item cell's look-up is dropped down and the item's row clicked.
    Private Shared Sub PickItem(view As DevExpress.XtraGrid.Views.Grid.GridView, item As Integer)
        If Not view.IsNewItemRow(view.FocusedRowHandle) Then view.AddNewRow()
        view.FocusedColumn = view.Columns("Item")
        Dim ed = CType(CellEditor(view), DevExpress.XtraEditors.GridLookUpEditBase)
        ed.Focus()
        GetType(DevExpress.XtraEditors.PopupBaseEdit).GetMethod("ShowPopup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ed, Nothing)
        Dim list = ed.Properties.View
        Dim h = Enumerable.Range(0, list.RowCount).First(Function(r) CInt(list.GetRowCellValue(r, "id")) = item)
        ' The click on the row's first cell: the mouse goes down and up on the drop-down's grid, which it focuses.
        Dim grid = CType(GetType(DevExpress.XtraGrid.Views.Grid.GridView).GetField("_dgv", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(list), DataGridView)
        grid.Focus()
        Dim cell = grid.GetCellDisplayRectangle(0, h, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2, 0)
        For Each m In {"OnMouseDown", "OnMouseUp", "OnClick", "OnMouseClick"}
            GetType(Control).GetMethod(m, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {at})
        Next
    End Sub

    <Fact>
    Public Sub QuotationLinesArePickedThroughTheItemLookUp()
        ' A quotation as a user enters it: each item is picked in the line's look-up (dropped down again for the second
        ' line), and the second line's quantity is typed and confirmed with Enter.
        Seed()
        OpenList(Function() New FrmQuotation, "ctrQuotationChallan")
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      PickItem(f.GridView1, ItemA)
                                                                                      PickItem(f.GridView1, ItemB)
                                                                                      f.GridView1.FocusedRowHandle = 1
                                                                                      f.GridView1.FocusedColumn = f.GridView1.Columns("Quantity")
                                                                                      Dim ed = CellEditor(f.GridView1)
                                                                                      ed.EditValue = 3D
                                                                                      PressEnter(ed)
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Quotation_List WHERE [Quotation ID] = " & id)))
        Assert.Equal(100 * 1.18, CDbl(Db.Scalar("SELECT [Total Amt.] FROM Quotation_List WHERE [Quotation ID] = " & id & " AND Item = '" & ItemA & "'")), 2)
        Assert.Equal(3 * 50 * 1.05, CDbl(Db.Scalar("SELECT [Total Amt.] FROM Quotation_List WHERE [Quotation ID] = " & id & " AND Item = '" & ItemB & "' AND Quantity = 3")), 2)
    End Sub

    <Fact>
    Public Sub KeysTypedAfterALookUpPickGoToTheInvoicesGrid()
        ' After an item is picked with a click in the line's look-up, the focus (where the next typed keys go) is in
        ' the invoice's grid, not in the closed drop-down's grid, where the keys renamed the picked item.
        Seed()
        OpenSaleList()
        Dim inGrid As Boolean
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          PickItem(f.GridView1, ItemA)
                                          inGrid = f.GridControl1.ContainsFocus
                                          f.Close()
                                      End Sub)
        Click("ctrinvsale", "New")
        Assert.True(inGrid, String.Join(vbLf, Ui.Messages))
    End Sub

    <Fact>
    Public Sub QuotationIsExportedToPdf()
        ' Invoice > Export To > PDF writes the quotation to the file the save dialog names.
        Seed()
        Dim list = CType(OpenList(Function() New FrmQuotation, "ctrQuotationChallan"), FrmQuotation)
        Dim id = NewDocument(Of Frm_Quotation)("ctrQuotationChallan", "Quotation", Sub(f)
                                                                                      Pick(f.TextEdit2, CustomerId)
                                                                                      AddLine(f.GridView1, ItemA, 2, 100)
                                                                                      AddLine(f.GridView1, ItemB, 3, 50)
                                                                                      ClickItem(f.BarButtonItem1)
                                                                                  End Sub)
        Focus(list.GridView1, id)
        Dim pdf = Path.Combine(Path.GetTempPath(), "quo" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Click("ctrQuotationChallan", "PDF")
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
    End Sub

    <Fact>
    Public Sub DeliveryChallanIsCreatedEditedExportedAndDeleted()
        ' The challan list's New saves two lines, Edit changes one, Export To PDF writes it, Remove deletes it.
        Seed()
        Dim list = CType(OpenList(Function() New DeliveryChallan, "ctrDeliveryChallan"), DeliveryChallan)
        Dim id = NewDocument(Of Frm_DeliveryChallan)("ctrDeliveryChallan", "Delivery_Challan", Sub(f)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  AddLine(f.GridView1, ItemA, 2, 100)
                                                                                                  AddLine(f.GridView1, ItemB, 3, 50)
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Delivery_Challan_List WHERE [Challan ID] = " & id)))
        Focus(list.GridView1, id)
        OnWindow(Of Frm_DeliveryChallan)(Sub(f)
                                             SetFirstQuantity(f.GridView1, 5)
                                             ClickItem(f.BarButtonItem1)
                                         End Sub)
        Click("ctrDeliveryChallan", "Edit")
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Delivery_Challan_List WHERE [Challan ID] = " & id)))
        Assert.Equal(5 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Delivery_Challan WHERE id = " & id)), 2)
        Focus(list.GridView1, id)
        Dim pdf = Path.Combine(Path.GetTempPath(), "dc" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Click("ctrDeliveryChallan", "PDF")
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        Ui.MessageAnswer = DialogResult.Yes
        Click("ctrDeliveryChallan", "Remove")
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Delivery_Challan WHERE id = " & id)))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Delivery_Challan_List WHERE [Challan ID] = " & id)))
    End Sub

    <Fact>
    Public Sub DeliveryChallanLineIsRecalculatedWhenLeftByAClick()
        ' A quantity typed into a line's Quantity cell and left by a click on the other line shows the line's new
        ' total at once (BeforeLeaveRow reads the posted quantity) and is saved with it.
        Seed()
        OpenList(Function() New DeliveryChallan, "ctrDeliveryChallan")
        Dim total As Object = Nothing
        Dim id = NewDocument(Of Frm_DeliveryChallan)("ctrDeliveryChallan", "Delivery_Challan", Sub(f)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  AddLine(f.GridView1, ItemA, 2, 100)
                                                                                                  AddLine(f.GridView1, ItemB, 3, 50)
                                                                                                  Ui.ClickCell(f.GridView1, 0, f.GridView1.Columns("Quantity"))
                                                                                                  OpenEditor(f.GridView1).EditValue = 5D
                                                                                                  Ui.ClickCell(f.GridView1, 1, f.GridView1.Columns("Quantity"))
                                                                                                  total = f.GridView1.GetRowCellValue(0, "Total Amt_")
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Equal(5 * 100 * 1.18, CDbl(total), 2)
        Assert.Equal(5 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Delivery_Challan WHERE id = " & id)), 2)
    End Sub

    <Fact>
    Public Sub DeliveryChallanDescriptionTypedInItsDropDownIsKeptByAClickOnTheGrid()
        ' Text typed into a line's Description drop-down, then a click on the grid (which closes the cell's editor):
        ' the drop-down closes first, keeping the text, and the line is saved with it.
        Seed()
        OpenList(Function() New DeliveryChallan, "ctrDeliveryChallan")
        Dim popup As Form = Nothing
        Dim id = NewDocument(Of Frm_DeliveryChallan)("ctrDeliveryChallan", "Delivery_Challan", Sub(f)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  AddLine(f.GridView1, ItemA, 2, 100)
                                                                                                  f.GridView1.FocusedColumn = f.GridView1.Columns("Description")
                                                                                                  Dim ed = CellEditor(f.GridView1)
                                                                                                  GetType(DevExpress.XtraEditors.PopupBaseEdit).GetMethod("ShowPopup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ed, Nothing)
                                                                                                  popup = f.OwnedForms.Last()
                                                                                                  Ui.Find(Of TextBox)(popup, "").Text = "fragile"
                                                                                                  Ui.ClickOn(CType(GetType(DevExpress.XtraGrid.Views.Grid.GridView).GetField("_dgv", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.GridView1), Control))
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.False(Ui.Get(Function() popup.Visible))
        Assert.Equal("fragile", CStr(Db.Scalar("SELECT Description FROM Delivery_Challan_List WHERE [Challan ID] = " & id)))
    End Sub

    <Fact>
    Public Sub DeliveryChallanItemPickedBeforeTheBusinessIsRefusedAndThenPickedAgain()
        ' An item picked before the business is refused with a message; once the business is picked, the same pick
        ' fills the line, which is saved with its item.
        Seed()
        OpenList(Function() New DeliveryChallan, "ctrDeliveryChallan")
        Dim id = NewDocument(Of Frm_DeliveryChallan)("ctrDeliveryChallan", "Delivery_Challan", Sub(f)
                                                                                                  PickItem(f.GridView1, ItemA)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  PickItem(f.GridView1, ItemA)
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Equal({"Business Name not available"}, Ui.Messages.Where(Function(m) m.Contains("Business")).ToArray())
        Assert.Equal(CStr(ItemA), CStr(Db.Scalar("SELECT Item FROM Delivery_Challan_List WHERE [Challan ID] = " & id)))
    End Sub

    <Fact>
    Public Sub DeliveryChallanPercentageTotalDiscountIsTakenOfTheLineValue()
        ' 10% typed in the discount panel with a line's Total Discount focused takes 10% of the line's value
        ' (4 x 250), which the line is saved with.
        Seed()
        OpenList(Function() New DeliveryChallan, "ctrDeliveryChallan")
        Dim id = NewDocument(Of Frm_DeliveryChallan)("ctrDeliveryChallan", "Delivery_Challan", Sub(f)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  AddLine(f.GridView1, ItemA, 4, 250)
                                                                                                  f.GridView1.FocusedRowHandle = 0
                                                                                                  f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
                                                                                                  f.TextEdit13.Text = "10"
                                                                                                  GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Descendants(f.WindowsUIButtonPanel5).OfType(Of Button)().First(), {EventArgs.Empty})
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Equal(100.0, CDbl(Db.Scalar("SELECT [Total Discount] FROM Delivery_Challan_List WHERE [Challan ID] = " & id)), 2)
        Assert.Equal(900 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Delivery_Challan WHERE id = " & id)), 2)
    End Sub

    ' ---- sale returns ----

    <Fact>
    Public Sub SaleReturnIsCreatedEditedAndExported()
        ' A return against a sale takes the sale's lines, Edit changes one, Export To PDF writes it.
        Seed()
        Dim inv = NewSaleInvoice(OpenSaleList())
        Dim list = CType(OpenList(Function() New SaleInvoice_Return, "ctrinvsaleReturn"), SaleInvoice_Return)
        Dim id = NewDocument(Of FrmSaleInvoice_Return)("ctrinvsaleReturn", "Sale_Invoice_Return", Sub(f)
                                                                                                      Pick(f.TextEdit1, inv)
                                                                                                      ClickItem(f.BarButtonItem1)
                                                                                                  End Sub)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Sale_Invoice_ReturnList WHERE [Invoice Code] = " & id)))
        Focus(list.GridView1, id)
        OnWindow(Of FrmSaleInvoice_Return1)(Sub(f)
                                                SetFirstQuantity(f.GridView1, 1)
                                                ClickItem(f.BarButtonItem1)
                                            End Sub)
        Click("ctrinvsaleReturn", "Edit")
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Sale_Invoice_ReturnList WHERE [Invoice Code] = " & id)))
        Assert.Equal(1 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM Sale_Invoice_Return WHERE id = " & id)), 2)
        Focus(list.GridView1, id)
        Dim pdf = Path.Combine(Path.GetTempPath(), "ret" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Click("ctrinvsaleReturn", "PDF")
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
    End Sub

    <Fact>
    Public Sub SaleReturnPercentOnTheTotalDiscountIsTakenOfTheLineValue()
        ' 10% applied on a line's Total Discount is 10% of quantity times rate, in a new return and in its edit.
        Seed()
        Dim inv = NewSaleInvoice(OpenSaleList())
        Dim list = CType(OpenList(Function() New SaleInvoice_Return, "ctrinvsaleReturn"), SaleInvoice_Return)
        Dim tenPercent = Sub(view As DevExpress.XtraGrid.Views.Grid.GridView, box As DevExpress.XtraEditors.TextEdit, apply As Control, item As Integer)
                             view.FocusedRowHandle = Enumerable.Range(0, view.DataRowCount).First(Function(r) CInt(view.GetRowCellValue(r, "Item")) = item)
                             view.FocusedColumn = view.Columns("Total Discount")
                             box.Text = "10"
                             GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(apply, {EventArgs.Empty})
                         End Sub
        Dim id = NewDocument(Of FrmSaleInvoice_Return)("ctrinvsaleReturn", "Sale_Invoice_Return", Sub(f)
                                                                                                      Pick(f.TextEdit1, inv)
                                                                                                      tenPercent(f.GridView1, f.TextEdit13, f.WindowsUIButtonPanel5, ItemA)
                                                                                                      ClickItem(f.BarButtonItem1)
                                                                                                  End Sub)
        Dim discount = Function(item As Integer) CDbl(Db.Scalar("SELECT [Total Discount] FROM Sale_Invoice_ReturnList WHERE [Invoice Code] = " & id & " AND Item = '" & item & "'"))
        Assert.Equal(2 * 100 * 0.1, discount(ItemA), 2)
        Focus(list.GridView1, id)
        OnWindow(Of FrmSaleInvoice_Return1)(Sub(f)
                                                tenPercent(f.GridView1, f.TextEdit13, f.WindowsUIButtonPanel5, ItemB)
                                                ClickItem(f.BarButtonItem1)
                                            End Sub)
        Click("ctrinvsaleReturn", "Edit")
        Assert.Equal(3 * 50 * 0.1, discount(ItemB), 2)
    End Sub

    ' ---- purchase ----

    Private Function NewPurchaseInvoice() As Integer
        Return NewDocument(Of New_Purchase_Invoice)("ctrinvpurchase", "[Purchase Invoice]", Sub(f)
                                                                                                Pick(f.TextEdit1, "P-" & Guid.NewGuid().ToString("N").Substring(0, 6))
                                                                                                Pick(f.TextEdit2, CustomerId)
                                                                                                AddLine(f.GridView1, ItemA, 2, 80)
                                                                                                AddLine(f.GridView1, ItemB, 3, 40)
                                                                                                ClickItem(f.BarButtonItem1)
                                                                                            End Sub)
    End Function

    <Fact>
    Public Sub PurchaseInvoiceIsEnteredEditedAndOrdered()
        ' New saves two lines, Edit changes one, Change Attention saves a purchase order with the lines.
        Seed()
        Dim list = CType(OpenList(Function() New frm_Purchase_Invoice, "ctrinvpurchase"), frm_Purchase_Invoice)
        Dim id = NewPurchaseInvoice()
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & id & "'")))
        Focus(list.GridView1, id)
        OnWindow(Of New_Purchase_Invoice)(Sub(f)
                                              SetFirstQuantity(f.GridView1, 5)
                                              ClickItem(f.BarButtonItem1)
                                          End Sub)
        Click("ctrinvpurchase", "Edit")
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & id & "'")))
        Assert.Equal(5 * 80 * 1.18 + 3 * 40 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Purchase Invoice] WHERE id = " & id)), 2)
        Focus(list.GridView1, id)
        OnWindow(Of FrmNewPurchase_Order1)(Sub(f) ClickItem(f.BarButtonItem1))
        Click("ctrinvpurchase", "Change Attention")
        Dim order = CInt(Db.Scalar("SELECT MAX(id) FROM Purchase_Invoice_Order"))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Purchase_Invoice_Order_List WHERE Order_Id = " & order)))
    End Sub

    <Fact>
    Public Sub PurchaseItemPickedBeforeTheSupplierIsPickedAgainAfterIt()
        ' An item picked before the supplier is refused with "Fill Data"; picked again once the supplier is in, the
        ' line takes the item's purchase price.
        Seed()
        OpenList(Function() New frm_Purchase_Invoice, "ctrinvpurchase")
        Dim id = NewDocument(Of New_Purchase_Invoice)("ctrinvpurchase", "[Purchase Invoice]", Sub(f)
                                                                                                  Pick(f.TextEdit1, "P-" & Guid.NewGuid().ToString("N").Substring(0, 6))
                                                                                                  PickItem(f.GridView1, ItemA)
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  PickItem(f.GridView1, ItemA)
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Equal(1, Ui.Messages.Where(Function(m) m = "Fill Data").Count())
        Assert.Equal(80.0, CDbl(Db.Scalar("SELECT [1/Rate] FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & id & "'")), 2)
    End Sub

    <Fact>
    Public Sub PurchaseLineKeepsItsQuantityWhenItsTotalAndQuantityAreRefused()
        ' In the line's total-and-quantity flyout, a quantity of 0.0 and a total that is no number are each refused
        ' with a message, and the line keeps its quantity.
        Seed()
        OpenList(Function() New frm_Purchase_Invoice, "ctrinvpurchase")
        Dim apply = Sub(f As New_Purchase_Invoice, total As String, qty As String)
                        f.GridView1.FocusedRowHandle = 0
                        f.TextEdit8.Text = total
                        f.TextEdit9.Text = qty
                        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.WindowsUIButtonPanel4, {EventArgs.Empty})
                    End Sub
        Dim id = NewDocument(Of New_Purchase_Invoice)("ctrinvpurchase", "[Purchase Invoice]", Sub(f)
                                                                                                  Pick(f.TextEdit1, "P-" & Guid.NewGuid().ToString("N").Substring(0, 6))
                                                                                                  Pick(f.TextEdit2, CustomerId)
                                                                                                  AddLine(f.GridView1, ItemA, 2, 80)
                                                                                                  apply(f, "100", "0.0")
                                                                                                  apply(f, "abc", "5")
                                                                                                  ClickItem(f.BarButtonItem1)
                                                                                              End Sub)
        Assert.Contains("Please Enter some value or Zero not allow.", Ui.Messages)
        Assert.Equal(2.0, CDbl(Db.Scalar("SELECT Quantity FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & id & "'")), 2)
    End Sub

    <Fact>
    Public Sub PurchaseInvoiceInTheLedgerIsNotDeleted()
        ' Delete refuses an invoice that the supplier's ledger holds.
        Seed()
        Dim list = CType(OpenList(Function() New frm_Purchase_Invoice, "ctrinvpurchase"), frm_Purchase_Invoice)
        Dim id = NewPurchaseInvoice()
        Focus(list.GridView1, id)
        Ui.MessageAnswer = DialogResult.Yes
        Click("ctrinvpurchase", "Delete")
        Assert.Contains(Ui.Messages, Function(m) m.StartsWith("Delete operation has failed"))
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Purchase Invoice] WHERE id = " & id)))
    End Sub

    <Fact>
    Public Sub PurchaseOrderIsCreatedInvoicedPrintedAndDeleted()
        ' The order list's New saves two lines, Order To Invoice saves them as a purchase invoice,
        ' Print and Quick Print preview the order (its two layouts), and the main window's Delete Order removes the order and its lines.
        Seed()
        Dim list = CType(OpenList(Function() New FrmPurchase_Order, "PurchaseOrder"), FrmPurchase_Order)
        Dim id = NewDocument(Of FrmNewPurchase_Order)("PurchaseOrder", "Purchase_Invoice_Order", Sub(f)
                                                                                                   Pick(f.TextEdit1, "O-1")
                                                                                                   Pick(f.TextEdit2, CustomerId)
                                                                                                   AddLine(f.GridView1, ItemA, 2, 80)
                                                                                                   AddLine(f.GridView1, ItemB, 3, 40)
                                                                                                   ClickItem(f.BarButtonItem1)
                                                                                               End Sub)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM Purchase_Invoice_Order_List WHERE Order_Id = " & id)))
        Focus(list.GridView1, id)
        OnWindow(Of New_Purchase_Invoice1)(Sub(f)
                                               Pick(f.TextEdit1, "P-" & Guid.NewGuid().ToString("N").Substring(0, 6))
                                               ClickItem(f.BarButtonItem1)
                                           End Sub)
        Click("PurchaseOrder", "Order To Invoice")
        Dim inv = CInt(Db.Scalar("SELECT MAX(id) FROM [Purchase Invoice]"))
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & inv & "'")))
        Focus(list.GridView1, id)
        Dim pages As New List(Of String)
        Ui.Handlers.Add(Function(f)
                            If f.Text <> "Print Preview" Then Return False
                            pages.Add(f.Controls.OfType(Of ToolStrip)().Single().Items(1).Text)
                            f.Close()
                            Return True
                        End Function)
        Click("PurchaseOrder", "Print")
        Click("PurchaseOrder", "Quick Print")
        Assert.Equal({"1 page(s)", "1 page(s)"}, pages)
        Ui.MessageAnswer = DialogResult.Yes
        ClickDeleteOrder()
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Purchase_Invoice_Order WHERE id = " & id)))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Purchase_Invoice_Order_List WHERE Order_Id = " & id)))
    End Sub

    <Fact>
    Public Sub PurchaseOrderListOpenedAgainDeletesOnceForTheListShown()
        ' Opened a second time, the order list's Delete Order on the main window asks once and deletes the order focused in it.
        Seed()
        OpenList(Function() New FrmPurchase_Order, "PurchaseOrder")
        Dim list = CType(OpenList(Function() New FrmPurchase_Order, "PurchaseOrder"), FrmPurchase_Order)
        Dim id = NewDocument(Of FrmNewPurchase_Order)("PurchaseOrder", "Purchase_Invoice_Order", Sub(f)
                                                                                                   Pick(f.TextEdit1, "O-3")
                                                                                                   Pick(f.TextEdit2, CustomerId)
                                                                                                   AddLine(f.GridView1, ItemA, 2, 80)
                                                                                                   ClickItem(f.BarButtonItem1)
                                                                                               End Sub)
        Focus(list.GridView1, id)
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Do(Sub() Ui.Messages.Clear())
        ClickDeleteOrder()
        Assert.Equal({"Are you sure to delete this Quotation?Series does not maintain.", "Delete Record Successfull....."}, Ui.Messages)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Purchase_Invoice_Order WHERE id = " & id)))
    End Sub

    ' Delete Order is an edit item without an editor on the main window's ribbon: its caption is clicked.
    Private Shared Sub ClickDeleteOrder()
        Ui.Do(Sub()
                  Dim ribbon = MainForm.RibbonControl1
                  Dim handle = ribbon.Handle
                  ribbon.SelectedPage = ribbon.Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage).First(Function(p) p.Groups.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup).Any(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink).Any(Function(l) l.Item Is MainForm.edtDeleteOrder)))
                  Dim caption As Control = Nothing
                  For i = 1 To 50
                      Application.DoEvents()
                      caption = AccountTests.Strips(ribbon).SelectMany(Function(s) s.Items.OfType(Of ToolStripControlHost)).SelectMany(Function(h) h.Control.Controls.Cast(Of Control)).FirstOrDefault(Function(c) c.Text = "Delete Order")
                      If caption IsNot Nothing Then Exit For
                      Threading.Thread.Sleep(20)
                  Next
                  caption.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caption, {EventArgs.Empty})
              End Sub)
    End Sub

    <Fact>
    Public Sub OrderToInvoiceItemPickedWithoutAnInvoiceNumberIsPickedAgainAfterIt()
        ' In the invoice made from an order, an item picked while the invoice number is cleared is refused with
        ' "Fill Data"; picked again once a number is in, it is saved as a third line.
        Seed()
        Dim list = CType(OpenList(Function() New FrmPurchase_Order, "PurchaseOrder"), FrmPurchase_Order)
        Dim id = NewDocument(Of FrmNewPurchase_Order)("PurchaseOrder", "Purchase_Invoice_Order", Sub(f)
                                                                                                   Pick(f.TextEdit1, "O-2")
                                                                                                   Pick(f.TextEdit2, CustomerId)
                                                                                                   AddLine(f.GridView1, ItemA, 2, 80)
                                                                                                   AddLine(f.GridView1, ItemB, 3, 40)
                                                                                                   ClickItem(f.BarButtonItem1)
                                                                                               End Sub)
        Focus(list.GridView1, id)
        OnWindow(Of New_Purchase_Invoice1)(Sub(f)
                                               Pick(f.TextEdit1, "")
                                               PickItem(f.GridView1, ItemA)
                                               Pick(f.TextEdit1, "P-" & Guid.NewGuid().ToString("N").Substring(0, 6))
                                               PickItem(f.GridView1, ItemA)
                                               ClickItem(f.BarButtonItem1)
                                           End Sub)
        Click("PurchaseOrder", "Order To Invoice")
        Dim inv = CInt(Db.Scalar("SELECT MAX(id) FROM [Purchase Invoice]"))
        Assert.Equal(1, Ui.Messages.Where(Function(m) m = "Fill Data").Count())
        Assert.Equal(3L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Purchase Invoice Item List] WHERE [Invoice Code] = '" & inv & "'")))
    End Sub

    ' ---- receipts ----

    <Fact>
    Public Sub ReceiptIsRecordedEditedAndDeleted()
        ' The receipt list's New records a payment from the customer, Edit changes it, Delete removes it.
        Seed()
        Dim list = CType(OpenList(Function() New Receipt, "ctrpayment"), Receipt)
        OnWindow(Of New_Receipt)(Sub(f)
                                     Pick(f.LookUpEdit1, CustomerId)
                                     Pick(f.AmountSpinEdit, 250)
                                     f.SimpleButton1.PerformClick()
                                 End Sub)
        Click("ctrpayment", "New")
        Assert.Equal(250.0, CDbl(Db.Scalar("SELECT MAX(Amount) FROM Receipt")))
        Dim id = CInt(Db.Scalar("SELECT MAX(id) FROM Receipt"))
        Focus(list.GridView1, id)
        OnWindow(Of New_Receipt)(Sub(f)
                                     Pick(f.AmountSpinEdit, 300)
                                     f.SimpleButton1.PerformClick()
                                 End Sub)
        Click("ctrpayment", "Edit")
        Assert.Equal(300.0, CDbl(Db.Scalar("SELECT Amount FROM Receipt WHERE id = " & id)))
        ' Its PDF (Receipt_Report.repx, exported after the list's task hands it back to the window) shows the new amount.
        Focus(list.GridView1, id)
        Dim pdf = Path.Combine(Path.GetTempPath(), "receipt" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        Click("ctrpayment", "PDF")
        Dim until = Now.AddSeconds(30)
        Do Until Ui.Messages.Any(Function(m) m.Contains("Open location")) OrElse Now > until
            Threading.Thread.Sleep(200)
        Loop
        Assert.Contains("300.00", ReportsTests.PdfText(pdf))
        Focus(list.GridView1, id)
        Ui.MessageAnswer = DialogResult.Yes
        Click("ctrpayment", "Delete")
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM Receipt WHERE id = " & id)))
        Assert.True(Ui.Get(Function() list.FindForm().Enabled))
    End Sub

    <Fact>
    Public Sub ReceiptIsPostedUnderItsOwnNumber()
        ' A receipt saved after earlier ones takes the next receipt number; its customer's and its bank's ledger
        ' entries carry that number.
        Seed()
        Db.Scalar("INSERT INTO Receipt ([Receipt Number], [Date], Amount, [Company Code]) VALUES ('RC00041', '2019-06-10', 10, " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO [Bank Balance Ledger] ([Type], [Company Code], identy, [Closing Balance]) VALUES ('Opening', " & _CompanyCode & ", 4100, 500)")
        OpenList(Function() New Receipt, "ctrpayment")
        OnWindow(Of New_Receipt)(Sub(f)
                                     Pick(f.LookUpEdit1, CustomerId)
                                     Pick(f.LookUpEdit2, 4100)
                                     Pick(f.AmountSpinEdit, 120)
                                     f.SimpleButton1.PerformClick()
                                 End Sub)
        Click("ctrpayment", "New")
        Dim number = CStr(Db.Scalar("SELECT [Receipt Number] FROM Receipt WHERE id = (SELECT MAX(id) FROM Receipt)"))
        Assert.Equal("RC00042", number)
        Assert.Equal(number, CStr(Db.Scalar("SELECT [Doc No] FROM [Business Balance Ledger] WHERE id = (SELECT MAX(id) FROM [Business Balance Ledger] WHERE Identy = " & CustomerId & ")")))
        Assert.Equal(number, CStr(Db.Scalar("SELECT [Doc No] FROM [Bank Balance Ledger] WHERE id = (SELECT MAX(id) FROM [Bank Balance Ledger] WHERE identy = 4100)")))
    End Sub

    ' ---- salesmen ----

    <Fact>
    Public Sub SalesmanIsAdded()
        ' The main window's Salesman item opens the master; Save stores the salesman.
        OnWindow(Of SalesMan_Master)(Sub(f)
                                         f.txtSalesCode.Text = "S1"
                                         f.TextEdit1.Text = "Ravi"
                                         f.txtMobileNo.Text = "9000000001"
                                         f.btnSave.PerformClick()
                                         f.Close()
                                     End Sub)
        Ui.Do(Sub() ClickItem(MainForm.BarButtonItem239))
        Assert.Equal("9000000001", CStr(Db.Scalar("SELECT Moblie_No FROM SalesMan_Master WHERE Saleman_Name = 'Ravi'")))
    End Sub

    <Fact>
    Public Sub SalesmanLoadedForEditIsSavedInItsOwnRow()
        ' A salesman loaded by a double-click on its row is saved over that row, even when another row was clicked
        ' before Save.
        Db.Scalar("INSERT INTO SalesMan_Master (Saleman_Code, Saleman_Name, Moblie_No, Company_ID) VALUES ('E1', 'Kiran', '9000000011', " & _CompanyCode & "), ('E2', 'Lata', '9000000012', " & _CompanyCode & ")")
        Dim kiran = CInt(Db.Scalar("SELECT Salesman_ID FROM SalesMan_Master WHERE Saleman_Name = 'Kiran'"))
        Dim lata = CInt(Db.Scalar("SELECT Salesman_ID FROM SalesMan_Master WHERE Saleman_Name = 'Lata'"))
        OnWindow(Of SalesMan_Master)(Sub(f)
                                         Dim v = f.GridView1
                                         Dim rowOf = Function(id As Integer) Enumerable.Range(0, v.RowCount).First(Function(r) CInt(v.GetRowCellValue(r, "Salesman_ID")) = id)
                                         v.FocusedRowHandle = rowOf(kiran)
                                         GetType(SalesMan_Master).GetMethod("GridView1_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {v, EventArgs.Empty})
                                         v.FocusedRowHandle = rowOf(lata)
                                         f.txtMobileNo.Text = "9000000099"
                                         f.btnSave.PerformClick()
                                         f.Close()
                                     End Sub)
        Ui.Do(Sub() ClickItem(MainForm.BarButtonItem239))
        Assert.Equal("", String.Join(vbLf, Ui.Messages))
        Assert.Equal("9000000099", CStr(Db.Scalar("SELECT Moblie_No FROM SalesMan_Master WHERE Salesman_ID = " & kiran)))
        Assert.Equal("9000000012", CStr(Db.Scalar("SELECT Moblie_No FROM SalesMan_Master WHERE Salesman_ID = " & lata)))
    End Sub

    <Fact>
    Public Sub SaleInvoiceQuantityIsTypedIntoAClickedCell()
        ' An invoice as a user types a line's quantity: a click on the Quantity cell opens its editor with no F2; closed, a digit
        ' typed on the cell opens it again starting with that digit, and Enter posts it.
        Seed()
        OpenSaleList()
        Dim opened = False
        Dim started As String = Nothing
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          Pick(f.TextEdit2, CustomerId)
                                          AddLine(f.GridView1, ItemA, 2, 100)
                                          AddLine(f.GridView1, ItemB, 3, 50)
                                          Ui.ClickCell(f.GridView1, 0, f.GridView1.Columns("Quantity"))
                                          opened = OpenEditor(f.GridView1) IsNot Nothing
                                          f.GridView1.HideEditor()
                                          Ui.TypeOnGrid(f.GridView1, "7"c)
                                          started = OpenEditor(f.GridView1)?.Text
                                          PressEnter(OpenEditor(f.GridView1))
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Assert.True(opened, String.Join(vbLf, Ui.Messages))
        Assert.Equal("7", started)
        Assert.Equal(7.0, CDbl(Db.Scalar("SELECT Quantity FROM [Sale Invoice Item List] WHERE Item = '" & ItemA & "' AND [Invoice Code] = (SELECT MAX(id) FROM [Sale Invoice])")))
    End Sub
End Class
