Imports System.Drawing
Imports LanroVel

' Masters, items, contacts, bank and expenses (J73-J107), opened as the ribbon items and "+" buttons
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
        ' The main window is made first in the program (its start form); Child takes its icon from it.
        Ui.Do(Sub() Assert.NotNull(Global.LanroVel.My.MyProject.Forms.Startup))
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
                ' MONO_IOMAP would map the literal name back onto the file itself: cp writes it as it is.
                Dim info As New ProcessStartInfo("cp", $"""{name}"" ""{name.Replace("/", "\")}""") With {.WorkingDirectory = root, .UseShellExecute = False}
                Using cp = Process.Start(info)
                    cp.WaitForExit()
                End Using
            Next
        Next
    End Sub

    ' Acts once on the first window of type T that opens (Child shows it modal).
    Private Shared Sub OnDialog(Of T As Form)(act As Action(Of T))
        Dim done As Boolean = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse TypeOf f IsNot T Then Return False
                            done = True
                            act(CType(f, T))
                            Return True
                        End Function)
    End Sub

    ' The grid's edit form (GridView.ShowEditForm): types the values under their captions and presses Update.
    Private Shared Sub OnEditForm(ParamArray captionsAndValues() As String)
        OnDialogWhere(Function(f) f.Text = "Edit" AndAlso f.GetType() Is GetType(Form),
                      Sub(f)
                          Dim table = f.Controls.OfType(Of TableLayoutPanel)().Single()
                          For i = 0 To captionsAndValues.Length - 1 Step 2
                              Dim label = table.Controls.OfType(Of Label)().Single(Function(l) l.Text = captionsAndValues(i) & ":")
                              Dim editor = table.GetControlFromPosition(table.GetColumn(label) + 1, table.GetRow(label))
                              editor.Text = captionsAndValues(i + 1)
                          Next
                          f.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().Single(Function(b) b.Text = "Update").PerformClick()
                      End Sub)
    End Sub

    Private Shared Sub OnDialogWhere(test As Func(Of Form, Boolean), act As Action(Of Form))
        Dim done As Boolean = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse Not test(f) Then Return False
                            done = True
                            act(f)
                            Return True
                        End Function)
    End Sub

    ' Presses an editor's own button of the given kind (the "+" of a look-up).
    Private Shared Sub PressButton(editor As Control, kind As DevExpress.XtraEditors.Controls.ButtonPredefines)
        Dim button = AllControls(editor).OfType(Of Button)().First(Function(b) TypeOf b.Tag Is DevExpress.XtraEditors.Controls.EditorButton AndAlso CType(b.Tag, DevExpress.XtraEditors.Controls.EditorButton).Kind = kind)
        button.PerformClick()
    End Sub

    Private Shared Iterator Function AllControls(root As Control) As IEnumerable(Of Control)
        For Each c As Control In root.Controls
            Yield c
            For Each d In AllControls(c)
                Yield d
            Next
        Next
    End Function

    Private Shared Function Column(table As DataTable, name As String) As List(Of String)
        Return table.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) Convert.ToString(r(name))).ToList()
    End Function

    <Fact>
    Public Sub Diagnose()
        Dim p = Ui.Get(Function() Application.StartupPath)
        Console.WriteLine("STARTUP=" & p)
        Assert.Equal("", p)
    End Sub

    ' J76: the "+" of the item form's group opens frmItemGroup; a group added there is in the item form's list.
    <Fact>
    Public Sub ItemGroup()
        Dim groups As List(Of String) = Nothing
        OnDialog(Of frmItemGroup)(Sub(f)
                                      OnEditForm("Group Name", "Snacks")
                                      f.SimpleButton1.PerformClick()
                                      f.SimpleButton4.PerformClick()
                                  End Sub)
        OnDialog(Of Add_New_Item)(Sub(f)
                                      PressButton(f.GroupLookUpEdit, DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)
                                      groups = Column(f.DrateNex_OfficeDataSet.Item_Group, "Group Name")
                                      f.Close()
                                  End Sub)
        Ui.Do(Sub() Child(New Add_New_Item(Mode.NewRow, -1), False))
        Assert.Contains("Snacks", groups)
    End Sub

    ' J75: the HSN/SAC master (ribbon, default instance) keeps a new code.
    <Fact>
    Public Sub HsnCode()
        OnDialog(Of HSN_Code)(Sub(f)
                                  OnEditForm("HSN_Code", "0901")
                                  f.SimpleButton1.PerformClick()
                                  f.SimpleButton4.PerformClick()
                              End Sub)
        Ui.Do(Sub() Child(Global.LanroVel.My.MyProject.Forms.HSN_Code, False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM HSN WHERE HSN_Code = '0901'")))
    End Sub

    ' J92: a new contact saved by New_Business is in the contacts list (frmBusiness).
    <Fact>
    Public Sub NewContact()
        OnDialog(Of New_Business)(Sub(f)
                                      f.TextEdit1.EditValue = "Ravi Traders"
                                      f.MobileTextEdit.EditValue = "9876543210"
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        Ui.Do(Sub() Child(New New_Business(Mode.NewRow, 1), False))
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM Business WHERE [Business Name] = 'Ravi Traders'")))
    End Sub

    ' J102/J100: a bank added on the Bank screen gets an opening entry (New_Bank_Ledger) that the bank ledger shows.
    <Fact>
    Public Sub BankDeposit()
        OnDialog(Of Bank)(Sub(f)
                              OnEditForm("Bank Name", "State Bank")
                              f.SimpleButton1.PerformClick()
                              f.SimpleButton4.PerformClick()
                          End Sub)
        Ui.Do(Sub() Child(Global.LanroVel.My.MyProject.Forms.Bank, False))
        OnDialog(Of New_Bank_Ledger)(Sub(f)
                                         f.BankLookUpEdit.ItemIndex = 0
                                         f.SpinEdit1.EditValue = 500
                                         f.SimpleButton1.PerformClick()
                                     End Sub)
        Ui.Do(Sub() Child(New New_Bank_Ledger("", 0), False))
        Assert.Equal(500D, Convert.ToDecimal(Db.Scalar("SELECT SUM(Credit) FROM [Bank Balance Ledger]")))
    End Sub
End Class
