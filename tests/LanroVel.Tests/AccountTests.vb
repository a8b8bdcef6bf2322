Imports LanroVel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

' The account jobs, started from the main window's ribbon as the admin of a first start uses them:
' the notifications, companies, the adjust password, users, permissions,
' Account and Info.
Public Class AccountTests
    Implements IClassFixture(Of Database)

    Public Sub New(db As Database)
        Ui.Reset()
        Environment.CurrentDirectory = ProgramFolder()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = db.ConnectionString
        GblConectionString = db.ConnectionString
        Failure = Nothing
        FailOnErrorReport()
        ' The main window first, as at the program's start: its splash cannot show over a wait form.
        Ui.Do(Sub() Main())
        Session.SignInAsAdmin()
    End Sub

    ' The program's build folder: the code loads its images by relative paths such as "images\splash.png",
    ' which the build puts there under those names.
    Friend Shared Function ProgramFolder() As String
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Return {"Debug", "Release"}.Select(Function(c) Path.Combine(repo, "001_LanroVel", "src", "bin", c, "net48")).First(Function(d) File.Exists(Path.Combine(d, "LanroVel.exe")))
    End Function

    ' The main window (not shown: its start-up would run) with its ribbon built, and its window, to which the
    ' screens' tasks hand their ribbon pages.
    Private Shared Function Main() As Startup
        WaitStop()
        Dim m = LanroVel.My.MyProject.Forms.Startup
        Dim h = m.RibbonControl1.Handle, w = m.Handle
        Return m
    End Function

    ' Presses a ribbon item as the user does: its page selected, its button clicked.
    Friend Shared Sub ClickRibbon(item As BarItem)
        Dim ribbon = Main().RibbonControl1
        ribbon.SelectedPage = ribbon.Pages.Cast(Of RibbonPage).First(Function(p) p.Groups.Cast(Of RibbonPageGroup).Any(Function(g) g.ItemLinks.Cast(Of BarItemLink).Any(Function(l) l.Item Is item)))
        ' The ribbon lays out the page it was given on the UI thread's next turns.
        Dim button As ToolStripItem = Nothing
        For i = 1 To 50
            Application.DoEvents()
            button = Strips(ribbon).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).FirstOrDefault(Function(t) t.Text = item.Caption)
            If button IsNot Nothing Then Exit For
            Threading.Thread.Sleep(20)
        Next
        button.PerformClick()
    End Sub

    Friend Shared Function Strips(c As Control) As IEnumerable(Of ToolStrip)
        Dim own = If(TypeOf c Is ToolStrip, {CType(c, ToolStrip)}, Array.Empty(Of ToolStrip))
        Return own.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Strips(x)))
    End Function

    ' The screen a ribbon item put into the main window's panel, shown (in a window of its own, as the
    ' main window itself is not shown here) so that its Load runs.
    Private Shared Function Screen(Of T As Control)() As T
        Dim s = Main().PanelControl1.Controls.OfType(Of T).Single()
        Dim host As New Form With {.Width = 900, .Height = 600}
        host.Controls.Add(s)
        host.Show()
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
    Private Account As Acount

    ' The program's error report (GlobalModule.ErrorMessage) is the test's failure.
    Friend Shared Sub FailOnErrorReport()
        Ui.Handlers.Add(Function(f)
                            If Not TypeOf f Is Report Then Return False
                            Failure = New Exception("error report: " & ErrorReport)
                            f.Close()
                            Return True
                        End Function)
    End Sub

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

    ' The company list (ManageCompany, as the ribbon opens it) with its own ribbon page built by its Load.
    Private Shared Function CompanyList() As ManageCompany
        Dim pages = Ui.Get(Function() CompanyPages())
        Dim list = Ui.Get(Function()
                              ClickRibbon(Main().BarButtonItem2)
                              Return Screen(Of ManageCompany)()
                          End Function)
        Dim until = Now.AddSeconds(30)
        Do Until Ui.Get(Function() CompanyPages() > pages) OrElse Now > until
            Threading.Thread.Sleep(100)
        Loop
        Return list
    End Function

    ' The company lists' ribbon pages built to their last step (the three view checks under List).
    Private Shared Function CompanyPages() As Integer
        Return Main().RibbonControl1.PageCategories.SelectMany(Function(c) c.Pages.Cast(Of RibbonPage)).Count(Function(p) p.Name = "ctrmanagecompany-pageforcompany-Page" AndAlso p.Groups.Count > 0 AndAlso p.Groups(0).ItemLinks.Count = 3)
    End Function

    ' A click on one of the buttons the company list put on the ribbon ("New", "Edit"...).
    Private Shared Sub ClickCompanyItem(action As String)
        Ui.Do(Sub()
                  Dim item = BltnItems("ManageCompany_" & action)
                  item.GetType().GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {Nothing, Nothing})
              End Sub)
    End Sub

    <Fact>
    Public Sub ACompanyIsAddedEditedAndDeletedFromTheList()
        Dim list = CompanyList()
        Answer(Of NewCompany)(Sub(f)
                                  f.CompanyNameTextEdit.Text = "Corner Shop"
                                  f.CompanyStateComboBoxEdit.EditValue = "Goa"
                                  f.SimpleButton2.PerformClick()
                              End Sub)
        ClickCompanyItem("New")
        Check()
        Dim id As Integer
        Using dc As New DataClasses1DataContext
            Dim saved = dc.Companies.Single(Function(c) c.CompanyName = "Corner Shop")
            Assert.Equal("Goa", saved.CompanyState)
            id = saved.id
        End Using

        ' Edit: the focused row opens in the editor, and its change is saved to that row.
        Answer(Of NewCompany)(Sub(f)
                                  Assert.Equal("Corner Shop", f.CompanyNameTextEdit.Text)
                                  f.CompanyAddressTextEdit.Text = "2 Market Lane"
                                  f.SimpleButton2.PerformClick()
                              End Sub)
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowOf(list.GridView1, "id", id))
        ClickCompanyItem("Edit")
        Check()
        Using dc As New DataClasses1DataContext
            Assert.Equal("2 Market Lane", dc.Companies.Single(Function(c) c.id = id).CompanyAddress)
        End Using

        ' Delete, once the user says Yes.
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowOf(list.GridView1, "id", id))
        ClickCompanyItem("Delete")
        Assert.Contains("Are you sure to delete this record?", Ui.Messages)
        Assert.False(New DataClasses1DataContext().Companies.Any(Function(c) c.id = id))
    End Sub

    ' Delete of a company that was removed elsewhere after the list loaded tells the user it failed.
    <Fact>
    Public Sub DeletingACompanyAlreadyGoneIsReported()
        Dim gone As New Company With {.CompanyName = "Harbour Stores", .CompanyState = "Goa"}
        Using dc As New DataClasses1DataContext
            dc.Companies.InsertOnSubmit(gone)
            dc.SubmitChanges()
        End Using
        Dim list = CompanyList()
        Using dc As New DataClasses1DataContext
            dc.Companies.DeleteOnSubmit(dc.Companies.Single(Function(c) c.id = gone.id))
            dc.SubmitChanges()
        End Using
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Do(Sub() list.GridView1.FocusedRowHandle = RowOf(list.GridView1, "id", gone.id))
        ClickCompanyItem("Delete")
        Assert.Contains("We encounter an error! Please send us report now!", Ui.Messages)
    End Sub

    ' Opened a second time, the company list's New opens the editor once.
    <Fact>
    Public Sub CompanyListOpenedAgainOpensTheEditorOnce()
        CompanyList()
        CompanyList()
        Dim opened As New HashSet(Of Form)
        Ui.Handlers.Add(Function(f)
                            If Not TypeOf f Is NewCompany Then Return False
                            If opened.Add(f) Then f.BeginInvoke(New Action(AddressOf f.Close))
                            Return True
                        End Function)
        ClickCompanyItem("New")
        Assert.Equal(1, opened.Count)
    End Sub

    <Fact>
    Public Sub NotificationsAreCountedAndCleared()
        Dim m = Ui.Get(Function() Main())
        Ui.Do(Sub()
                  ' The count goes on from what earlier clicks in this run left.
                  Dim start = CInt(m.BarButtonItem134.Tag)
                  ClickRibbon(m.BarButtonItem137)
                  ClickRibbon(m.BarButtonItem137)
                  Assert.Equal(start + 2, CInt(m.BarButtonItem134.Tag))
                  Assert.Equal(CStr(start + 2), m.AdornerUIManager1.Elements.OfType(Of DevExpress.Utils.VisualEffects.Badge)().Single().Properties.Text)
                  ' The count is drawn over the Notifications button's top left corner.
                  Dim button = Strips(m.RibbonControl1).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Single(Function(t) t.Text = "Notifications")
                  Using shot As New Drawing.Bitmap(button.Width, button.Height), g = Drawing.Graphics.FromImage(shot)
                      button.GetType().GetMethod("OnPaint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {New PaintEventArgs(g, New Drawing.Rectangle(Drawing.Point.Empty, shot.Size))})
                      Assert.Equal(Drawing.Color.Coral.ToArgb(), shot.GetPixel(1, 1).ToArgb())
                  End Using
                  ClickRibbon(m.BarButtonItem134)
                  Assert.Equal("There're no notification available", m.LabelControl8.Text)
                  m.ListBoxControl1.Items.Add("Stock is low")
                  ClickRibbon(m.BarButtonItem134)
                  Assert.Equal("Clear All", m.LabelControl8.Text)
                  GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m.LabelControl8, {EventArgs.Empty})
                  Assert.Equal(0, CInt(m.BarButtonItem134.Tag))
                  Assert.Equal(0, m.ListBoxControl1.Items.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub NotificationsCloseOnAClickElsewhere()
        Dim m = Ui.Get(Function() Main())
        Ui.Do(Sub()
                  ClickRibbon(m.BarButtonItem134)
                  Dim hidden = False
                  Dim watch As EventHandler = Sub() hidden = True
                  AddHandler m.FlyoutPanel3.VisibleChanged, watch
                  Ui.ClickOn(m.PanelControl1)
                  RemoveHandler m.FlyoutPanel3.VisibleChanged, watch
                  Assert.True(hidden)
              End Sub)
    End Sub

    <Fact>
    Public Sub EveryFontSizeLeavesTheProgramRunning()
        Dim m = Ui.Get(Function() Main())
        Ui.Do(Sub()
                  Dim ribbon = m.RibbonControl1
                  ribbon.SelectedPage = ribbon.Pages.Cast(Of RibbonPage).First(Function(p) p.Groups.Cast(Of RibbonPageGroup).Any(Function(g) g.ItemLinks.Cast(Of BarItemLink).Any(Function(l) l.Item Is m.BarEditItem4)))
                  ' The font size track bar as the ribbon shows it, once the page is laid out.
                  Dim bar As TrackBar = Nothing
                  For i = 1 To 50
                      Application.DoEvents()
                      bar = Strips(ribbon).SelectMany(Function(s) s.Items.OfType(Of ToolStripControlHost)).SelectMany(Function(h) h.Control.Controls.OfType(Of DevExpress.XtraEditors.ZoomTrackBarControl)).SelectMany(Function(z) z.Controls.OfType(Of TrackBar)).FirstOrDefault()
                      If bar IsNot Nothing Then Exit For
                      Threading.Thread.Sleep(20)
                  Next
                  For v = bar.Minimum To bar.Maximum
                      m.BarEditItem4.EditValue = v
                  Next
                  m.BarEditItem4.EditValue = 8
              End Sub)
    End Sub

    <Fact>
    Public Sub AnotherCompanyCannotBeChosen()
        Ui.Do(Sub() ClickRibbon(Main().BarButtonItem1))
        Assert.Contains("In this beta version we're not allow you to choose another company", Ui.Messages)
    End Sub

    <Fact>
    Public Sub TheAdjustPasswordIsChangedOnlyWithTheOldOne()
        Dim change = Sub(old As String, [new] As String)
                         Answer(Of FrmAdjust_ChangePwd)(Sub(f)
                                                            f.txtOldPwd.Text = old
                                                            f.txtNewPwd.Text = [new]
                                                            f.SimpleButton1.PerformClick()
                                                        End Sub)
                         Ui.Do(Sub() ClickRibbon(Main().BarButtonItem243))
                         Check()
                     End Sub
        change("wrong", "x")
        Assert.Contains("Password is incorrect", Ui.Messages)
        Assert.Equal("admin", Login("admin")("Adjust_Pwd"))
        change("admin", "adj2")
        Assert.Equal("adj2", Login("admin")("Adjust_Pwd"))
    End Sub

    ' A user other than the first of the Login table changes his own adjust password; the first one's stays.
    <Fact>
    Public Sub TheAdjustPasswordIsChangedInTheUsersOwnRow()
        Dim admin = Login("admin")("Adjust_Pwd")
        Using c As New SqlClient.SqlConnection(GblConectionString)
            c.Open()
            Call New SqlClient.SqlCommand("INSERT INTO Login (UserName, UserPassword, RoleMode, Adjust_Pwd) VALUES ('waiter', 'pw', 'User', 'w1')", c).ExecuteNonQuery()
        End Using
        Assert.Equal(DialogResult.Yes, Session.SignIn("waiter", "pw"))
        Answer(Of FrmAdjust_ChangePwd)(Sub(f)
                                           f.txtOldPwd.Text = "w1"
                                           f.txtNewPwd.Text = "w2"
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
        Ui.Do(Sub() ClickRibbon(Main().BarButtonItem243))
        Check()
        Assert.Equal("w2", Login("waiter")("Adjust_Pwd"))
        Assert.Equal(admin, Login("admin")("Adjust_Pwd"))
    End Sub

    <Fact>
    Public Sub AccountAndInfoShowTheUserAndCompany()
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Dim panel = Screen(Of Acount)()
                  Assert.Equal("User: admin", panel.LabelControl2.Text)
                  Assert.Equal("Company: My Company", panel.LabelControl3.Text)
                  ClickRibbon(Main().BarButtonItem178)
                  Dim info = Screen(Of Info)()
                  Assert.Equal("User: admin", info.LabelControl2.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AUserIsAddedWithItsFlags()
        Answer(Of Add_Users_New)(Sub(f)
                                     f.TextEdit1.Text = "cashier"
                                     f.TextEdit2.Text = "pw"
                                     f.txtAdjustPwd.Text = "adj"
                                     f.CheckEdit2.Checked = True
                                     f.btnSave.PerformClick()
                                 End Sub)
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Account = Screen(Of Acount)()
                  Account.btnUsers.PerformClick()
              End Sub)
        Check()
        Dim saved = Login("cashier")
        Assert.NotNull(saved)
        Assert.Equal("pw", saved("UserPassword"))
        Assert.Equal("adj", saved("Adjust_Pwd"))
        Assert.True(CBool(saved("IsPOS")))
        Assert.False(CBool(saved("ISManager")))
        Assert.Equal("admin", Login("admin")("UserPassword"))
    End Sub

    ' A user without the Receipt permission who clicks Receipt is told "Permission Denied!!" (with the alert
    ' sound) and stays where he was.
    <Fact>
    Public Sub ReceiptIsDeniedWithoutThePermission()
        Dim setJson = Sub(json As String)
                          Using c As New SqlClient.SqlConnection(GblConectionString)
                              c.Open()
                              Dim cmd As New SqlClient.SqlCommand("UPDATE Login SET Json = @j WHERE UserName = 'admin'", c)
                              cmd.Parameters.AddWithValue("@j", If(json, CObj(DBNull.Value)))
                              cmd.ExecuteNonQuery()
                          End Using
                      End Sub
        setJson("{""Expenses"":1,""Receipt"":0}")
        Try
            Assert.Equal(DialogResult.Yes, Session.SignIn("admin", "admin"))
            Dim caption As String = Nothing
            Answer(Of DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog)(Sub(f) caption = Ui.Find(Of Label)(f, "").Text)
            Ui.Do(Sub() ClickRibbon(Main().BarButtonItem39))
            Check()
            Assert.Equal("Permission Denied!!", caption)
            Assert.Empty(Ui.Get(Function() Main().PanelControl1.Controls.OfType(Of Receipt)().ToList()))
        Finally
            setJson(Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub PermissionsAndCompaniesAreKeptPerUser()
        Answer(Of frmAllowedAction)(Sub(f)
                                        f.CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked
                                        f.CheckedListBoxControl1.Items(1).CheckState = CheckState.Checked
                                        f.SimpleButton1.PerformClick()
                                    End Sub)
        Ui.Do(Sub()
                  ClickRibbon(Main().BarButtonItem181)
                  Account = Screen(Of Acount)()
                  Account.btnActions.PerformClick()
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
        Ui.Do(Sub() Account.btnCompanies.PerformClick())
        Check()
        Using dc As New DataClasses1DataContext
            Dim admin As Integer = Login("admin")("id")
            Assert.Equal({1, second.id}, dc.AllowUserForCompanies.Where(Function(a) a.UserName = admin).Select(Function(a) CInt(a.Company)).OrderBy(Function(c) c).ToArray())
        End Using
    End Sub
End Class
