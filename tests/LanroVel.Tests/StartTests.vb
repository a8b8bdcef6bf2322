Imports System.Globalization
Imports LanroVel
Imports DevExpress.XtraBars.Docking2010.Customization

' The start: the main window (J01), the connection dialog (J02), the mode choice (J03), the licence
' (J05-J07) and the first-run screens (J08).
Public Class StartTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
        Ui.Reset()
        AccountTests.Failure = Nothing
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = db.ConnectionString
        GblConectionString = db.ConnectionString
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensWithItsBrandAndRibbon() ' J01
        Ui.Do(Sub()
                  _ProductCompanyName = Nothing
                  Using main As New Startup
                      ' service.txt holds "B": the vendor's data.
                      Assert.Equal("Brasatix Software Systems", _ProductCompanyName)
                      Dim h = main.RibbonControl1.Handle
                      Dim captions = Strips(main).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Select(Function(t) t.Text).ToList()
                      Assert.Contains(main.RibbonControl1.SelectedPage.Text, captions)
                      Assert.True(main.RibbonControl1.Pages.Count > 1)
                  End Using
              End Sub)
    End Sub

    Private Shared Function Strips(c As Control) As IEnumerable(Of ToolStrip)
        Dim own = If(TypeOf c Is ToolStrip, {CType(c, ToolStrip)}, Array.Empty(Of ToolStrip))
        Return own.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Strips(x)))
    End Function

    <Fact>
    Public Sub ConnectToMasterRefusesAWrongLogin() ' J02
        AccountTests.Answer(Of frmConnectionAdmine)(Sub(f)
                                                        f.ButtonEdit1.Text = "127.0.0.1"
                                                        f.TextEdit1.Text = "sa"
                                                        f.TextEdit2.Text = "not-" & Guid.NewGuid().ToString("N")
                                                        f.SimpleButton2.PerformClick()
                                                    End Sub)
        Ui.Handlers.Add(Function(f)
                            If Not TypeOf f Is Report Then Return False
                            f.Close()
                            Return True
                        End Function)
        Ui.MessageAnswer = DialogResult.Cancel
        Try
            Dim result = Ui.Get(Function() Child(New frmConnectionAdmine, False))
            AccountTests.Check()
            Assert.NotEqual(DialogResult.Yes, result)
            Assert.Contains(Ui.Messages, Function(m) m.Contains("Failed to connect database"))
            Assert.Equal(Db.ConnectionString, GblConectionString)
        Finally
            LanroVel.My.Settings("DrateNex_OfficeConnectionString") = Db.ConnectionString
        End Try
    End Sub

    <Fact>
    Public Sub EachModeIsChosenThenSignedIn() ' J03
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
    Public Sub WelcomeAndWhatsNewAreShownOnce() ' J08
        Dim saved = {getreg(_ProductName, "welcome"), getreg(_ProductName, "whatsnew")}
        Try
            setreg(_ProductName, "welcome", "")
            setreg(_ProductName, "whatsnew", "")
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
            setreg(_ProductName, "welcome", saved(0))
            setreg(_ProductName, "whatsnew", saved(1))
        End Try
    End Sub

    <Fact>
    Public Sub TheTrialCountsItsDaysFromTheFirstRun() ' J05
        Dim saved = LicenceRun.Keys.Select(Function(k) CStr(getreg(_ProductName, k))).ToArray()
        Try
            ' A first run starts the trial today: start-up goes on without asking for activation.
            For Each k In LicenceRun.Keys
                setreg(_ProductName, k, "")
            Next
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
            LicenceRun.Restore(saved)
        End Try
    End Sub

    <Fact>
    Public Sub AnEndedTrialAsksForActivationAndStops() ' J05
        Dim run = LicenceRun.Make(Nothing)
        Dim result = run.EndedTrial()
        Assert.Equal("asked", result(0))
        Assert.Equal("stopped", result(1))
    End Sub

    <Fact>
    Public Sub ActivateReachesTheLicenceServerAndFails() ' J06
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim project = Path.Combine(repo, "stubs", "LicenseServer")
        Using build = Process.Start(New ProcessStartInfo("dotnet", $"build ""{project}"" -v q -nologo") With {.UseShellExecute = False})
            Assert.True(build.WaitForExit(180000) AndAlso build.ExitCode = 0, "the licence server stand-in does not build")
        End Using
        Dim port = Hosts.FreePort()
        Dim log As New Text.StringBuilder
        Dim server As New Process With {.StartInfo = New ProcessStartInfo("dotnet", $"""{Path.Combine(project, "bin", "Debug", "net10.0", "LicenseServer.dll")}"" {port}") With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler server.OutputDataReceived, Sub(s, e)
                                                  SyncLock log
                                                      log.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        server.Start()
        server.BeginOutputReadLine()
        Try
            Hosts.WaitForPort(port)
            ' The program's own configuration, with the service's address on the stand-in's port.
            Dim config = Path.Combine(Path.GetTempPath(), "lic" & Guid.NewGuid().ToString("N") & ".config")
            File.WriteAllText(config, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanroVel.exe.config")).Replace("http://127.0.0.1:8733/", $"http://127.0.0.1:{port}/"))
            Dim result = LicenceRun.Make(config).Activate(Db.ConnectionString)
            Assert.Contains("Activation Failed!", result(0))
            Assert.Equal("Failed, Try again", result(1))
            Assert.StartsWith("Licence: Trial", result(2))
            SyncLock log
                Assert.Contains("action=http://tempuri.org/RegisterdClient", log.ToString())
                Assert.Contains(result(3), log.ToString())
            End SyncLock
        Finally
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheTrialsEnd() ' J07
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

' The start's licence check in an application domain of its own, on a UI thread of its own: an ended
' trial closes the program (Application.Exit), which here ends only this domain's windows. The trial's
' values are the program's (setreg/getreg); the test sets them and restores them after.
Public Class LicenceRun
    Inherits MarshalByRefObject

    Friend Shared ReadOnly Keys As String() = {"Speech1", "Speech1Seen", "Speech1Key"}

    Friend Shared Function Make(config As String) As LicenceRun
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory,
            .ConfigurationFile = If(config, AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)}
        Dim domain = AppDomain.CreateDomain("licence" & Guid.NewGuid().ToString("N"), Nothing, setup)
        Return CType(domain.CreateInstanceAndUnwrap(GetType(LicenceRun).Assembly.FullName, GetType(LicenceRun).FullName), LicenceRun)
    End Function

    Friend Shared Sub Restore(saved As String())
        For i = 0 To Keys.Length - 1
            setreg(_ProductName, Keys(i), saved(i))
        Next
        ' Written now, not by the registry's own timer a few seconds later.
        Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color")?.Flush()
    End Sub

    ' Runs body on a new UI thread of this domain; watch sees each open window every 100 ms.
    Private Shared Sub OnUiThread(body As Action, watch As Action(Of Form))
        Dim failure As Exception = Nothing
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
                                                                            Application.ExitThread()
                                                                        End Sub))
                                          Application.Run()
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(90000) Then Throw New TimeoutException("the licence check did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ' J05: the first run 16 days back, past the 15 days of the start's trial.
    Public Function EndedTrial() As String()
        Dim asked = "", outcome = ""
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Dim saved = Keys.Select(Function(k) CStr(getreg(_ProductName, k))).ToArray()
        Try
            setreg(_ProductName, "Speech1", Today.AddDays(-16).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
            setreg(_ProductName, "Speech1Seen", "")
            setreg(_ProductName, "Speech1Key", "")
            OnUiThread(Sub()
                           Try
                               XtraClasses.Activation()
                               outcome = "went on"
                           Catch ex As ComponentModel.LicenseException
                               outcome = "stopped"
                           End Try
                       End Sub,
                       Sub(f)
                           If TypeOf f Is Activatebox AndAlso asked = "" Then
                               asked = "asked"
                               f.BeginInvoke(New Action(AddressOf f.Close))
                           End If
                       End Sub)
        Finally
            Restore(saved)
        End Try
        Return {asked, outcome}
    End Function

    ' J06: Info's "Activate" opens the activation box, whose "Activate" asks the service.
    Public Function Activate(connection As String) As String()
        LanroVel.My.Settings("DrateNex_OfficeConnectionString") = connection
        GblConectionString = connection
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Dim seen As New HashSet(Of Form)
        Dim flyouts As New List(Of String)
        Dim button = "", licence = "", pcId = ""
        OnUiThread(Sub()
                       Using host As New Form, info As New Info
                           host.Controls.Add(info)
                           host.Show()
                           info.btnActivate.PerformClick()
                           licence = info.LabelControl5.Text
                       End Using
                   End Sub,
                   Sub(f)
                       Dim box = TryCast(f, Activatebox)
                       If box IsNot Nothing Then
                           If box.SimpleButton1.Text = "Failed, Try again" AndAlso box.SimpleButton1.Enabled Then
                               button = box.SimpleButton1.Text
                               box.BeginInvoke(New Action(AddressOf box.Close))
                           ElseIf button = "" Then
                               button = "clicked"
                               pcId = box.LabelControl3.Text
                               box.BeginInvoke(New Action(AddressOf box.SimpleButton1.PerformClick))
                           End If
                       ElseIf TypeOf f Is FlyoutDialog AndAlso seen.Add(f) Then
                           flyouts.Add(String.Join(" ", Texts(f)))
                           f.BeginInvoke(New Action(Sub() f.DialogResult = DialogResult.OK))
                       End If
                   End Sub)
        Return {String.Join(" | ", flyouts), button, licence, pcId}
    End Function

    Private Shared Function Texts(c As Control) As IEnumerable(Of String)
        Return {c.Text}.Concat(c.Controls.Cast(Of Control).SelectMany(Function(x) Texts(x)))
    End Function
End Class
