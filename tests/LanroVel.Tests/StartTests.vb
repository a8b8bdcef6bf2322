Imports System.Globalization
Imports LanroVel
Imports DevExpress.XtraBars.Docking2010.Customization

' The start: the main window, the mode choice, the trial and activation, About,
' the first-run screens, the database at start, the backup prompt and the exit.
Public Class StartTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        AccountTests.Failure = Nothing
        AccountTests.FailOnErrorReport()
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        ' The main window's type first, as at the program's start: its splash cannot show over a wait form.
        Ui.Do(Sub()
                  WaitStop()
                  Dim m = LanroVel.My.MyProject.Forms.Startup
              End Sub)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = db.ConnectionString
        GblConectionString = db.ConnectionString
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensWithItsBrandAndRibbon()
        Ui.Do(Sub()
                  _ProductCompanyName = Nothing
                  WaitStop()
                  Using main As New Startup
                      ' service.txt holds "B": the vendor's data.
                      Assert.Equal("Brasatix Software Systems", _ProductCompanyName)
                      Dim h = main.RibbonControl1.Handle
                      Dim captions = AccountTests.Strips(main).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Select(Function(t) t.Text).ToList()
                      Assert.Contains(main.RibbonControl1.SelectedPage.Text, captions)
                      Assert.True(main.RibbonControl1.Pages.Count > 1)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Public Sub EachModeIsChosenThenSignedIn()
        For Each pick In {("btnPos", "P"), ("SimpleButton4", "A"), ("btnKot", "K"), ("btnCaptain", "C"), ("SimpleButton1", "M")}
            Ui.Reset()
            ManagementState = "M"
            AccountTests.Answer(Of SelectMode)(Sub(f) Ui.Find(Of DevExpress.XtraEditors.SimpleButton)(f, pick.Item1).PerformClick())
            AccountTests.Answer(Of FlyoutDialog)(Sub(f)
                                                     Dim panel = f.Controls.OfType(Of Sign_in).Single()
                                                     panel.txtUserName.Text = "admin"
                                                     panel.txtPassword.Text = "admin"
                                                     panel.btnSignIn.PerformClick()
                                                 End Sub)
            Ui.Do(Sub() Child(New SelectMode, False))
            AccountTests.Check()
            Assert.Equal(pick.Item2, ManagementState)
            Assert.Equal("admin", New DataClasses1DataContext().Logintables.Single(Function(l) l.id = _UserName).UserName)
        Next
    End Sub

    <Fact>
    Public Sub WelcomeAndWhatsNewAreShownOnce()
        Dim saved = {CStr(getreg(_ProductName, "welcome")), CStr(getreg(_ProductName, "whatsnew"))}
        Try
            OwnDomain.Restore({"", ""}, {"welcome", "whatsnew"})
            AccountTests.Answer(Of frmWelcome)(Sub(f) f.SimpleButton1.PerformClick())
            AccountTests.Answer(Of frmWhats_New)(Sub(f) f.SimpleButton1.PerformClick())
            ' Startup shows each while its value says it was not seen.
            Ui.Do(Sub()
                      If getreg(_ProductName, "welcome") <> "ok" Then Child(New frmWelcome, False)
                      If getreg(_ProductName, "whatsnew") <> _verson Then Child(New frmWhats_New, False)
                  End Sub)
            AccountTests.Check()
            Assert.Equal("ok", getreg(_ProductName, "welcome"))
            Assert.Equal(_verson, getreg(_ProductName, "whatsnew"))
        Finally
            OwnDomain.Restore(saved, {"welcome", "whatsnew"})
        End Try
    End Sub

    <Fact>
    Public Sub TheTrialCountsItsDaysFromTheFirstRun()
        Dim saved = OwnDomain.Keys.Select(Function(k) CStr(getreg(_ProductName, k))).ToArray()
        Try
            ' A first run starts the trial today: start-up goes on without asking for activation.
            OwnDomain.Restore({"", "", ""})
            Dim asked = False
            Ui.Handlers.Add(Function(f)
                                If Not TypeOf f Is Activatebox Then Return False
                                asked = True
                                f.Close()
                                Return True
                            End Function)
            Ui.Do(Sub() XtraClasses.Activation())
            Assert.False(asked)
            Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
            Assert.Equal("Trial", lic.License())
            Assert.Equal(Today.AddDays(15), lic.ExpireDate)
            ' Its last day is still inside; the day after it has ended.
            setreg(_ProductName, "Speech1", Today.AddDays(-15).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            Assert.Equal("Trial", New Workstation.LicenseManagement("Speech1", _ProductName, 15).License())
            setreg(_ProductName, "Speech1", Today.AddDays(-16).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            Assert.Equal("Expired", New Workstation.LicenseManagement("Speech1", _ProductName, 15).License())
            ' A clock set back before a day already seen ends it too.
            setreg(_ProductName, "Speech1", Today.AddDays(-2).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            setreg(_ProductName, "Speech1Seen", Today.AddDays(3).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            Assert.Equal("Expired", New Workstation.LicenseManagement("Speech1", _ProductName, 15).License())
        Finally
            OwnDomain.Restore(saved)
        End Try
    End Sub

    <Fact>
    Public Sub AnEndedTrialStopsTheStartAndActivationIsRefused()
        Dim port = Hosts.FreePort()
        Using server = Process.Start(New ProcessStartInfo("dotnet", $"""{MessagingTests.StandIn("LicenseServer")}"" {port}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Hosts.WaitForPort(port)
            ' The program's configuration with the service's address on the stand-in's port.
            Dim config = Path.Combine(Path.GetTempPath(), "lic" & Guid.NewGuid().ToString("N") & ".config")
            File.WriteAllText(config, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanroVel.exe.config")).Replace("http://127.0.0.1:8733/", $"http://127.0.0.1:{port}/"))
            Dim result As String()
            Try
                result = OwnDomain.Make(config).EndedTrial()
            Finally
                server.Kill()
            End Try
            Assert.Contains("Activation Failed!", result(0))
            Assert.Equal({"Failed, Try again", "stopped", "Expired"}, result.Skip(1).Take(3))
            Assert.Matches("action=http://tempuri.org/RegisterdClient .*" & result(4), server.StandardOutput.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub GoToManagementFromAPosStartShowsTheMainWindow()
        Assert.Equal({"1", "True"}, OwnDomain.Make(Nothing).GoToManagementFromAPosStart(Db.ConnectionString))
    End Sub

    <Fact>
    Public Sub ClosingSelectModeEndsTheProgram()
        Dim result = OwnDomain.Make(Nothing).ExitFromSelectMode()
        Assert.Equal({"0", "True"}, result)
    End Sub

    <Fact>
    Public Sub TheRememberedConnectionIsUsedAtTheNextStart()
        ' Connect To Master takes a PC name without a port: the SQL Server stand-in on its usual one.
        Dim data = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sql" & Guid.NewGuid().ToString("N"))).FullName
        Using server = Hosts.Start("dotnet", $"""{MessagingTests.StandIn("SqlServer")}"" --port 1433 --data ""{data}"" --user sa --password Secret1")
            Hosts.WaitForPort(1433)
            ' The start applies the schema beside itself, here beside the test host.
            Dim beside = Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Database")).FullName
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "Schema.sql"), Path.Combine(beside, "Schema.sql"), True)
            ' Two starts with a user settings folder of their own, in domains named as the program's (Mono keeps the
            ' user settings by that name too).
            Dim config = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanroVel.exe.config")
            Dim saved = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", data)
            Try
                Assert.True(OwnDomain.Make(config, "LanroVel.exe").StartThroughConnectToMaster(True))
                Assert.True(OwnDomain.Make(config, "LanroVel.exe").StartThroughConnectToMaster(False))
            Finally
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", saved)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EnterInConnectToMasterConnects()
        ' The PC name without a port: the SQL Server stand-in on its usual one. The settings the connection saves
        ' are kept apart, as for the remembered connection.
        Dim data = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sql" & Guid.NewGuid().ToString("N"))).FullName
        Dim saved = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        Dim result = DialogResult.None
        Using server = Hosts.Start("dotnet", $"""{MessagingTests.StandIn("SqlServer")}"" --port 1433 --data ""{data}"" --user sa --password Secret1")
            Hosts.WaitForPort(1433)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", data)
            Try
                AccountTests.Answer(Of frmConnectionAdmine)(Sub(f)
                                                               f.ButtonEdit1.Text = "127.0.0.1"
                                                               f.TextEdit1.Text = "sa"
                                                               f.TextEdit2.Text = "Secret1"
                                                               ' Enter, as the form takes it from the password box.
                                                               GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Keys.Enter})
                                                               result = f.DialogResult
                                                           End Sub)
                Ui.Do(Sub() Child(New frmConnectionAdmine, False))
            Finally
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", saved)
                LanroVel.My.Settings("DrateNex_OfficeConnectionString") = Db.ConnectionString
                GblConectionString = Db.ConnectionString
            End Try
        End Using
        AccountTests.Check()
        Assert.Equal(DialogResult.Yes, result)
    End Sub

    <Fact>
    Public Sub ASecondStartFindsTheDatabaseInPlace()
        ' The fixture's database had its first start; the program reads the script beside itself.
        Dim beside = Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Database")).FullName
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "Schema.sql"), Path.Combine(beside, "Schema.sql"), True)
        Session.SignInAsAdmin()
        Using dc As New DataClasses1DataContext
            dc.Companies.InsertOnSubmit(New Company With {.CompanyName = "Kept Shop", .CompanyState = "Goa"})
            dc.SubmitChanges()
        End Using
        Dim counts = Function() {"Company", "Login", "State", "AllowUserForCompany"}.Select(Function(t) CInt(Db.Scalar("SELECT COUNT(*) FROM [dbo].[" & t & "]"))).ToArray()
        Dim before = counts()
        Ui.Do(Sub() RibbonClass.FireUpdateDatabaseQuery())
        Assert.Equal(before, counts())
        Assert.Equal(1, New DataClasses1DataContext().Companies.Count(Function(c) c.CompanyName = "Kept Shop"))
    End Sub

    <Fact>
    Public Sub TheStartOffersABackupIntoTheCompanysFolder()
        Session.SignInAsAdmin()
        ' No folder set for the company: nothing to back up into.
        Dim label = "", enabled = True
        AccountTests.Answer(Of FrmDatabackup)(Sub(f)
                                                  label = f.LabelControl2.Text
                                                  enabled = f.SimpleButton1.Enabled
                                                  f.SimpleButton2.PerformClick()
                                              End Sub)
        Assert.Equal(DialogResult.No, Ui.Get(Function() Child(New FrmDatabackup, False)))
        AccountTests.Check()
        Assert.Equal("No backup folder is set for this company.", label)
        Assert.False(enabled)
        ' With one set, "Backup" writes the database's backup there.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "bak" & Guid.NewGuid().ToString("N"))).FullName & Path.DirectorySeparatorChar
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            Dim cmd As New SqlClient.SqlCommand("INSERT INTO [dbo].[DataBaseBakup_Path] ([Backup_Path], [Company_Id]) VALUES (@path, @company)", c)
            cmd.Parameters.AddWithValue("@path", folder)
            cmd.Parameters.AddWithValue("@company", _CompanyCode)
            cmd.ExecuteNonQuery()
        End Using
        AccountTests.Answer(Of FrmDatabackup)(Sub(f)
                                                  label = f.LabelControl2.Text
                                                  f.SimpleButton1.PerformClick()
                                              End Sub)
        Assert.Equal(DialogResult.Yes, Ui.Get(Function() Child(New FrmDatabackup, False)))
        AccountTests.Check()
        Assert.Equal("Backup folder: " & folder, label)
        Dim bak = Directory.GetFiles(folder, "Backup *.bak").Single()
        Assert.True(New FileInfo(bak).Length > 0)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTrialsEnd()
        AccountTests.Answer(Of About)(Sub(f) AboutText = f.LabelControl9.Text)
        Ui.Do(Sub()
                  Using host As New Form, info As New Info
                      host.Controls.Add(info)
                      host.Show()
                      info.btnAbout.PerformClick()
                  End Using
              End Sub)
        AccountTests.Check()
        Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
        Assert.Equal("Trial expiration date: <B>" & lic.ExpireDate.ToShortDateString, AboutText)
    End Sub

    Private Shared AboutText As String
End Class

' The program's code in an application domain of its own, on a UI thread of its own, for the paths that
' close the program (Application.Exit), which here ends only this domain's windows. The trial's values
' are the program's (setreg/getreg); the test sets them and restores them after.
Public Class OwnDomain
    Inherits MarshalByRefObject

    Friend Shared ReadOnly Keys As String() = {"Speech1", "Speech1Seen", "Speech1Key"}

    Friend Shared Function Make(config As String, Optional name As String = Nothing) As OwnDomain
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory,
            .ConfigurationFile = If(config, AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)}
        Dim domain = AppDomain.CreateDomain(If(name, "licence" & Guid.NewGuid().ToString("N")), Nothing, setup)
        Return CType(domain.CreateInstanceAndUnwrap(GetType(OwnDomain).Assembly.FullName, GetType(OwnDomain).FullName), OwnDomain)
    End Function

    ' Puts the values back; one that was not there is removed (setreg of "" does not read back as "").
    Friend Shared Sub Restore(saved As String(), Optional names As String() = Nothing)
        names = If(names, Keys)
        Dim key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color")
        For i = 0 To names.Length - 1
            If saved(i) = "" Then
                key.DeleteValue("RGB_HEXTRANSFORM_" & names(i), False)
            Else
                setreg(_ProductName, names(i), saved(i))
            End If
        Next
        ' Written now, not by the registry's own timer a few seconds later.
        key.Flush()
    End Sub

    ' Runs body on a new UI thread of this domain; watch sees each open window every 100 ms. The body's end
    ' is awaited, not the thread's: after Application.Exit a loop that a window of another thread ran may
    ' keep it.
    Private Shared Sub OnUiThread(body As Action, watch As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                          Dim holder As New Control()
                                          Dim h = holder.Handle
                                          Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                                          AddHandler timer.Tick, Sub()
                                                                     For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                                                         If f.Visible Then watch(f)
                                                                     Next
                                                                 End Sub
                                          timer.Start()
                                          holder.BeginInvoke(New Action(Sub()
                                                                            Try
                                                                                body()
                                                                            Catch ex As Exception
                                                                                failure = ex
                                                                            End Try
                                                                            done.Set()
                                                                            Application.ExitThread()
                                                                        End Sub))
                                          Application.Run()
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not done.WaitOne(90000) Then Throw New TimeoutException("the licence check did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ' SelectMode's "Close" ends the program: every window, the main one too, is closed.
    ' Returns the windows left open and whether the main window is gone.
    Public Function ExitFromSelectMode() As String()
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Dim left = -1
        Dim gone = False
        OnUiThread(Sub()
                       WaitStop()
                       Dim first = LanroVel.My.MyProject.Forms.Startup
                       Dim main As New Form With {.Text = "main"}
                       main.Show()
                       Child(New SelectMode, False)
                       left = Application.OpenForms.Cast(Of Form).Count(Function(f) f.Visible)
                       gone = main.IsDisposed
                   End Sub,
                   Sub(f)
                       If TypeOf f Is SelectMode Then f.BeginInvoke(New Action(AddressOf CType(f, SelectMode).SimpleButton3.PerformClick))
                   End Sub)
        Return {CStr(left), CStr(gone)}
    End Function

    ' The counter's first shift, its opening amount of 0 answered No. Returns the windows left open.
    Public Function DeclineTheFirstShift(connection As String) As Integer
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = connection
        GblConectionString = connection
        Dim left = -1
        OnUiThread(Sub()
                       WaitStop()
                       Try
                           Call New frmHandler().ShowDialog()
                       Catch ex As ObjectDisposedException
                           ' Application.Exit in its Load has closed it before it shows.
                       End Try
                       left = Application.OpenForms.Cast(Of Form).Count(Function(f) f.Visible)
                   End Sub,
                   Sub(f)
                       If f.GetType().Name = "MessageBoxForm" Then f.DialogResult = DialogResult.No
                   End Sub)
        Return left
    End Function

    ' The start as Startup runs it on a master PC's registry of this domain's own, in POS mode, and the counter's
    ' "Go to Management". Returns how often Connect To Master opened (a second time it is cancelled) and whether the
    ' main window shows.
    Public Function GoToManagementFromAPosStart(connection As String) As String()
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Dim store = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "reg" & Guid.NewGuid().ToString("N"))).FullName
        GetType(Microsoft.Win32.Registry).Assembly.GetType("Microsoft.Win32.KeyHandler").GetField("user_store", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, store)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", "OnlyForMasterPC", "1")
        Dim connects = 0, shown = False
        Dim seen As New HashSet(Of Form)
        OnUiThread(Sub()
                       WaitStop()
                       LanroVel.My.MyProject.Forms.Startup.Show()
                       shown = LanroVel.My.MyProject.Forms.Startup.Visible
                   End Sub,
                   Sub(f)
                       ' The counter's screen comes once the shift question (asked in its Load) has its Yes.
                       If TypeOf f Is frmHandler AndAlso Not f.Controls.OfType(Of frmPOSMain)().Any() Then Return
                       If Not seen.Add(f) Then Return
                       Dim act = Sub(a As Action) f.BeginInvoke(a)
                       If TypeOf f Is frmConnectionAdmine Then
                           connects += 1
                           LanroVel.My.Settings("DrateNex_OfficeConnectionString") = connection
                           GblConectionString = connection
                           f.DialogResult = If(connects = 1, DialogResult.Yes, DialogResult.Cancel)
                       ElseIf TypeOf f Is frmWelcome Then
                           act(AddressOf CType(f, frmWelcome).SimpleButton1.PerformClick)
                       ElseIf TypeOf f Is frmWhats_New Then
                           act(AddressOf CType(f, frmWhats_New).SimpleButton1.PerformClick)
                       ElseIf TypeOf f Is SelectMode Then
                           act(AddressOf CType(f, SelectMode).btnPos.PerformClick)
                       ElseIf TypeOf f Is FlyoutDialog Then
                           Dim panel = f.Controls.OfType(Of Sign_in).Single()
                           panel.txtUserName.Text = "admin"
                           panel.txtPassword.Text = "admin"
                           act(AddressOf panel.btnSignIn.PerformClick)
                       ElseIf TypeOf f Is Select_Company Then
                           CType(f, Select_Company).ListBoxControl1.SelectedIndex = 0
                           act(AddressOf CType(f, Select_Company).SimpleButton1.PerformClick)
                       ElseIf TypeOf f Is FrmDatabackup Then
                           act(AddressOf CType(f, FrmDatabackup).SimpleButton2.PerformClick)
                       ElseIf f.GetType().Name = "MessageBoxForm" Then
                           f.DialogResult = DialogResult.Yes
                       ElseIf TypeOf f Is frmHandler Then
                           act(AddressOf f.Controls.OfType(Of frmPOSMain)().Single().SimpleButton11.PerformClick)
                       End If
                   End Sub)
        Return {CStr(connects), CStr(shown)}
    End Function

    ' The program run from its entry point (Mono saves its settings with the entry assembly's configuration) on
    ' a master PC's registry of this domain's own. With fill, Connect To Master gets the PC name and login typed,
    ' "Remember everything always" ticked and Connect pressed; without, it is left to its Load and closed if it
    ' shows. Welcome and What's New are passed; "What you want?"'s Close ends the program. Returns whether the
    ' start got there.
    Public Function StartThroughConnectToMaster(fill As Boolean) As Boolean
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Dim store = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "reg" & Guid.NewGuid().ToString("N"))).FullName
        GetType(Microsoft.Win32.Registry).Assembly.GetType("Microsoft.Win32.KeyHandler").GetField("user_store", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, store)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", "OnlyForMasterPC", "1")
        Dim connected = False
        Dim seen As New HashSet(Of Form)
        Dim done As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                          Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                                          AddHandler timer.Tick, Sub()
                                                                     For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso seen.Add(x)).ToList()
                                                                         Dim act = Sub(a As Action) f.BeginInvoke(a)
                                                                         Dim form = TryCast(f, frmConnectionAdmine)
                                                                         If form IsNot Nothing AndAlso fill Then
                                                                             form.ButtonEdit1.Text = "127.0.0.1"
                                                                             form.TextEdit1.Text = "sa"
                                                                             form.TextEdit2.Text = "Secret1"
                                                                             form.CheckEdit1.Checked = True
                                                                             ' A click as the mouse gives it (PerformClick is refused while the form is not yet active).
                                                                             act(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.SimpleButton2, {EventArgs.Empty}))
                                                                         ElseIf form IsNot Nothing AndAlso form.DialogResult = DialogResult.None Then
                                                                             act(AddressOf f.Close)
                                                                             done.Set()
                                                                         ElseIf TypeOf f Is frmWelcome Then
                                                                             act(AddressOf CType(f, frmWelcome).SimpleButton1.PerformClick)
                                                                         ElseIf TypeOf f Is frmWhats_New Then
                                                                             act(AddressOf CType(f, frmWhats_New).SimpleButton1.PerformClick)
                                                                         ElseIf TypeOf f Is SelectMode Then
                                                                             connected = True
                                                                             act(AddressOf CType(f, SelectMode).SimpleButton3.PerformClick)
                                                                             done.Set()
                                                                         End If
                                                                     Next
                                                                 End Sub
                                          timer.Start()
                                          AppDomain.CurrentDomain.ExecuteAssembly(GetType(frmConnectionAdmine).Assembly.Location)
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ' Awaited up to "What you want?" or Connect To Master closed: after Application.Exit, Mono may keep the thread's loop.
        If Not done.WaitOne(120000) Then Throw New TimeoutException("the start did not get past Connect To Master")
        Return connected
    End Function

    ' The trial in a registry store of this domain's own: the first run 16 days back, past the start's 15
    ' days of trial. The start's check shows the activation box, whose "Activate" asks the licence server.
    ' Returns the texts of the message shown, the button after it, how the start ended, the licence after it
    ' and the PC id the box showed.
    Public Function EndedTrial() As String()
        Dim store = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "reg" & Guid.NewGuid().ToString("N"))).FullName
        GetType(Microsoft.Win32.Registry).Assembly.GetType("Microsoft.Win32.KeyHandler").GetField("user_store", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, store)
        setreg(_ProductName, "Speech1", Today.AddDays(-16).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
        Dim message = "", button = "", outcome = "", pcId = ""
        OnUiThread(Sub()
                       Try
                           XtraClasses.Activation()
                           outcome = "went on"
                       Catch ex As ComponentModel.LicenseException
                           outcome = "stopped"
                       End Try
                   End Sub,
                   Sub(f)
                       Dim box = TryCast(f, Activatebox)
                       If box IsNot Nothing Then
                           If box.SimpleButton1.Text = "Failed, Try again" AndAlso box.SimpleButton1.Enabled Then
                               button = box.SimpleButton1.Text
                               box.BeginInvoke(New Action(AddressOf box.Close))
                           ElseIf pcId = "" Then
                               pcId = box.LabelControl3.Text
                               ' A click as the mouse gives it (PerformClick is refused while the box is not yet active).
                               box.BeginInvoke(New Action(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box.SimpleButton1, {EventArgs.Empty})))
                           End If
                       ElseIf TypeOf f Is FlyoutDialog AndAlso message = "" Then
                           message = String.Join(" ", Texts(f))
                           f.BeginInvoke(New Action(Sub() f.DialogResult = DialogResult.OK))
                       End If
                   End Sub)
        Return {message, button, outcome, New Workstation.LicenseManagement("Speech1", _ProductName, 15).License(), pcId}
    End Function

    Private Shared Function Texts(c As Control) As IEnumerable(Of String)
        Return {c.Text}.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Texts(x)))
    End Function

End Class
