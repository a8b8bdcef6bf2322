Imports LanroVel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

' The account jobs, started from the main window's ribbon as the admin of a first start uses them:
' companies (J140), password change (J142), users (J143), permissions (J144), Account and Info (J145).
Public Class AccountTests
    Implements IClassFixture(Of Database)

    Public Sub New(db As Database)
        Ui.Reset()
        Environment.CurrentDirectory = ProgramFolder()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = db.ConnectionString
        GblConectionString = db.ConnectionString
        Failure = Nothing
        Session.SignInAsAdmin()
    End Sub

    ' The program's build folder: the code loads its images by relative paths such as "images\splash.png",
    ' which the build puts there under those names.
    Friend Shared Function ProgramFolder() As String
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Return {"Debug", "Release"}.Select(Function(c) Path.Combine(repo, "001_LanroVel", "src", "bin", c, "net48")).First(Function(d) File.Exists(Path.Combine(d, "LanroVel.exe")))
    End Function

    ' The main window (not shown: its start-up would run) with its ribbon built.
    Private Shared Function Main() As Startup
        Dim m = LanroVel.My.MyProject.Forms.Startup
        Dim h = m.RibbonControl1.Handle
        Return m
    End Function

    ' Presses a ribbon item as the user does: its page selected, its button clicked.
    Friend Shared Sub ClickRibbon(item As BarItem)
        Dim ribbon = Main().RibbonControl1
        ribbon.SelectedPage = ribbon.Pages.Cast(Of RibbonPage).First(Function(p) p.Groups.Cast(Of RibbonPageGroup).Any(Function(g) g.ItemLinks.Cast(Of BarItemLink).Any(Function(l) l.Item Is item)))
        Dim button = Strips(ribbon).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).First(Function(t) t.Text = item.Caption)
        button.PerformClick()
    End Sub

    Private Shared Function Strips(c As Control) As IEnumerable(Of ToolStrip)
        Dim own = If(TypeOf c Is ToolStrip, {CType(c, ToolStrip)}, Array.Empty(Of ToolStrip))
        Return own.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Strips(x)))
    End Function

    ' The screen a ribbon item put into the main window's panel, loaded.
    Private Shared Function Screen(Of T As Control)() As T
        Dim s = Main().PanelControl1.Controls.OfType(Of T).Single()
        s.CreateControl()
        Return s
    End Function

    ' Answers the next window of the type once: the action runs on the window's own loop (so the
    ' message boxes it opens are answered too), and the window is closed after it if still open.
    ' A failure inside it is the test's, through Check.
    Friend Shared Sub Answer(Of T As Form)(act As Action(Of T))
        Dim done = False
        Ui.Handlers.Add(Function(f)
                            If done OrElse Not TypeOf f Is T Then Return False
                            done = True
                            f.BeginInvoke(New Action(Sub()
                                                         Try
                                                             act(CType(f, T))
                                                         Catch ex As Exception
                                                             Failure = ex
                                                         End Try
                                                         If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                                                     End Sub))
                            Return True
                        End Function)
    End Sub

    Friend Shared Failure As Exception

    Friend Shared Sub Check()
        Dim f = Failure
        Failure = Nothing
        If f IsNot Nothing Then Throw New Exception(f.Message, f)
    End Sub

    ' The user's row as the Login table keeps it (Nothing when there is none).
    Private Shared Function Login(name As String) As DrateNex_OfficeDataSet.LoginRow
        Dim ds As New DrateNex_OfficeDataSet
        Call New DrateNex_OfficeDataSetTableAdapters.LoginTableAdapter().Fill(ds.Login)
        Return ds.Login.FirstOrDefault(Function(r) r.UserName = name)
    End Function

    ' The handle of the grid row whose field holds the value.
    Private Shared Function RowOf(view As DevExpress.XtraGrid.Views.Grid.GridView, field As String, value As Object) As Integer
        For i = 0 To view.RowCount - 1
            If Equals(view.GetRowCellValue(i, field), value) Then Return i
        Next
        Throw New Exception($"no row with {field} = {value}")
    End Function

    ' A double click on the grid, as the mouse gives it.
    Private Shared Sub DoubleClick(grid As Control)
        Dim inner = grid.Controls.OfType(Of DataGridView).First()
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(inner, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AccountAndInfoShowTheUserAndCompany() ' J145
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Dim account = Screen(Of Acount)()
                  Assert.Equal("User: admin", account.LabelControl2.Text)
                  Assert.Equal("Company: My Company", account.LabelControl3.Text)
                  ClickRibbon(Main().BarButtonItem178)
                  Dim info = Screen(Of Info)()
                  Assert.Equal("User: admin", info.LabelControl2.Text)
                  Assert.StartsWith("Licence: Trial, trial expiration date ", info.LabelControl5.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub UsersAreAddedEditedAndTheAdminIsKept() ' J143
        Answer(Of Add_Users_New)(Sub(f)
                                     f.TextEdit1.Text = "cashier"
                                     f.TextEdit2.Text = "pw"
                                     f.txtAdjustPwd.Text = "adj"
                                     f.CheckEdit2.Checked = True
                                     f.btnSave.PerformClick()
                                 End Sub)
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Screen(Of Acount)().btnUsers.PerformClick()
              End Sub)
        Check()
        Dim saved = Login("cashier")
        Assert.NotNull(saved)
        Assert.Equal("pw", saved("UserPassword"))
        Assert.Equal("adj", saved("Adjust_Pwd"))
        Assert.True(CBool(saved("IsPOS")))
        Assert.False(CBool(saved("ISManager")))

        ' Edit: a double click on the user's row fills the editors; Update saves them.
        Answer(Of Add_Users_New)(Sub(f)
                                     f.GridView1.FocusedRowHandle = RowOf(f.GridView1, "UserName", "cashier")
                                     DoubleClick(f.GridControl1)
                                     Assert.Equal("Update", f.btnSave.Text)
                                     f.TextEdit2.Text = "pw2"
                                     f.btnSave.PerformClick()
                                 End Sub)
        Ui.Do(Sub() Screen(Of Acount)().btnUsers.PerformClick())
        Check()
        Assert.Equal("pw2", Login("cashier")("UserPassword"))

        ' The user list deletes a user but refuses the admin.
        Answer(Of Add_Users)(Sub(f)
                                 f.GridView1.FocusedRowHandle = RowOf(f.GridView1, "UserName", "admin")
                                 f.SimpleButton3.PerformClick()
                                 f.GridView1.FocusedRowHandle = RowOf(f.GridView1, "UserName", "cashier")
                                 f.SimpleButton3.PerformClick()
                             End Sub)
        Ui.Do(Sub() Screen(Of Acount)().btnUserList.PerformClick())
        Check()
        Assert.Contains(Ui.Messages, Function(m) m.Contains("can't delete admin"))
        Assert.NotNull(Login("admin"))
        Assert.Null(Login("cashier"))
    End Sub

    <Fact>
    Public Sub PermissionsAndCompaniesAreKeptPerUser() ' J144
        Answer(Of frmAllowedAction)(Sub(f)
                                        f.CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked
                                        f.CheckedListBoxControl1.Items(1).CheckState = CheckState.Checked
                                        f.SimpleButton1.PerformClick()
                                    End Sub)
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Screen(Of Acount)().btnActions.PerformClick()
              End Sub)
        Check()
        Dim json = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Login_Json)(CStr(Login("admin")("Json")))
        Assert.Equal(0, json.Expenses)
        Assert.Equal(1, json.Receipt)

        ' A second company allowed to the admin.
        Dim second As New Company With {.CompanyName = "Second Shop", .CompanyState = "Gujarat"}
        Using dc As New DataClasses1DataContext
            dc.Companies.InsertOnSubmit(second)
            dc.SubmitChanges()
        End Using
        Answer(Of frmAllowedCompany)(Sub(f)
                                         f.GridView1.FocusedRowHandle = RowOf(f.GridView1, "id", second.id)
                                         f.SimpleButton1.PerformClick()
                                         f.SimpleButton3.PerformClick()
                                     End Sub)
        Ui.Do(Sub() Screen(Of Acount)().btnCompanies.PerformClick())
        Check()
        Using dc As New DataClasses1DataContext
            Dim admin As Integer = Login("admin")("id")
            Assert.Equal({1, second.id}, dc.AllowUserForCompanies.Where(Function(a) a.UserName = admin).Select(Function(a) CInt(a.Company)).OrderBy(Function(c) c).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ANewCompanyIsSavedFromTheRibbon() ' J140
        Answer(Of NewCompany)(Sub(f)
                                  f.CompanyNameTextEdit.Text = "Corner Cafe"
                                  f.CompanyStateComboBoxEdit.Text = "Punjab"
                                  f.SimpleButton2.PerformClick()
                              End Sub)
        Ui.Do(Sub() ClickRibbon(Main().BarButtonItem25))
        Check()
        Using dc As New DataClasses1DataContext
            Dim saved = dc.Companies.FirstOrDefault(Function(c) c.CompanyName = "Corner Cafe")
            Assert.NotNull(saved)
            Assert.Equal("Punjab", saved.CompanyState)
        End Using
        ' The company list shows it.
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem2)
                  Dim list = Screen(Of ManageCompany)()
                  list.refresh()
                  RowOf(list.GridView1, "CompanyName", "Corner Cafe")
              End Sub)
    End Sub

    <Fact>
    Public Sub ThePasswordChangesOnlyWithTheOldOne() ' J142
        Answer(Of FrmAdjust_ChangePwd)(Sub(f)
                                           f.txtOldPwd.Text = "wrong"
                                           f.txtNewPwd.Text = "new1"
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
        Ui.Do(Sub() ClickRibbon(Main().BarButtonItem243))
        Check()
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Password is incorrect"))
        Assert.Equal("admin", Login("admin")("Adjust_Pwd"))

        Answer(Of FrmAdjust_ChangePwd)(Sub(f)
                                           f.txtOldPwd.Text = "admin"
                                           f.txtNewPwd.Text = "new1"
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
        Ui.Do(Sub() ClickRibbon(Main().BarButtonItem243))
        Check()
        Assert.Equal("new1", Login("admin")("Adjust_Pwd"))
    End Sub
End Class
