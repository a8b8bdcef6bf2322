Imports System.Drawing
Imports LanroVel

' Masters, items, contacts, bank and expenses, opened as the ribbon items and "+" buttons
' open them (GlobalModule.Child shows them modal) and driven through their own buttons.
Public Class MastersTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        ' The program reads its images and reports by relative paths from its own folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ImagesUnderBackslashNames()
        Ui.Reset()
        Session.SignInAsAdmin()
        ' The main window is made first in the program (its start form); Child takes its icon from it, and the
        ' lists build their ribbon pages in it through its window.
        Ui.Do(Sub() Assert.NotEqual(IntPtr.Zero, Global.LanroVel.My.MyProject.Forms.Startup.Handle))
        ' GlobalModule.ErrorMessage opens the error report (Report) with the exception: kept and closed.
        Ui.Handlers.Add(Function(f)
                            If TypeOf f IsNot Report Then Return False
                            Errors.Add(ErrorReport)
                            f.Close()
                            Return True
                        End Function)
    End Sub

    Private ReadOnly Errors As New List(Of String)

    ' Runs the body on the UI thread; an error the program reported fails the test with its text.
    Private Sub Run(body As Action)
        Ui.Do(body, 30)
        Assert.Equal("", String.Join(vbLf, Errors))
    End Sub

    ' Mono's GDI+ takes "images\splash.png" literally: the program's build copies each image beside it under
    ' that name (LanroVel.vbproj, ImagesUnderBackslashNames); the test folder gets the same copies.
    Private Shared Sub ImagesUnderBackslashNames()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Dim present = New HashSet(Of String)(Directory.GetFiles(root).Select(Function(f) Path.GetFileName(f)))
        For Each folder In {"images", "Images"}
            If Not Directory.Exists(Path.Combine(root, folder)) Then Continue For
            For Each f In Directory.GetFiles(Path.Combine(root, folder), "*", SearchOption.AllDirectories)
                Dim name = f.Substring(root.Length).TrimStart("/"c)
                If name.Contains("\") OrElse present.Contains(name.Replace("/", "\")) Then Continue For
                Copy(f, Path.Combine(root, name.Replace("/", "\")))
            Next
        Next
        ' The item form loads its letter icons from StartupPath & "\\Icons\\X.png" (the test host's folder):
        ' found through MONO_IOMAP in Icons, read by GDI+ under the literal name.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Icons"))
        For Each f In Directory.GetFiles(Path.Combine(root, "Icons"))
            File.Copy(f, Path.Combine(Application.StartupPath, "Icons", Path.GetFileName(f)), True)
            Copy(f, Application.StartupPath & "\\Icons\\" & Path.GetFileName(f))
        Next
    End Sub

    ' MONO_IOMAP would map a literal name back onto the file itself: cp writes it as it is (single quotes keep
    ' the backslashes as they are).
    Friend Shared Sub Copy(source As String, target As String)
        Using cp = Process.Start(New ProcessStartInfo("cp", $"'{source}' '{target}'") With {.UseShellExecute = False})
            cp.WaitForExit()
        End Using
    End Sub

    ' Acts once on the first window of type T that opens (Child shows it modal). The action runs on the
    ' window's own loop, so the windows and message boxes it opens are answered too; a failure in it is
    ' the test's, and the window is closed after it if still open.
    Private Sub OnDialog(Of T As Form)(act As Action(Of T))
        OnDialogWhere(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ' The grid's edit form (GridView.ShowEditForm, titled by the grid's options), which the next button press opens: posted on the
    ' window's loop, it types the values under their captions and presses Update once the form shows.
    Private Sub OnEditForm(owner As Control, ParamArray captionsAndValues() As String)
        Dim tries = 0
        Dim fill As Action = Nothing
        fill = Sub()
                   Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.GetType() Is GetType(Form) AndAlso o.Visible)
                   If f Is Nothing Then
                       tries += 1
                       Threading.Thread.Sleep(10)
                       If tries < 300 Then owner.BeginInvoke(fill) Else Errors.Add("the edit form did not open")
                       Return
                   End If
                   Dim table = f.Controls.OfType(Of TableLayoutPanel)().Single()
                   For i = 0 To captionsAndValues.Length - 1 Step 2
                       Dim label = table.Controls.OfType(Of Label)().Single(Function(l) l.Text = captionsAndValues(i) & ":")
                       Dim editor = table.GetControlFromPosition(table.GetColumn(label) + 1, table.GetRow(label))
                       editor.Text = captionsAndValues(i + 1)
                   Next
                   f.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = "Update").PerformClick()
               End Sub
        owner.BeginInvoke(fill)
    End Sub

    Private Sub OnDialogWhere(test As Func(Of Form, Boolean), act As Action(Of Form))
        Dim done As Boolean = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse Not test(f) Then Return False
                            done = True
                            f.BeginInvoke(New Action(Sub()
                                                         Try
                                                             act(f)
                                                         Catch ex As Exception
                                                             Errors.Add(ex.ToString())
                                                         End Try
                                                         If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                                                     End Sub))
                            Return True
                        End Function)
    End Sub

    ' Types a value into a bound editor and leaves it: the binding writes it to the row.
    Private Shared Sub Enter(editor As DevExpress.XtraEditors.BaseEdit, value As Object)
        editor.EditValue = value
        For Each b As Binding In editor.DataBindings
            b.WriteValue()
        Next
    End Sub

    ' The values of a table's field (deleted rows left out).
    Private Shared Function Column(table As DataTable, name As String) As List(Of String)
        Return table.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) Convert.ToString(r(name))).ToList()
    End Function

    ' The HSN/SAC master (ribbon, default instance) keeps a new code.
    <Fact>
    Public Sub HsnCode()
        OnDialog(Of HSN_Code)(Sub(f)
                                  OnEditForm(f, "HSN_Code", "0901")
                                  f.SimpleButton1.PerformClick()
                                  f.SimpleButton4.PerformClick()
                              End Sub)
        Run(Sub() Child(Global.LanroVel.My.MyProject.Forms.HSN_Code, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM HSN WHERE HSN_Code = '0901'")))
    End Sub

    ' Letters typed as a code's IGST in the edit form are refused with the column's message and the form stays
    ' open; the rate then typed is kept.
    <Fact>
    Public Sub HsnCodeRefusesLettersAsARate()
        Dim retyped = False
        Ui.Handlers.Add(Function(f)
                            If retyped OrElse f.GetType() IsNot GetType(Form) OrElse Not Ui.Messages.Any(Function(m) m.Contains("IGST")) Then Return False
                            retyped = True
                            OnEditForm(f, "IGST", "5")
                            Return True
                        End Function)
        OnDialog(Of HSN_Code)(Sub(f)
                                  OnEditForm(f, "HSN_Code", "0903", "IGST", "abc")
                                  f.SimpleButton1.PerformClick()
                                  f.SimpleButton4.PerformClick()
                              End Sub)
        Run(Sub() Child(Global.LanroVel.My.MyProject.Forms.HSN_Code, False))
        Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("Exception"))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM HSN WHERE HSN_Code = '0903' AND IGST = 5")))
    End Sub

    ' A new contact saved by New_Business.
    <Fact>
    Public Sub NewContact()
        OnDialog(Of New_Business)(Sub(f)
                                      Enter(f.TextEdit1, "Ravi Traders")
                                      Enter(f.TextEdit3, "Ravi")
                                      Enter(f.StateComboBoxEdit, f.StateComboBoxEdit.Properties.Items(0))
                                      Enter(f.MobileTextEdit, "9876543210")
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        Run(Sub() Child(New New_Business(Mode.NewRow, 1), False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Business WHERE [Business Name] = 'Ravi Traders'")))
    End Sub

    ' The contact form's Save draws its caption beside its image, also at its designed size (as the POS
    ' counter's "New" shows the form).
    <Fact>
    Public Sub ContactFormsSaveShowsItsCaption()
        Dim dark = 0
        OnDialog(Of New_Business)(Sub(f)
                                      Dim b = f.SimpleButton1
                                      b.Size = New Size(72, 23)
                                      Using shot As New Bitmap(b.Width, b.Height)
                                          b.DrawToBitmap(shot, New Rectangle(Point.Empty, shot.Size))
                                          dark = (From x In Enumerable.Range(4, b.Width - 8) From y In Enumerable.Range(4, b.Height - 8) Where shot.GetPixel(x, y).GetBrightness() < 0.3).Count()
                                      End Using
                                  End Sub)
        Run(Sub() Child(New New_Business(Mode.NewRow, 1), False))
        Assert.True(dark > 0)
    End Sub

    ' The handle of the grid's first row whose field shows the value (-1: none).
    Private Shared Function RowWith(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String, value As String) As Integer
        For h = 0 To view.DataRowCount - 1
            If Convert.ToString(view.GetRowCellValue(h, field)) = value Then Return h
        Next
        Return -1
    End Function

    ' Shows a screen that the main window puts into its panel (a user control) in a window of its own.
    Private Shared Function Panel(Of T As Control)(make As Func(Of T)) As T
        Return Ui.Get(Function()
                          Dim host As New Form() With {.Width = 1000, .Height = 700}
                          Dim c = make()
                          c.Dock = DockStyle.Fill
                          host.Controls.Add(c)
                          host.Show()
                          Return c
                      End Function)
    End Function

    ' The table master adds a table and deletes it again.
    <Fact>
    Public Sub TableMaster()
        OnDialog(Of FrmTableMaster)(Sub(f)
                                        OnEditForm(f, "Table_Name", "T1", "Capacity", "4")
                                        f.SimpleButton1.PerformClick()
                                        f.SimpleButton4.PerformClick()
                                    End Sub)
        Run(Sub() Child(New FrmTableMaster, False))
        Assert.Equal(4, CInt(Db.Scalar("SELECT Capacity FROM Table_Master WHERE Table_Name = 'T1'")))
        OnDialog(Of FrmTableMaster)(Sub(f)
                                        f.GridView1.FocusedRowHandle = RowWith(f.GridView1, "Table_Name", "T1")
                                        f.SimpleButton3.PerformClick()
                                        f.SimpleButton4.PerformClick()
                                    End Sub)
        Run(Sub() Child(New FrmTableMaster, False))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM Table_Master WHERE Table_Name = 'T1'")))
    End Sub



    ' The manage-items list shows the company's items and deletes one (after the question).
    <Fact>
    Public Sub ManageItems()
        Db.Scalar("INSERT INTO Item ([Item Name], [Company Code]) VALUES ('Green Tea', " & _CompanyCode & ")")
        Ui.MessageAnswer = DialogResult.Yes
        Dim list = Panel(Function() New frmManageItem())
        Ui.Do(Sub()
                  list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Item Name", "Green Tea")
                  Assert.True(list.GridView1.FocusedRowHandle >= 0)
                  list.SimpleButton3.PerformClick()
              End Sub)
        Assert.Equal("", String.Join(vbLf, Errors))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM Item WHERE [Item Name] = 'Green Tea'")))
    End Sub

    ' An item edited from Manage Items and saved without its Tax tab shown keeps its HSN code's description.
    <Fact>
    Public Sub EditedItemKeepsItsHsnDescription()
        Db.Scalar("INSERT INTO HSN (HSN_Code, Description, IGST, SGST, CGST, CESS) VALUES ('1701', 'Cane sugar', 5, 2.5, 2.5, 0)")
        Db.Scalar("INSERT INTO Item ([Item Name], Type, [Company Code], [HSN/SAC], [HSN/SAC Detail], IGST, SGST, CGST, CESS) VALUES ('Sugar', 'Goods', " & _CompanyCode & ", '1701', 'Cane sugar', 5, 2.5, 2.5, 0)")
        OnDialog(Of Add_New_Item)(Sub(f)
                                      f.TabbedControlGroup1.SelectedTabPageIndex = 3
                                      Enter(f.TextEdit7, 48D)
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        Dim list = Panel(Function() New frmManageItem())
        Run(Sub()
                list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Item Name", "Sugar")
                list.SimpleButton2.PerformClick()
            End Sub)
        Assert.Equal(48, CInt(Db.Scalar("SELECT [Selling Price] FROM Item WHERE [Item Name] = 'Sugar'")))
        Assert.Equal("Cane sugar", Db.Scalar("SELECT Description FROM HSN WHERE HSN_Code = '1701'"))
    End Sub

    ' The waiter master adds a waiter once (a second one of the same name is not added).
    <Fact>
    Public Sub WaiterMaster()
        OnDialog(Of Waiter_Master)(Sub(f)
                                       f.txtWaiterName.Text = "Mohan"
                                       f.btnSave.PerformClick()
                                       f.txtWaiterName.Text = "Mohan"
                                       f.btnSave.PerformClick()
                                       f.Close()
                                   End Sub)
        Run(Sub() Child(New Waiter_Master, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Waiter_Master WHERE Waiter_Name = 'Mohan'")))
    End Sub
    ' The item form refuses a second item of a name the company has (its own duplicate check).
    <Fact>
    Public Sub AnItemOfAnExistingNameIsRefused()
        Db.Scalar("INSERT INTO Item ([Item Name], [Company Code]) VALUES ('Masala Tea', " & _CompanyCode & ")")
        OnDialog(Of Add_New_Item)(Sub(f)
                                      f.TextEdit1.Text = "Masala Tea"
                                      f.SimpleButton1.PerformClick()
                                      f.Close()
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, -1), False))
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Item already existed!"))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Item WHERE [Item Name] = 'Masala Tea'")))
    End Sub

    ' A new item with opening stock: the item with its letter icon, its stock and its opening ledger entry.
    <Fact>
    Public Sub NewItemWithOpeningStock()
        Db.Scalar("INSERT INTO HSN (HSN_Code, Description, IGST, SGST, CGST, CESS) VALUES ('0902', 'Tea', 5, 2.5, 2.5, 0)")
        OnDialog(Of Add_New_Item)(Sub(f)
                                      Enter(f.TextEdit1, "Ginger Tea")
                                      Enter(f.TextEdit2, "0902")
                                      Enter(f.IGSTTextEdit, "5")
                                      Enter(f.CESSTextEdit, "0")
                                      f.CheckEdit3.Checked = True
                                      f.SpinEdit1.EditValue = 5D
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, 0), False))
        Dim item = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Ginger Tea' AND Image IS NOT NULL"))
        Assert.Equal(5, CInt(Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & item)))
        Assert.Equal(5, CInt(Db.Scalar("SELECT Available FROM tblinventoryledger WHERE Type = 'Opening' AND Item = " & item)))
    End Sub

    ' A left click on the item form's photo box opens its image menu (found as the form finds it); "Load..." puts the chosen picture in the box.
    <Fact>
    Public Sub ItemPhotoIsLoadedFromALeftClick()
        Dim png = Path.Combine(Path.GetTempPath(), "photo" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Dim loaded = False
        OnDialog(Of Add_New_Item)(Sub(f)
                                      Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                      f.PictureEdit1.GetType().GetMethod("OnMouseDown", flags).Invoke(f.PictureEdit1, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
                                      Dim menu = CType(f.PictureEdit1.GetType().GetProperty("Menu", flags).GetValue(f.PictureEdit1), DevExpress.Utils.Menu.DXPopupMenu)
                                      BackupTests.AnswerDialogWith(png)
                                      Dim load = menu.Items.First(Function(i) i.Caption = "Load...")
                                      ' Mono's dialog opens on the folder that an earlier dialog left, else on the working
                                      ' folder, whose images it draws on a thread that its closing waits for while that thread
                                      ' waits for this one: it opens on an empty one.
                                      GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("RemoveClassValue").Invoke(Nothing, {"FileDialog", "LastFolder"})
                                      Dim cwd = Environment.CurrentDirectory
                                      Environment.CurrentDirectory = Directory.CreateDirectory(png & ".dir").FullName
                                      load.GetType().GetMethod("PerformClick", flags).Invoke(load, Nothing)
                                      Environment.CurrentDirectory = cwd
                                      loaded = f.PictureEdit1.EditValue IsNot Nothing
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, 0), False))
        Assert.True(loaded)
    End Sub

    ' A new item as a user fills the item form: the HSN code is clicked in its drop-down (the third of three).
    <Fact>
    Public Sub NewItemWithAnHsnCodePickedFromTheList()
        Db.Scalar("INSERT INTO HSN (HSN_Code, Description, IGST, SGST, CGST, CESS) VALUES ('1001', 'First', 5, 2.5, 2.5, 0), ('1002', 'Second', 12, 6, 6, 0), ('1003', 'Third', 28, 14, 14, 1)")
        Dim shown = ""
        OnDialog(Of Add_New_Item)(Sub(f)
                                      Enter(f.TextEdit1, "Cola")
                                      Dim any = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                      GetType(DevExpress.XtraEditors.PopupBaseEdit).GetMethod("ShowPopup", any).Invoke(f.TextEdit2, Nothing)
                                      Dim list = f.TextEdit2.Properties.View
                                      Dim h = Enumerable.Range(0, list.RowCount).First(Function(r) CStr(list.GetRowCellValue(r, "HSN_Code")) = "1003")
                                      Dim click As New DevExpress.XtraGrid.Views.Grid.RowClickEventArgs(New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), h)
                                      GetType(DevExpress.XtraEditors.GridLookUpEditBase).GetMethod("ViewRowClick", any).Invoke(f.TextEdit2, {list, click})
                                      shown = f.TextEdit3.Text & " " & f.IGSTTextEdit.Text & " " & f.CESSTextEdit.Text
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, 0), False))
        Assert.Equal("Third 28 1", shown)
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Item WHERE [Item Name] = 'Cola' AND [HSN/SAC] = '1003'")))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM HSN WHERE HSN_Code = '1003' AND Description = 'Third' AND IGST = 28")))
    End Sub

    ' Allowed Actions (as the Account panel opens it) keeps the actions for the user picked in its look-up.
    <Fact>
    Public Sub AllowedActionsAreSavedForThePickedUser()
        Db.Scalar("INSERT INTO Login (UserName, UserPassword, RoleMode) VALUES ('waiter9', 'pw', 'User')")
        OnDialog(Of frmAllowedAction)(Sub(f)
                                          Dim any = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                          GetType(DevExpress.XtraEditors.PopupBaseEdit).GetMethod("ShowPopup", any).Invoke(f.LookUpEdit1, Nothing)
                                          Dim list = Ui.Find(Of ListView)(CType(GetType(DevExpress.XtraEditors.PopupBaseEdit).GetField("fPopup", any).GetValue(f.LookUpEdit1), Form), "")
                                          list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "waiter9").Selected = True
                                          GetType(ListView).GetMethod("OnItemActivate", any).Invoke(list, {EventArgs.Empty})
                                          f.CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked
                                          f.SimpleButton1.PerformClick()
                                      End Sub)
        Run(Sub() Child(New frmAllowedAction, False))
        Assert.Contains("""Expenses"":0", CStr(Db.Scalar("SELECT Json FROM Login WHERE UserName = 'waiter9'")))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM Login WHERE UserName = 'admin' AND Json LIKE '%Expenses"":0%'")))
    End Sub

    ' The table category master adds a category.
    <Fact>
    Public Sub TableCategoryMaster()
        OnDialog(Of FrmTableCategory_Master)(Sub(f)
                                                 f.txtCategory.Text = "Garden"
                                                 f.btnSave.PerformClick()
                                                 f.Close()
                                             End Sub)
        Run(Sub() Child(New FrmTableCategory_Master, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM TableCategory_Master WHERE Category_Name = 'Garden'")))
    End Sub

    ' The captain master adds a captain.
    <Fact>
    Public Sub CaptainMaster()
        OnDialog(Of FrmCaptainMaster)(Sub(f)
                                          f.txttablename.Text = "Anil"
                                          f.btnSave.PerformClick()
                                          f.Close()
                                      End Sub)
        Run(Sub() Child(New FrmCaptainMaster, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Captain_Master WHERE Captain_Name = 'Anil'")))
    End Sub

    ' The order type master adds an order type.
    <Fact>
    Public Sub OrderTypeMaster()
        OnDialog(Of FrmOrder_Type)(Sub(f)
                                       f.txtordertype.Text = "Home Delivery"
                                       f.btnSave.PerformClick()
                                       f.Close()
                                   End Sub)
        Run(Sub() Child(New FrmOrder_Type, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Order_Type WHERE Ordertype_name = 'Home Delivery'")))
    End Sub
    ' A category's price for an item (frmMultiPrice "Edit" opens FrmMultiPrice_Set) is kept in the price list.
    <Fact>
    Public Sub MultiPriceForACategory()
        Db.Scalar("INSERT INTO Item ([Item Name], [Selling Price], [Sell Include Tax], [Company Code]) VALUES ('Coffee', 100, 0, " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO [Master Category] ([Master Category], [Company Code]) VALUES ('Hotel', " & _CompanyCode & ")")
        Dim item = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Coffee'"))
        Dim category = CInt(Db.Scalar("SELECT id FROM [Master Category] WHERE [Master Category] = 'Hotel'"))
        OnDialog(Of FrmMultiPrice_Set)(Sub(f)
                                           f.GridView1.SetRowCellValue(RowWith(f.GridView1, "Item_ID", CStr(item)), "Price", 90)
                                           f.SimpleButton1.PerformClick()
                                           f.Close()
                                       End Sub)
        OnDialog(Of frmMultiPrice)(Sub(f)
                                       f.LookUpEdit1.EditValue = category
                                       f.SimpleButton1.PerformClick()
                                       f.Close()
                                   End Sub)
        Run(Sub() Child(New frmMultiPrice, False))
        Assert.Equal(90D, Convert.ToDecimal(Db.Scalar("SELECT Price FROM Multi_PriceMaster WHERE Item_ID = " & item & " AND Category_ID = " & category)))
    End Sub
    ' A price list (a category) is assigned to a contact once; its list shows the assignment.
    <Fact>
    Public Sub AssignAPriceListToAContact()
        Db.Scalar("INSERT INTO Business ([Business Name], [User Name], [State], [Role], [Company Code]) VALUES ('Hotel Raj', 'Raj', 'Goa', 'Business', " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO [Master Category] ([Master Category], [Company Code]) VALUES ('Hotels', " & _CompanyCode & ")")
        Dim business = CInt(Db.Scalar("SELECT id FROM Business WHERE [Business Name] = 'Hotel Raj'"))
        Dim category = CInt(Db.Scalar("SELECT id FROM [Master Category] WHERE [Master Category] = 'Hotels'"))
        Dim shown As List(Of String) = Nothing
        OnDialog(Of FrmBusinessAssignPriceList)(Sub(f)
                                                    f.LookUpEdit1.EditValue = business
                                                    f.LookUpEdit2.EditValue = category
                                                    f.SimpleButton1.PerformClick()
                                                    f.LookUpEdit1.EditValue = business
                                                    f.LookUpEdit2.EditValue = category
                                                    f.SimpleButton1.PerformClick()
                                                    shown = Column(f.DrateNex_OfficeDataSet.Business_PriceList, "Business_Name")
                                                    f.Close()
                                                End Sub)
        Run(Sub() Child(New FrmBusinessAssignPriceList, False))
        Assert.Equal({"Hotel Raj"}, shown)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Already Add This Price List"))
        Assert.Equal(category, CInt(Db.Scalar("SELECT PriceList_CategoryID FROM Business_PriceList WHERE Business_ID = " & business)))
    End Sub

    ' The bank master (ribbon, default instance) keeps a new bank.
    <Fact>
    Public Sub BankMaster()
        OnDialog(Of Bank)(Sub(f)
                              OnEditForm(f, "Bank Name", "Union Bank", "A/C No", "7788")
                              f.SimpleButton1.PerformClick()
                              f.SimpleButton4.PerformClick()
                          End Sub)
        Run(Sub() Child(Global.LanroVel.My.MyProject.Forms.Bank, False))
        Assert.Equal("7788", Db.Scalar("SELECT [A/C No] FROM Banks WHERE [Bank Name] = 'Union Bank' AND [Company Code] = " & _CompanyCode))
    End Sub

    ' A bank of the company with an opening deposit, as New_Bank_Ledger (ribbon "New") keeps it; its id.
    Private Function BankWithDeposit(name As String, amount As Decimal, Optional open As Action = Nothing) As Integer
        Db.Scalar("INSERT INTO Banks ([Bank Name], [Company Code]) VALUES ('" & name & "', " & _CompanyCode & ")")
        Dim bank = CInt(Db.Scalar("SELECT id FROM Banks WHERE [Bank Name] = '" & name & "'"))
        OnDialog(Of New_Bank_Ledger)(Sub(f)
                                         Enter(f.BankLookUpEdit, bank)
                                         f.SpinEdit1.EditValue = amount
                                         f.SimpleButton1.PerformClick()
                                     End Sub)
        Run(If(open, Sub() Child(New New_Bank_Ledger("", 0), False)))
        Return bank
    End Function

    ' A deposit into a new bank account: its balance row and its opening ledger entry.
    <Fact>
    Public Sub BankDeposit()
        Dim bank = BankWithDeposit("Canara", 500D)
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM [Bank Balance] WHERE BankName = " & bank)))
        Assert.Equal(500, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Bank Balance Ledger] WHERE Type = 'Opening' AND Credit = 500 AND identy = " & bank)))
    End Sub

    ' The bank accounts list shows the bank's ledger and its credit and debit in the chart; the ribbon's PDF
    ' exports its ledger report (Bank_Ledger_Report.repx); "Adjust" adds to its balance, "Remove" deletes it.
    <Fact>
    Public Sub BankAccounts()
        Dim bank = BankWithDeposit("Indian Bank", 300D)
        Dim list = Panel(Function() New frmBank())
        Ui.Do(Sub() list.AdvBandedGridView2.FocusedRowHandle = RowWith(list.AdvBandedGridView2, "Bank Name", "Indian Bank"))
        ' the bank list shows the banks' names (its banded view's columns)
        Assert.Contains(list.colBusinessName, Ui.Get(Function() list.AdvBandedGridView2.VisibleColumns.ToList()))
        Assert.Equal({"Opening"}, Shown(list.GridView1, "Type"))
        Assert.Equal({"Credit: 300", "Debit: 0"}, Ui.Get(Function() list.ChartControl1.Series(0).Points.Select(Function(p) Convert.ToString(p.Argument) & ": " & p.Values(0)).ToArray()))
        Dim pdf = Path.Combine(Path.GetTempPath(), "bank" & Guid.NewGuid().ToString("N") & ".pdf")
        BackupTests.AnswerDialogWith(pdf)
        EditorsTests.Click("ldguserbalance", "PDF")
        Dim text = ReportsTests.PdfText(pdf)
        Assert.Contains("Indian Bank", text)
        Assert.Contains("300.00", text)
        OnDialog(Of New_Bank_Ledger)(Sub(f)
                                         f.SpinEdit1.EditValue = 200D
                                         f.SimpleButton1.PerformClick()
                                     End Sub)
        Run(Sub() list.adjust())
        Assert.Equal(500, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Bank Balance Ledger] WHERE Type = 'Adjust' AND identy = " & bank)))
        Ui.Do(Sub() list.deleterec())
        Assert.Equal("", String.Join(vbLf, Errors))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM [Bank Balance Ledger] WHERE identy = " & bank)))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM [Bank Balance] WHERE BankName = " & bank)))
    End Sub

    ' An item of the expense list's ribbon page, by its name (its buttons show images only); on the UI thread.
    Private Shared Function ExpensesItem(name As String) As DevExpress.XtraBars.BarItem
        Return Global.LanroVel.My.MyProject.Forms.Startup.RibbonControl1.PageCategories.Last(Function(p) p.Name = "rcExprenses").Pages.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPage).SelectMany(Function(p) p.Groups.Cast(Of DevExpress.XtraBars.Ribbon.RibbonPageGroup)).SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)).Select(Function(l) l.Item).First(Function(i) i.Name = name)
    End Function

    ' The expense list's Refresh reloads the list from the database.
    <Fact>
    Public Sub ExpensesRefresh()
        Dim list = CType(EditorsTests.OpenList(Function() New frmExpanses(), "rcExprenses"), frmExpanses)
        Db.Scalar("INSERT INTO tblExpenses ([Expense ID], Date, Amount, [Payment Method], Type, [Company Code]) VALUES ('EX-9', '2021-03-03', 90, 'Cash', 'Local', " & _CompanyCode & ")")
        Run(Sub() EditorsTests.ClickItem(ExpensesItem("btnRefresh")))
        Assert.Contains("EX-9", Shown(list.GridView1, "Expense ID"))
    End Sub

    ' The expense list's SMS opens the SMS sending for the focused expense.
    <Fact>
    Public Sub ExpensesSms()
        Db.Scalar("INSERT INTO tblExpenses ([Expense ID], Date, Amount, [Payment Method], Type, [Company Code]) VALUES ('EX-8', '2021-03-04', 80, 'Cash', 'Local', " & _CompanyCode & ")")
        Dim list = CType(EditorsTests.OpenList(Function() New frmExpanses(), "rcExprenses"), frmExpanses)
        Dim opened = False
        OnDialog(Of frmExprensesNotify)(Sub(f) opened = True)
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Expense ID", "EX-8"))
        Run(Sub() EditorsTests.ClickItem(ExpensesItem("btnSMS")))
        Dim until = Now.AddSeconds(15)
        Do Until opened OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(opened)
    End Sub

    ' The expense list's PDF, its file dialog cancelled, leaves no wait window over the program.
    <Fact>
    Public Sub ExpensesPdfCancelledLeavesNoWaitWindow()
        Db.Scalar("INSERT INTO tblExpenses ([Expense ID], Date, Amount, [Payment Method], Type, [Company Code]) VALUES ('EX-7', '2021-03-05', 70, 'Cash', 'Local', " & _CompanyCode & ")")
        Dim list = CType(EditorsTests.OpenList(Function() New frmExpanses(), "rcExprenses"), frmExpanses)
        Dim cancelled = False
        OnDialogWhere(Function(f) f.GetType().Name = "DialogForm", Sub(f)
                                                                      f.DialogResult = DialogResult.Cancel
                                                                      cancelled = True
                                                                  End Sub)
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Expense ID", "EX-7"))
        ' A sub item's press raises its ItemClick.
        Run(Sub()
                Dim pdf = ExpensesItem("btnPDF")
                pdf.GetType().GetMethod("PerformPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pdf, {Nothing, Nothing})
            End Sub)
        Dim until = Now.AddSeconds(15)
        Do Until (cancelled AndAlso Not Ui.Get(Function() DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible)) OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(cancelled)
        Assert.False(Ui.Get(Function() DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible))
    End Sub

    ' A contact of the company; its id.
    Private Function Contact(name As String) As Integer
        Db.Scalar("INSERT INTO Business ([Business Name], [User Name], [State], [Role], [GST Tin], [Company Code]) VALUES ('" & name & "', 'x', 'Goa', 'Business', '30AAAAA" & name.Length & "', " & _CompanyCode & ")")
        Return CInt(Db.Scalar("SELECT id FROM Business WHERE [Business Name] = '" & name & "'"))
    End Function

    ' Opens the bank book as the main window does. Its task puts the page into the ribbon before the page's items and
    ' selects the page last: that is waited for.
    Private Shared Function BankBookOpened() As frmBank_Balance_xox
        Dim book = CType(EditorsTests.OpenList(Function() New frmBank_Balance_xox(), "ldguserbalance"), frmBank_Balance_xox)
        Dim until = Now.AddSeconds(15)
        Do Until Ui.Get(Function() If(Global.LanroVel.My.MyProject.Forms.Startup.RibbonControl1.SelectedPage?.Name, "") = "blanacepage") OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return book
    End Function

    ' The bank book builds its ribbon page in the main window; its "Deposite Withdral" keeps a bank entry, and the
    ' book opened again lists the bank with its balance.
    <Fact>
    Public Sub BankBook()
        BankBookOpened()
        Dim bank = BankWithDeposit("Axis", 700D, Sub() EditorsTests.ClickItem(EditorsTests.RibbonItem("ldguserbalance", "Deposite" & vbCrLf & "Withdral")))
        Assert.Equal(700, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Bank Balance Ledger] WHERE Type = 'Opening' AND identy = " & bank)))
        Dim book = BankBookOpened()
        Assert.Contains("Axis", Ui.Get(Function() New BindingSource(book.SqlDataSource1, "Bank Balance").Cast(Of DataRowView).Select(Function(r) CStr(r("Bank Name"))).ToList()))
        ' Its ledger grid shows the entries of the company's first bank in the ledger.
        Dim entries = CInt(Db.Scalar("SELECT COUNT(*) FROM [Bank Balance Ledger] WHERE identy = (SELECT identy FROM [Bank Balance Ledger] WHERE id = (SELECT MIN(id) FROM [Bank Balance Ledger] WHERE [Company Code] = " & _CompanyCode & "))"))
        Assert.InRange(entries, 1, 100)
        Assert.Equal(entries, Ui.Get(Function() book.GridView1.DataRowCount))
    End Sub

    ' A local expense from the bank book's "Expense": kept under its category, and the amount paid in the chosen
    ' contact's ledger.
    <Fact>
    Public Sub LocalExpense()
        Dim business = Contact("Mehta Traders")
        Db.Scalar("INSERT INTO [Business Balance Ledger] (Identy, [Closing Balance], [Company Code]) VALUES (" & business & ", 1000, " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO tblExpensesCategoryxoxo (CategoryName, SubCategory, [Company Code]) VALUES ('Office', 'Stationery', " & _CompanyCode & ")")
        Dim category = CInt(Db.Scalar("SELECT id FROM tblExpensesCategoryxoxo WHERE SubCategory = 'Stationery'"))
        BankBookOpened()
        OnDialog(Of frmNew_Expenses)(Sub(f)
                                         ' The contacts come from the form's task.
                                         Dim until = Now.AddSeconds(15)
                                         Do While f.BindingSource2.Count = 0 AndAlso Now < until
                                             Application.DoEvents()
                                         Loop
                                         PickInList(f.GridLookUpEdit1, business)
                                         Enter(f.CategoryGridLookUpEdit, category)
                                         Enter(f.AmountSpinEdit, 250D)
                                         SaveThrough(f, f.BarButtonItem1)
                                     End Sub)
        Run(Sub() EditorsTests.ClickItem(EditorsTests.RibbonItem("ldguserbalance", "Expense")))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM tblExpenses WHERE Type = 'Un-Billed' AND Amount = 250 AND Category = " & category & " AND [Business/Customer] = " & business)))
        Assert.Equal(1250, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Business Balance Ledger] WHERE Type = 'Expenses' AND Identy = " & business)))
    End Sub

    ' A local expense with "debited also" ticked: the second ledger row is a debit that follows the row saved
    ' just before it, so the contact's balance ends where it began.
    <Fact>
    Public Sub LocalExpenseDebitedAlso()
        Dim business = Contact("Rao Caterers")
        Db.Scalar("INSERT INTO [Business Balance Ledger] (Identy, [Closing Balance], [Company Code]) VALUES (" & business & ", 1000, " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO tblExpensesCategoryxoxo (CategoryName, SubCategory, [Company Code]) VALUES ('Office', 'Tea', " & _CompanyCode & ")")
        Dim category = CInt(Db.Scalar("SELECT id FROM tblExpensesCategoryxoxo WHERE SubCategory = 'Tea'"))
        OnDialog(Of frmNew_Expenses)(Sub(f)
                                         Dim until = Now.AddSeconds(15)
                                         Do While f.BindingSource2.Count = 0 AndAlso Now < until
                                             Application.DoEvents()
                                         Loop
                                         PickInList(f.GridLookUpEdit1, business)
                                         Enter(f.CategoryGridLookUpEdit, category)
                                         Enter(f.AmountSpinEdit, 250D)
                                         f.CheckEdit1.Checked = True
                                         SaveThrough(f, f.BarButtonItem1)
                                     End Sub)
        Run(Sub() Child(New frmNew_Expenses(""), False))
        Dim last = "FROM [Business Balance Ledger] WHERE id = (SELECT MAX(id) FROM [Business Balance Ledger] WHERE Identy = " & business & ")"
        Assert.Equal(250, CInt(Db.Scalar("SELECT Debit " & last)))
        Assert.Equal(1000, CInt(Db.Scalar("SELECT [Closing Balance] " & last)))
    End Sub

    ' A purchase expense from the main ribbon: the amount is the picked purchase invoice's grand total, kept as paid
    ' against that purchase under the chosen GST kind.
    <Fact>
    Public Sub PurchaseExpense()
        Dim business = Contact("Joshi Suppliers")
        Db.Scalar("INSERT INTO [Purchase Invoice] ([Invoice ID], [Vendor Name], [Grand Total], [Company Code]) VALUES ('PI-7', '" & business & "', 480, " & _CompanyCode & ")")
        Dim invoice = CInt(Db.Scalar("SELECT id FROM [Purchase Invoice] WHERE [Invoice ID] = 'PI-7'"))
        OnDialog(Of frmNew_Expenses)(Sub(f)
                                         PickInList(f.AllPurchasesGridLookUpEdit, invoice)
                                         SaveThrough(f, f.BarButtonItem2)
                                     End Sub)
        Run(Sub() EditorsTests.ClickItem(Global.LanroVel.My.MyProject.Forms.Startup.BarButtonItem172))
        Assert.Equal(480, CInt(Db.Scalar("SELECT Amount FROM tblExpenses WHERE Type = 'With GST' AND [Payment Against Purchase] = 'True' AND InvoiceID = '" & invoice & "'")))
    End Sub

    ' A click on the expense form's Save opens its menu (the button's drop-down); the item is clicked there.
    Private Shared Sub SaveThrough(f As frmNew_Expenses, item As DevExpress.XtraBars.BarItem)
        f.DropDownButton1.GetType().GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DropDownButton1, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Dim menu = CType(GetType(DevExpress.XtraBars.PopupMenu).GetField("fMenu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.PopupMenu1), ContextMenuStrip)
        menu.Items.Cast(Of ToolStripItem)().First(Function(t) t.Text = item.Caption).PerformClick()
    End Sub

    ' Picks a row in a grid look-up's drop-down as a click on it does (the forms' handlers read the focused row).
    Private Shared Sub PickInList(editor As DevExpress.XtraEditors.GridLookUpEdit, id As Integer)
        ClickButton(editor, 0)
        editor.Properties.View.FocusedRowHandle = RowWith(editor.Properties.View, "id", CStr(id))
        Enter(editor, id)
        ClickButton(editor, 0)
    End Sub

    ' The expense form's "+" beside the category opens the category list; a category made there ("New") with a
    ' sub-category is in the form's list.
    <Fact>
    Public Sub ExpenseCategoryFromTheExpenseForm()
        Dim categories As List(Of String) = Nothing
        OnDialog(Of frmNew_Category_xox)(Sub(c)
                                             c.TextEdit1.Text = "Travel"
                                             OnEditForm(c, "SubCategory", "Taxi")
                                             c.SimpleButton2.PerformClick()
                                             c.SimpleButton1.PerformClick()
                                         End Sub)
        OnDialog(Of frmCategory_List_xox)(Sub(l) l.SimpleButton1.PerformClick())
        OnDialog(Of frmNew_Expenses)(Sub(f)
                                         ClickButton(f.CategoryGridLookUpEdit, 1)
                                         categories = f.BindingSource4.Cast(Of DataRowView).Select(Function(r) CStr(r("SubCategory"))).ToList()
                                     End Sub)
        Run(Sub() Child(New frmNew_Expenses(""), False))
        Assert.Contains("Taxi", categories)
        Assert.Equal("Travel", Db.Scalar("SELECT CategoryName FROM tblExpensesCategoryxoxo WHERE SubCategory = 'Taxi'"))
    End Sub

    ' The category list's "Edit" renames a category, its "Delete" (after the question) removes it.
    <Fact>
    Public Sub EditAndDeleteAnExpenseCategory()
        Db.Scalar("INSERT INTO tblExpensesCategoryxoxo (CategoryName, SubCategory, [Company Code]) VALUES ('Rent', 'Shop', " & _CompanyCode & ")")
        Dim id = CInt(Db.Scalar("SELECT id FROM tblExpensesCategoryxoxo WHERE SubCategory = 'Shop'"))
        Dim renamed As Object = Nothing
        Ui.MessageAnswer = DialogResult.Yes
        OnDialog(Of frmNew_Category_xox)(Sub(c)
                                             c.TextEdit1.Text = "Lease"
                                             c.SimpleButton1.PerformClick()
                                         End Sub)
        OnDialog(Of frmCategory_List_xox)(Sub(l)
                                              l.GridView1.FocusedRowHandle = RowWith(l.GridView1, "id", CStr(id))
                                              l.SimpleButton2.PerformClick()
                                              renamed = Db.Scalar("SELECT CategoryName FROM tblExpensesCategoryxoxo WHERE id = " & id)
                                              l.GridView1.FocusedRowHandle = RowWith(l.GridView1, "id", CStr(id))
                                              l.SimpleButton3.PerformClick()
                                          End Sub)
        Run(Sub() Child(New frmCategory_List_xox(), False))
        Assert.Equal("Lease", renamed)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM tblExpensesCategoryxoxo WHERE id = " & id)))
    End Sub

    ' The values a grid shows in one field, row by row.
    Private Shared Function Shown(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String) As List(Of String)
        Return Ui.Get(Function() Enumerable.Range(0, view.DataRowCount).Select(Function(h) Convert.ToString(view.GetRowCellValue(h, field))).ToList())
    End Function

    ' The balances screen's "New" keeps an opening balance (New_Ledger); "Adjust" a debit on it.
    <Fact>
    Public Sub OpeningBalanceAndAdjustment()
        Dim business = Contact("Sharma Stores")
        Dim list = Panel(Function() New frmBusiness_Balance())
        OnDialog(Of New_Ledger)(Sub(f)
                                    Enter(f.BusinessLookUpEdit, business)
                                    f.SpinEdit1.EditValue = 1000D
                                    f.SimpleButton1.PerformClick()
                                End Sub)
        Run(Sub() list.SimpleButton1.PerformClick())
        OnDialog(Of New_Ledger)(Sub(f)
                                    f.SpinEdit1.EditValue = 300D
                                    f.ComboBoxEdit1.SelectedIndex = 1
                                    f.SimpleButton1.PerformClick()
                                End Sub)
        Run(Sub()
                list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Business Name", "Sharma Stores")
                list.SimpleButton2.PerformClick()
            End Sub)
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM [Business Balance] WHERE Business = " & business)))
        Assert.Equal(1000, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Business Balance Ledger] WHERE Type = 'Opening' AND Identy = " & business)))
        Assert.Equal(700, CInt(Db.Scalar("SELECT [Closing Balance] FROM [Business Balance Ledger] WHERE Type = 'Adjust' AND Identy = " & business)))
    End Sub

    ' The balances list shows each contact's latest closing balance.
    <Fact>
    Public Sub ContactBalances()
        Dim business = Contact("Gupta Agencies")
        For Each closing In {250, 400}
            Db.Scalar("INSERT INTO [Business Balance Ledger] (Identy, [Closing Balance], [Company Code]) VALUES (" & business & ", " & closing & ", " & _CompanyCode & ")")
        Next
        Dim list = Panel(Function() New frmBusiness_Balance())
        Dim row = Ui.Get(Function() RowWith(list.GridView1, "Business Name", "Gupta Agencies"))
        Assert.Equal("400", Ui.Get(Function() Convert.ToString(list.GridView1.GetRowCellValue(row, "Closing Balance"))))
    End Sub

    ' The inventory shows an item's latest available stock and its ledger entries.
    <Fact>
    Public Sub Inventory()
        Db.Scalar("INSERT INTO Item ([Item Name], [Company Code]) VALUES ('Sugar', " & _CompanyCode & ")")
        Dim item = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Sugar'"))
        For Each available In {5, 3}
            Db.Scalar("INSERT INTO tblinventoryledger (Item, Available, Type) VALUES (" & item & ", " & available & ", 'Sale')")
        Next
        Dim list = Panel(Function() New frminventory())
        Dim row = Ui.Get(Function() RowWith(list.GridView1, "Item Name", "Sugar"))
        Assert.Equal("3", Ui.Get(Function() Convert.ToString(list.GridView1.GetRowCellValue(row, "Available"))))
        Assert.Equal(2, Shown(list.GridView2, "Item Name").Where(Function(n) n = "Sugar").Count())
    End Sub

    ' "Download" on the item and contact imports saves the template that ships beside the program: a
    ' workbook whose first sheet holds the header row that the import reads.
    <Fact>
    Public Sub ImportTemplatesAreDownloaded()
        ' The forms read StartupPath & "\\Images\\...": the test host's folder gets the shipped templates.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Images"))
        For Each name In {"Import_Item.xlsx", "Import_Business.xlsx"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images", name), Path.Combine(Application.StartupPath, "Images", name), True)
        Next
        Dim saved = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        BackupTests.AnswerDialogWith(saved)
        Dim header = Function()
                         Using z = IO.Compression.ZipFile.OpenRead(saved), r As New StreamReader(z.GetEntry("xl/sharedStrings.xml").Open())
                             Return String.Join("|", System.Text.RegularExpressions.Regex.Matches(r.ReadToEnd(), "<(?:x:)?t>([^<]*)<").Cast(Of System.Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value))
                         End Using
                     End Function
        OnDialog(Of FrmImport_Item)(Sub(f) f.btnDownload.PerformClick())
        Run(Sub() Child(New FrmImport_Item(), False))
        Assert.Equal("Item Name|Type|HSN/SAC|HSN/SAC Detail|IGST|SGST|CGST|CESS|SKU/Barcode|Cost|Selling Price|Purchase Price|Measure|Discount|Group|AskWeight", header())
        File.Delete(saved)
        OnDialog(Of FrmImport_Contact)(Sub(f) f.btnDownload.PerformClick())
        Run(Sub() Child(New FrmImport_Contact(), False))
        Assert.Equal("Business Name|Role|Contact Persone Name|GST Tin|Adhar No|Pan No|Mobile|State|Address|PinCode|City|Email ID|LandLine No|Group", header())
    End Sub

    ' The contact import's Save stops at a row whose pin code is not a number, after the rows before it were
    ' saved: the user is told.
    <Fact>
    Public Sub ContactImportStoppedByAPinCodeOfLettersIsReported()
        ' The sheet as Browse reads it into the form (the Excel provider is a Windows component, absent here).
        Dim sheet As New DataTable("[Sheet1$]")
        For Each name In {"Business Name", "Role", "Contact Persone Name", "GST Tin", "Adhar No", "Pan No", "Mobile", "State", "Address", "PinCode", "City", "Email ID", "LandLine No", "Group"}
            sheet.Columns.Add(name)
        Next
        sheet.Rows.Add("Mehta Traders", "Business", "Ravi Mehta", "", "", "", "9000000011", "Goa", "", "403001", "Panaji", "", "", "Retail")
        sheet.Rows.Add("Nair Stores", "Business", "Anil Nair", "", "", "", "9000000012", "Goa", "", "Margao", "Margao", "", "", "Retail")
        Dim sheets As New DataSet
        sheets.Tables.Add(sheet)
        Ui.MessageAnswer = DialogResult.Cancel
        OnDialog(Of FrmImport_Contact)(Sub(f)
                                           GetType(FrmImport_Contact).GetField("dts", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, sheets)
                                           f.BtnVerify.PerformClick()
                                           f.btnSave.PerformClick()
                                       End Sub)
        Run(Sub() Child(New FrmImport_Contact(), False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Business WHERE [Business Name] = 'Mehta Traders'")))
        Assert.Contains("We encounter an error! Please send us report now!", Ui.Messages)
    End Sub

    ' The contact list shows a contact; its "Edit" changes it and "Delete" (after the question) removes it.
    <Fact>
    Public Sub EditAndDeleteAContact()
        Dim business = Contact("Verma Sons")
        Dim list = CType(EditorsTests.OpenList(Function() New frmBusiness(), "rcbusiness"), frmBusiness)
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Business Name", "Verma Sons"))
        OnDialog(Of New_Business)(Sub(f)
                                      Enter(f.MobileTextEdit, "9000000001")
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        EditorsTests.Click("rcbusiness", "Edit")
        Assert.Equal("", String.Join(vbLf, Errors))
        Assert.Equal("9000000001", Convert.ToString(Db.Scalar("SELECT Mobile FROM Business WHERE id = " & business)))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Business Name", "Verma Sons"))
        EditorsTests.Click("rcbusiness", "Delete")
        Assert.Equal("", String.Join(vbLf, Errors))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM Business WHERE id = " & business)))
        ' The delete-mode form closed itself and could not be shown: the window of the list takes clicks again.
        Assert.True(Ui.Get(Function() list.FindForm().Enabled))
    End Sub

    ' The contact list's side panel shows a long name whole: its name label wraps it at its width and grows to hold it.
    <Fact>
    Public Sub ContactsSidePanelNameGrowsToHoldALongName()
        Contact("Krishna Agro Industries Private Limited")
        Dim list = CType(EditorsTests.OpenList(Function() New frmBusiness(), "rcbusiness"), frmBusiness)
        Ui.Do(Sub()
                  list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Business Name", "Krishna Agro Industries Private Limited")
                  Dim name = list.LabelControl11
                  Assert.Equal("Krishna Agro Industries Private Limited", name.Text)
                  Assert.True(name.Height >= TextRenderer.MeasureText(name.Text, name.Font, New Size(name.Width, Integer.MaxValue), TextFormatFlags.WordBreak).Height)
              End Sub)
    End Sub

    ' The contact list's "Print", and the print button of its "Print Preview", put the contacts' text on the default printer.
    <Fact>
    Public Sub ContactListIsPrinted()
        Contact("Kapoor Mills")
        EditorsTests.OpenList(Function() New frmBusiness(), "rcbusiness")
        Dim pdfs = PosTests.PdfsIn("PDF")
        EditorsTests.Click("rcbusiness", "Print")
        PosTests.Printed("PDF", pdfs, "Kapoor Mills")
        pdfs = PosTests.PdfsIn("PDF")
        OnDialogWhere(Function(f) f.Text = "Print Preview", Sub(f) f.Controls.OfType(Of ToolStrip)().Single().Items(0).PerformClick())
        EditorsTests.Click("rcbusiness", "Print Preview")
        PosTests.Printed("PDF", pdfs, "Kapoor Mills")
    End Sub

    ' A click on an editor's button (its "+" opens a master).
    Private Shared Sub ClickButton(editor As DevExpress.XtraEditors.ButtonEdit, index As Integer)
        editor.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(editor, {editor.Properties.Buttons(index)})
    End Sub

    ' The item form's "+" beside the group opens the item group master; the group added there is in the form's list.
    <Fact>
    Public Sub ItemGroupFromTheItemForm()
        Dim groups As List(Of String) = Nothing
        OnDialog(Of frmItemGroup)(Sub(g)
                                      OnEditForm(g, "Group Name", "Beverages")
                                      g.SimpleButton1.PerformClick()
                                      g.SimpleButton4.PerformClick()
                                  End Sub)
        OnDialog(Of Add_New_Item)(Sub(f)
                                      ClickButton(f.GroupLookUpEdit, 1)
                                      groups = Column(f.DrateNex_OfficeDataSet.Item_Group, "Group Name")
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, 0), False))
        Assert.Contains("Beverages", groups)
    End Sub

    ' The item form's "+" beside the brand opens the brands of the chosen product type; the brand added there is in the
    ' form's list (tags, offers and units go the item group's way).
    <Fact>
    Public Sub BrandFromTheItemForm()
        Db.Scalar("INSERT INTO [Product Type] (Name, [Company Code]) VALUES ('Snacks', " & _CompanyCode & ")")
        Dim type = CInt(Db.Scalar("SELECT id FROM [Product Type] WHERE Name = 'Snacks'"))
        Dim brands As List(Of String) = Nothing
        OnDialog(Of frmAddBrands)(Sub(b)
                                      OnEditForm(b, "Name", "Haldiram")
                                      b.SimpleButton1.PerformClick()
                                      b.SimpleButton4.PerformClick()
                                  End Sub)
        OnDialog(Of Add_New_Item)(Sub(f)
                                      Enter(f.LookUpEdit1, type)
                                      ClickButton(f.LookUpEdit2, 1)
                                      brands = Column(f.DrateNex_OfficeDataSet.Brand, "Name")
                                  End Sub)
        Run(Sub() Child(New Add_New_Item(Mode.NewRow, 0), False))
        Assert.Contains("Haldiram", brands)
    End Sub

    ' The contact form's "+" beside the group opens the business groups; the group added there is in its list.
    <Fact>
    Public Sub BusinessGroupFromTheContactForm()
        Dim groups As List(Of String) = Nothing
        OnDialog(Of frmBusiness_Group)(Sub(g)
                                           OnEditForm(g, "GroupName", "Wholesalers")
                                           g.SimpleButton1.PerformClick()
                                           g.SimpleButton4.PerformClick()
                                       End Sub)
        OnDialog(Of New_Business)(Sub(f)
                                      ClickButton(f.GroupLookUpEdit, 1)
                                      groups = Column(f.DrateNex_OfficeDataSet.tblBusinessGroup, "GroupName")
                                  End Sub)
        Run(Sub() Child(New New_Business(Mode.NewRow, 1), False))
        Assert.Contains("Wholesalers", groups)
    End Sub

    ' The billing counter setup shows the counter's name and keeps the new one for the POS screens.
    <Fact>
    Public Sub BillingCounter()
        Dim file = Application.StartupPath & "\BillingCounter.txt"
        IO.File.WriteAllText(file, "Counter 1")
        Dim shown As String = Nothing
        OnDialog(Of Frm_BillingCounter)(Sub(f)
                                            shown = f.TextEdit1.Text
                                            f.TextEdit1.Text = "Counter 2"
                                            f.SimpleButton1.PerformClick()
                                        End Sub)
        Run(Sub() Child(New Frm_BillingCounter("Edit"), False))
        Assert.Equal("Counter 1", shown)
        Assert.Equal("Counter 2", IO.File.ReadAllText(file))
        Assert.Equal("Counter 2", GblCounterName)
    End Sub

    ' The kitchen printer setup lists the installed printers and keeps the chosen one for the KOT prints.
    <Fact>
    Public Sub KitchenPrinter()
        Dim file = Application.StartupPath & "\KitchenPrinter.txt"
        IO.File.WriteAllText(file, "PDF")
        Dim printers As List(Of String) = Nothing
        OnDialog(Of FrmKitchenPrint_Master)(Sub(f)
                                                printers = f.CmdPrint.Items.Cast(Of Object).Select(Function(p) CStr(p)).ToList()
                                                f.CmdPrint.Text = "Kitchen"
                                                f.btnSave.PerformClick()
                                            End Sub)
        Run(Sub() Child(New FrmKitchenPrint_Master("Edit"), False))
        Assert.Contains("Kitchen", printers)
        Assert.Equal("Kitchen", IO.File.ReadAllText(file))
    End Sub

    ' A price list (a category) is assigned to a business group once; its list shows the assignment.
    <Fact>
    Public Sub AssignAPriceListToABusinessGroup()
        Db.Scalar("INSERT INTO tblBusinessGroup (GroupName, [Company Code]) VALUES ('Retailers', " & _CompanyCode & ")")
        Db.Scalar("INSERT INTO [Master Category] ([Master Category], [Company Code]) VALUES ('Retail', " & _CompanyCode & ")")
        Dim group = CInt(Db.Scalar("SELECT id FROM tblBusinessGroup WHERE GroupName = 'Retailers'"))
        Dim category = CInt(Db.Scalar("SELECT id FROM [Master Category] WHERE [Master Category] = 'Retail'"))
        Dim shown As List(Of String) = Nothing
        OnDialog(Of FrmBusiness_CatAssignPriceList)(Sub(f)
                                                        For i = 1 To 2
                                                            f.LookUpEdit1.EditValue = group
                                                            f.LookUpEdit2.EditValue = category
                                                            f.SimpleButton1.PerformClick()
                                                        Next
                                                        shown = Column(f.DrateNex_OfficeDataSet.Business_CategoryWisePriceList, "PriceList_CatName")
                                                    End Sub)
        Run(Sub() Child(New FrmBusiness_CatAssignPriceList, False))
        Assert.Equal({"Retail"}, shown)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Already Add This Price List"))
        Assert.Equal(category, CInt(Db.Scalar("SELECT PriceList_CategoryID FROM Business_CategoryWisePriceList WHERE Business_CategoryID = " & group)))
    End Sub

    ' A production recipe: the finished item with its raw items and their units.
    <Fact>
    Public Sub ProductionRecipe()
        For Each name In {"Lemonade", "Lemon"}
            Db.Scalar("INSERT INTO Item ([Item Name], Measure, Cost, [Company Code]) VALUES ('" & name & "', 'PCS', 4, " & _CompanyCode & ")")
        Next
        Dim product = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Lemonade'"))
        Dim raw = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Lemon'"))
        OnDialog(Of Frm_Production)(Sub(f)
                                        f.cmdPItem.EditValue = product
                                        f.txtUnititem.Text = "1"
                                        f.cmdPRow.EditValue = raw
                                        f.txtUnitRow.Text = "2"
                                        f.BtnAdd.PerformClick()
                                        f.BtnSave.PerformClick()
                                    End Sub)
        Run(Sub() Child(New Frm_Production(Mode.NewRow), False))
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Save SuccessFully"))
        Dim recipe = CInt(Db.Scalar("SELECT ID FROM Producttion_Master WHERE P_ItemID = " & product))
        Assert.Equal(2, CInt(Db.Scalar("SELECT Unit FROM Production_Row_Detail WHERE P_ItemID = " & recipe & " AND P_Row_ID = " & raw)))
    End Sub

    ' Finishing a production adds the made units to the item's stock and takes its recipe's raw items out,
    ' from the stock after a purchase of the raw item and a sale of the product.
    <Fact>
    Public Sub FinishProduction()
        For Each name In {"Iced Tea", "Tea Leaf"}
            Db.Scalar("INSERT INTO Item ([Item Name], Measure, Cost, [Company Code]) VALUES ('" & name & "', 'PCS', 1, " & _CompanyCode & ")")
        Next
        Dim product = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Iced Tea'"))
        Dim raw = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Tea Leaf'"))
        Db.Scalar("INSERT INTO Producttion_Master (P_ItemID, Company_ID, Unit, Unit_Measurement) VALUES (" & product & ", " & _CompanyCode & ", 1, 'PCS')")
        Dim recipe = CInt(Db.Scalar("SELECT ID FROM Producttion_Master WHERE P_ItemID = " & product))
        Db.Scalar("INSERT INTO Production_Row_Detail (P_ItemID, P_Row_ID, Company_ID, Unit, Unit_Measurement) VALUES (" & recipe & ", " & raw & ", " & _CompanyCode & ", 2, 'PCS')")
        For Each stock In {(product, 2), (raw, 10)}
            Db.Scalar("INSERT INTO tblInventory (Item, CreditDebit, [Company Code]) VALUES (" & stock.Item1 & ", " & stock.Item2 & ", " & _CompanyCode & ")")
        Next
        Db.Scalar("INSERT INTO tblinventoryledger (Item, Purchased, Sold, Available, Type) VALUES (" & raw & ", 5, 0, 15, 'Purchase'), (" & product & ", 0, 1, 1, 'Sale')")
        Ui.MessageAnswer = DialogResult.Yes
        OnDialog(Of FrmFinishProduction)(Sub(f)
                                             f.txtUnititem.Text = "3"
                                             f.cmdPItem.EditValue = product
                                             f.BtnSave.PerformClick()
                                         End Sub)
        Run(Sub() Child(New FrmFinishProduction(Mode.NewRow), False))
        Assert.Equal(4, CInt(Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & product)))
        Assert.Equal(9, CInt(Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & raw)))
    End Sub

    ' A finished batch, made after an earlier one, is logged in the stock ledger under its own number;
    ' showing it again and pressing Ctrl+S saves nothing a second time.
    <Fact>
    Public Sub FinishedBatchLedgerAndShow()
        For Each name In {"Lime Soda", "Lime"}
            Db.Scalar("INSERT INTO Item ([Item Name], Measure, Cost, [Company Code]) VALUES ('" & name & "', 'PCS', 1, " & _CompanyCode & ")")
        Next
        Dim product = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Lime Soda'"))
        Dim raw = CInt(Db.Scalar("SELECT id FROM Item WHERE [Item Name] = 'Lime'"))
        Db.Scalar("INSERT INTO Producttion_Master (P_ItemID, Company_ID, Unit, Unit_Measurement) VALUES (" & product & ", " & _CompanyCode & ", 1, 'PCS')")
        Dim recipe = CInt(Db.Scalar("SELECT ID FROM Producttion_Master WHERE P_ItemID = " & product))
        Db.Scalar("INSERT INTO Production_Row_Detail (P_ItemID, P_Row_ID, Company_ID, Unit, Unit_Measurement) VALUES (" & recipe & ", " & raw & ", " & _CompanyCode & ", 1, 'PCS')")
        For Each stock In {(product, 0), (raw, 10)}
            Db.Scalar("INSERT INTO tblInventory (Item, CreditDebit, [Company Code]) VALUES (" & stock.Item1 & ", " & stock.Item2 & ", " & _CompanyCode & ")")
        Next
        Db.Scalar("INSERT INTO Finished_Production_Master (P_ItemID, Company_ID, Unit, Unit_Measurement) VALUES (" & raw & ", " & _CompanyCode & ", 1, 'PCS')")
        Ui.MessageAnswer = DialogResult.Yes
        OnDialog(Of FrmFinishProduction)(Sub(f)
                                             f.txtUnititem.Text = "2"
                                             f.cmdPItem.EditValue = product
                                             f.BtnSave.PerformClick()
                                         End Sub)
        Run(Sub() Child(New FrmFinishProduction(Mode.NewRow), False))
        Dim batch = CInt(Db.Scalar("SELECT ID FROM Finished_Production_Master WHERE P_ItemID = " & product))
        For Each item In {product, raw}
            Assert.Equal(CStr(batch), CStr(Db.Scalar("SELECT [Doc No] FROM tblinventoryledger WHERE Type = 'Consuption' AND Item = " & item)))
        Next
        EditRecordID = batch
        OnDialog(Of FrmFinishProduction)(Sub(f) GetType(Form).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(Keys.Control Or Keys.S)}))
        Run(Sub() Child(New FrmFinishProduction(Mode.show), False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Finished_Production_Master WHERE P_ItemID = " & product)))
        Assert.Equal(8, CInt(Db.Scalar("SELECT CreditDebit FROM tblInventory WHERE Item = " & raw)))
    End Sub

    ' The contact list's "Send SMS" sends the typed message to the selected contact through the company's SMS gateway.
    <Fact>
    Public Sub BulkSms()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sms" & Guid.NewGuid().ToString("N"))).FullName
        Dim port = Hosts.FreePort()
        Using gateway = Hosts.Start("dotnet", $"""{MessagingTests.StandIn("SmsGateway")}"" {port} SENT-OK ""{folder}""")
            Hosts.WaitForPort(port)
            _SMSAPI = $"http://127.0.0.1:{port}/sms?to=<MOBNO>&text=<MSG>"
            _SMSRESPONSE = "SENT-OK"
            Db.Scalar("UPDATE Business SET Mobile = '9811111111' WHERE id = " & Contact("Kapoor Bros"))
            Dim list = CType(EditorsTests.OpenList(Function() New frmBusiness(), "rcbusiness"), frmBusiness)
            Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowWith(list.GridView1, "Business Name", "Kapoor Bros"))
            OnDialogWhere(Function(f) f.Text = "Message", Sub(f)
                                                              f.Controls.OfType(Of TextBox).Single().Text = "Sale today"
                                                              f.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                                                          End Sub)
            EditorsTests.Click("rcbusiness", "Send SMS")
        End Using
        Assert.Contains(Ui.Messages, Function(m) m.Contains("SUCCESS =  1"))
        Assert.Contains("9811111111", File.ReadAllText(Path.Combine(folder, "sms.log")))
    End Sub

    ' "Send SMS" to two selected contacts, one without a number: the other one still gets the whole message
    ' (its "&" and "#" included), and the counts are reported.
    <Fact>
    Public Sub BulkSmsPastAContactWithoutANumber()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sms" & Guid.NewGuid().ToString("N"))).FullName
        Dim port = Hosts.FreePort()
        Using gateway = Hosts.Start("dotnet", $"""{MessagingTests.StandIn("SmsGateway")}"" {port} SENT-OK ""{folder}""")
            Hosts.WaitForPort(port)
            _SMSAPI = $"http://127.0.0.1:{port}/sms?to=<MOBNO>&text=<MSG>"
            _SMSRESPONSE = "SENT-OK"
            Db.Scalar("UPDATE Business SET Mobile = '0' WHERE id = " & Contact("Arora Sons"))
            Db.Scalar("UPDATE Business SET Mobile = '9822222222' WHERE id = " & Contact("Bedi Mart"))
            Dim list = CType(EditorsTests.OpenList(Function() New frmBusiness(), "rcbusiness"), frmBusiness)
            Ui.Do(Sub()
                      list.GridView1.ClearSelection()
                      list.GridView1.SelectRow(RowWith(list.GridView1, "Business Name", "Arora Sons"))
                      list.GridView1.SelectRow(RowWith(list.GridView1, "Business Name", "Bedi Mart"))
                  End Sub)
            OnDialogWhere(Function(f) f.Text = "Message", Sub(f)
                                                              f.Controls.OfType(Of TextBox).Single().Text = "Rice & Dal #1"
                                                              f.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                                                          End Sub)
            EditorsTests.Click("rcbusiness", "Send SMS")
        End Using
        Assert.Contains(Ui.Messages, Function(m) m.Contains("SUCCESS =  1") AndAlso m.Contains("FAIL =  1"))
        Dim sent = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllLines(Path.Combine(folder, "sms.log")).Single())
        Assert.Equal({"9822222222", "Rice & Dal #1"}, {CStr(sent("to")), CStr(sent("text"))})
    End Sub
End Class
