Imports System.ComponentModel
Imports System.Reflection
Imports LanroVel

' Sales, quotations, challans and purchase (J39-J72): each list, opened as Startup opens it, builds its
' ribbon page; its buttons open the editors, which save, edit, delete, print and convert documents.
Public Class EditorsTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        ' The program's code loads its images by relative paths such as "Images\G.png"; its build folder holds them.
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Environment.CurrentDirectory = {"Debug", "Release"}.Select(Function(c) Path.Combine(repo, "001_LanroVel", "src", "bin", c, "net48")).First(Function(d) File.Exists(Path.Combine(d, "LanroVel.exe")))
        ' The build's copy under backslash names skips names with spaces ("Images\PrintListRange (2).png"): made
        ' here with cp, as managed file calls map backslashes under MONO_IOMAP.
        Dim script = Path.Combine(Path.GetTempPath(), "r3images.sh")
        File.WriteAllText(script, "cd Images && for f in *\ *; do [ -e ""../Images\\$f"" ] || cp ""$f"" ""../Images\\$f""; done" & vbLf)
        Using p = Process.Start(New ProcessStartInfo("sh", script) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
    End Sub

    ' ---- helpers ----

    ' The program's main window (its default instance), whose ribbon the lists build their pages in.
    Private Shared ReadOnly Property MainForm As Startup
        Get
            Return LanroVel.My.MyProject.Forms.Startup
        End Get
    End Property

    ' A customer (as New_Business saves one, with its opening ledger row) and two items, once per class.
    Private Shared Seeded As Boolean
    Private Shared CustomerId, ItemA, ItemB As Integer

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
        CustomerId = b.id : ItemA = a.id : ItemB = c.id
        Seeded = True
    End Sub

    ' The list in a window of its own (Startup puts it in its panel); its Load builds the ribbon page.
    Private Function OpenList(make As Func(Of Control), category As String) As Control
        Dim list As Control = Nothing
        Ui.Do(Sub()
                  For Each old In MainForm.RibbonControl1.PageCategories.Where(Function(p) p.Name = category).ToList()
                      MainForm.RibbonControl1.PageCategories.Remove(old)
                  Next
                  Dim host As New Form With {.Width = 1000, .Height = 700}
                  list = make()
                  list.Dock = DockStyle.Fill
                  host.Controls.Add(list)
                  host.Show()
              End Sub)
        Dim until = Now.AddSeconds(5)
        Do Until Ui.Get(Function() MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = category)) OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return list
    End Function

    Private Function RibbonItem(category As String, caption As String) As DevExpress.XtraBars.BarItem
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
        Return items.First(Function(i) i.Caption = caption)
    End Function

    ' A click on a ribbon item of the list's page (runs on the UI thread; modal editors are answered by handlers).
    Private Sub Click(category As String, caption As String)
        Ui.Do(Sub() ClickItem(RibbonItem(category, caption)))
    End Sub

    Private Shared Sub ClickItem(item As DevExpress.XtraBars.BarItem)
        item.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {Nothing, Nothing})
    End Sub

    ' Answers the next window of type T once with the given action.
    Private Sub OnWindow(Of T As Form)(act As Action(Of T))
        Dim done = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse TypeOf f IsNot T Then Return False
                            done = True
                            act(CType(f, T))
                            Return True
                        End Function)
    End Sub

    ' ---- sale invoices ----

    ' Fills a line of New_Sale_Invoice as picking the item does, then moves on (FocusedColumnChanged recalculates it).
    Private Shared Sub AddSaleLine(f As New_Sale_Invoice, item As Integer, qty As Double, rate As Double)
        f.GridView1.AddNewRow()
        f.GridView1.SetFocusedRowCellValue(f.colItem, item)
        f.GridView1.SetFocusedRowCellValue(f.colQuantity, qty)
        f.GridView1.SetFocusedRowCellValue(f.col1rate, rate)
        f.GridView1.SetFocusedRowCellValue(f.col1discount, 0)
        f.GridView1.SetFocusedRowCellValue(f.colCGST, 9)
        f.GridView1.SetFocusedRowCellValue(f.colSGST, 9)
        f.GridView1.SetFocusedRowCellValue(f.colIGST, 0)
        f.GridView1.SetFocusedRowCellValue(f.colCESS, 0)
        f.GridView1.FocusedColumn = f.GridView1.VisibleColumns(1)
        f.GridView1.FocusedColumn = f.GridView1.VisibleColumns(0)
        f.GridView1.UpdateCurrentRow()
    End Sub

    Private Function NewSaleInvoice(list As Sale_InvoiceWindow) As Integer
        OnWindow(Of New_Sale_Invoice)(Sub(f)
                                          f.TextEdit2.EditValue = CustomerId
                                          AddSaleLine(f, ItemA, 2, 100)
                                          AddSaleLine(f, ItemB, 3, 50)
                                          ClickItem(f.BarButtonItem1)
                                      End Sub)
        Click("ctrinvsale", "New")
        Return CInt(Db.Scalar("SELECT MAX(id) FROM [Sale Invoice]"))
    End Function

    <Fact>
    Public Sub SaleInvoiceIsCreatedWithTwoLines()
        ' J40 (the list's New; J39, the list showing it, is not checked: its grid gets no rows, see the report)
        Seed()
        Dim list = OpenSaleList()
        Dim id = NewSaleInvoice(list)
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM [Sale Invoice Item List] WHERE [Invoice Code] = " & id)))
        Assert.Equal(2 * 100 * 1.18 + 3 * 50 * 1.18, CDbl(Db.Scalar("SELECT [Grand Total] FROM [Sale Invoice] WHERE id = " & id)), 2)
    End Sub

    ' The list as its Load builds it (the Load's work, run here: in the test host the list's Load, which hands
    ' its work to the UI thread through Task.Run and Invoke, does not build the page).
    Private Function OpenSaleList() As Sale_InvoiceWindow
        Dim list = CType(OpenList(Function() New Sale_InvoiceWindow, "ctrinvsale"), Sale_InvoiceWindow)
        Ui.Do(Sub()
                  If MainForm.RibbonControl1.PageCategories.Any(Function(p) p.Name = "ctrinvsale") Then Return
                  GridMajorProperty(list.GridView1, False, GridDesign.Advanced, True)
                  list.CreateOwnPage({"Invoice", "ctrinvsale"}, Drawing.Color.FromArgb(146, 200, 152), {"Sale", "pagesforsale"})
                  list.refresh()
              End Sub)
        Return list
    End Function

End Class
