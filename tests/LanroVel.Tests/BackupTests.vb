Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' Backup, restore, settings and utilities: the Backup page's buttons, the FTP backup
' settings, the backup folder and the start-up backup, Options, Help, the font size and the error report.
Public Class BackupTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database
    Private ReadOnly Folder As String

    Public Sub New(db As Database)
        Me.Db = db
        Folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "bak" & Guid.NewGuid().ToString("N"))).FullName
        ' The program reads its images beside itself (Startup's first use loads images\splash.png).
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Ui.Reset()
        Session.SignInAsAdmin()
    End Sub

    ' Answers the program's next file or folder dialog with the given path, as a user who types it
    ' and presses Save/Open/OK.
    Friend Shared Sub AnswerDialogWith(path As String)
        Ui.Handlers.Add(Function(f)
                            If f.GetType().Name <> "DialogForm" Then Return False
                            Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                            Dim field = Function(name As String) owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.FlattenHierarchy).GetValue(owner)
                            If TypeOf owner Is FolderBrowserDialog Then
                                CType(owner, FolderBrowserDialog).SelectedPath = path
                                f.DialogResult = DialogResult.OK
                            Else
                                Dim box = CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), ComboBox)
                                box.Text = path
                                CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), Button).PerformClick()
                            End If
                            Return True
                        End Function)
    End Sub

    ' A mouse click on a button (the Backup page's buttons take no focus, so PerformClick is refused).
    Private Shared Sub Press(b As Button)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    Private Shared Function AdminExists() As Boolean
        Dim ds As New DrateNex_OfficeDataSet
        Call New LoginTableAdapter().Fill(ds.Login)
        Return ds.Login.Rows.Cast(Of DataRow).Any(Function(r) CStr(r("UserName")) = "admin")
    End Function

    ' "Local Backup" writes the .bak the user names; a row deleted afterwards is back
    ' after "Restore" from that file.
    <Fact>
    Public Sub LocalBackupThenRestoreBringsBackADeletedRow()
        Dim bak = Path.Combine(Folder, "Backup today.bak")
        Using host As New HostOf(Of Backup)
            AnswerDialogWith(bak)
            Ui.Do(Sub() Press(host.Page.DropDownButton4))
            Assert.True(File.Exists(bak))
            Assert.True(New FileInfo(bak).Length > 0)

            Db.Scalar("DELETE FROM Login WHERE UserName = 'admin'")
            Assert.False(AdminExists())

            Ui.Handlers.Clear()
            AnswerDialogWith(bak)
            Ui.Do(Sub() Press(host.Page.DropDownButton2))
            Assert.Contains("Restore Database Successfully.....", Ui.Messages)
        End Using
        Assert.True(AdminExists())
        Assert.Equal(DialogResult.Yes, Session.SignIn("admin", "admin"))
    End Sub

    Private Function FtpRows() As Integer
        Return CInt(Db.Scalar("SELECT COUNT(*) FROM FTP"))
    End Function

    Private Shared Sub OnFtpSettings(body As Action(Of Frm_FtpBackup))
        Ui.Do(Sub()
                  Using w As New Frm_FtpBackup(0)
                      w.Show()
                      body(w)
                  End Using
              End Sub)
    End Sub

    ' "Cloud Backup" backs the database up and uploads the file to the FTP account.
    <Fact>
    Public Sub CloudBackupIsUploaded()
        Dim served = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ftp" & Guid.NewGuid().ToString("N"))).FullName
        Dim port = Hosts.FreePort()
        Using ftp = Hosts.Start("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {port} -d ""{served}"" -u bk -P secret -w")
            Hosts.WaitForPort(port)
            Dim w As Frm_FtpBackup = Nothing
            Ui.Do(Sub()
                      w = New Frm_FtpBackup(1)
                      w.Show()
                      w.cmbFtp_URL.Text = $"ftp://127.0.0.1:{port}"
                      w.txt_Username.Text = "bk"
                      w.txt_Password.Text = "secret"
                      w.btnUpload.PerformClick()
                  End Sub)
            Dim until = Now.AddSeconds(30)
            Do Until Ui.Get(Function() w.IsDisposed) OrElse Now > until
                Threading.Thread.Sleep(200)
            Loop
            Assert.Single(Directory.GetFiles(served, "*.bak"))
        End Using
    End Sub

    ' The FTP account is saved in table FTP, and picking its address again shows its user and
    ' password for an update.
    <Fact>
    Public Sub FtpSettingsAreSavedAndShownAgain()
        OnFtpSettings(Sub(w)
                          Assert.False(w.btnUpload.Visible)
                          w.cmbFtp_URL.Text = "ftp://127.0.0.1:2121"
                          w.txt_Username.Text = "shop"
                          w.txt_Password.Text = "pw1"
                          w.chkSaveInfo.Checked = True
                          w.BtnSave.PerformClick()
                      End Sub)
        Assert.Contains("This Record Insert SuccessFull !!", Ui.Messages)
        OnFtpSettings(Sub(w)
                          Assert.Contains("ftp://127.0.0.1:2121", w.cmbFtp_URL.Properties.Items.Cast(Of Object).Select(Function(i) CStr(i)))
                          w.cmbFtp_URL.SelectedIndex = w.cmbFtp_URL.Properties.Items.Cast(Of Object).ToList().FindIndex(Function(i) CStr(i) = "ftp://127.0.0.1:2121")
                          Assert.Equal("shop", w.txt_Username.Text)
                          Assert.Equal("pw1", w.txt_Password.Text)
                          Assert.True(w.chkSaveInfo.Checked)
                          Assert.Equal("Update", w.BtnSave.Text)
                      End Sub)
    End Sub

    ' The FTP settings' rules: every box must be filled; a saved address typed again updates its row; with "save" unticked nothing is written.
    <Fact>
    Public Sub FtpSettingsRules()
        Db.Scalar("DELETE FROM FTP")
        OnFtpSettings(Sub(w)
                          w.chkSaveInfo.Checked = True
                          w.BtnSave.PerformClick()
                      End Sub)
        Assert.Contains("Please Enter Ftp URL...." & vbNewLine & "Please Enter User Name...." & vbNewLine & "Please Enter Password..." & vbNewLine, Ui.Messages)
        Assert.Equal(0, FtpRows())

        Dim fill = Sub(w As Frm_FtpBackup, pw As String, save As Boolean)
                       w.cmbFtp_URL.Text = "ftp://backup.local"
                       w.txt_Username.Text = "u"
                       w.txt_Password.Text = pw
                       w.chkSaveInfo.Checked = save
                       w.BtnSave.PerformClick()
                   End Sub
        OnFtpSettings(Sub(w) fill(w, "a", False))
        Assert.Equal(0, FtpRows())
        OnFtpSettings(Sub(w) fill(w, "a", True))
        Assert.Equal(1, FtpRows())
        ' A saved address typed again is picked up: Save then updates its row.
        OnFtpSettings(Sub(w)
                          w.cmbFtp_URL.Text = "ftp://backup.local"
                          Assert.Equal("Update", w.BtnSave.Text)
                          w.txt_Password.Text = "c"
                          w.BtnSave.PerformClick()
                      End Sub)
        Assert.Contains("This Record Update SuccessFull !!", Ui.Messages)
        Assert.Equal(1, FtpRows())
        Assert.Equal("c", CStr(Db.Scalar("SELECT FTP_Password FROM FTP")))
    End Sub

    ' Acts once on the first window of the given type that opens (a modal one that Child shows).
    Private Shared Sub OnceOn(Of T As Form)(act As Action(Of T))
        Dim done = False
        Ui.Handlers.Add(Function(f)
                            Dim w = TryCast(f, T)
                            If w Is Nothing OrElse done Then Return False
                            done = True
                            act(w)
                            Return True
                        End Function)
    End Sub

    Private Shared Function StartUpBackup() As DialogResult
        Return Ui.Get(Function()
                          Using w As New FrmDatabackup()
                              w.Show()
                              If w.SimpleButton1.Enabled Then w.SimpleButton1.PerformClick()
                              Return w.DialogResult
                          End Using
                      End Function)
    End Function

    ' "Backup Database Path" (from the ribbon) saves the folder the user picks as the company's (table
    ' DataBaseBakup_Path) and shows it again; the backup offered at start-up (FrmDatabackup) writes its .bak there.
    <Fact>
    Public Sub BackupFolderIsSavedAndTheStartUpBackupGoesThere()
        Db.Scalar("DELETE FROM DataBaseBakup_Path")
        Dim auto = Directory.CreateDirectory(Path.Combine(Folder, "auto")).FullName
        AnswerDialogWith(auto)
        AccountTests.Answer(Of FrmBackupDatabase)(Sub(f)
                                                      f.SimpleButton1.PerformClick()
                                                      f.SimpleButton2.PerformClick()
                                                  End Sub)
        Ui.Do(Sub() AccountTests.ClickRibbon(LanroVel.My.MyProject.Forms.Startup.BarButtonItem251))
        AccountTests.Check()
        Assert.Equal(auto & "\", CStr(Db.Scalar("SELECT Backup_Path FROM DataBaseBakup_Path WHERE Company_Id = " & _CompanyCode)))
        Dim shown = Ui.Get(Function()
                               Using w As New FrmBackupDatabase()
                                   w.Show()
                                   Return w.txtPath.Text
                               End Using
                           End Function)
        Assert.Equal(auto & "\", shown)

        Dim label = Ui.Get(Function()
                               Using w As New FrmDatabackup()
                                   w.Show()
                                   Return w.LabelControl2.Text
                               End Using
                           End Function)
        Assert.Equal("Backup folder: " & auto & "\", label)
        Assert.Equal(DialogResult.Yes, StartUpBackup())
        Assert.True(New FileInfo(Directory.GetFiles(auto, "Backup *.bak").Single()).Length > 0)
    End Sub

    ' The backup folder's rules: Save needs a path; without a folder the start-up backup can only be
    ' skipped.
    <Fact>
    Public Sub BackupFolderRules()
        Db.Scalar("DELETE FROM DataBaseBakup_Path")
        Dim label = Ui.Get(Function()
                               Using w As New FrmDatabackup()
                                   w.Show()
                                   Assert.False(w.SimpleButton1.Enabled)
                                   w.SimpleButton2.PerformClick()
                                   Assert.Equal(DialogResult.No, w.DialogResult)
                                   Return w.LabelControl2.Text
                               End Using
                           End Function)
        Assert.Equal("No backup folder is set for this company.", label)

        Ui.Do(Sub()
                  Using w As New FrmBackupDatabase()
                      w.Show()
                      w.SimpleButton2.PerformClick()
                  End Using
              End Sub)
        Assert.Contains("Please Select Path", Ui.Messages)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM DataBaseBakup_Path")))

    End Sub

    ' The restore's error path: a restore from a file that is no backup tells the user so and changes nothing.
    <Fact>
    Public Sub RestoreFromAFileThatIsNoBackupChangesNothing()
        Dim wrong = Path.Combine(Folder, "notes.bak")
        File.WriteAllText(wrong, New String("x"c, 5000))
        Using host As New HostOf(Of Backup)
            AnswerDialogWith(wrong)
            Ui.Do(Sub() Press(host.Page.DropDownButton2))
        End Using
        Assert.NotEmpty(Ui.Messages)
        Assert.DoesNotContain("Restore Database Successfully.....", Ui.Messages)
        Assert.True(AdminExists())
    End Sub

    ' "Folder Copy" starts the folder-copy tool BackupSoftware.exe, which ships beside the program; nothing is
    ' reported.
    <Fact>
    Public Sub FolderCopyStartsTheTool()
        Dim tools = Function() Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(id)
                                Try
                                    Return File.ReadAllText($"/proc/{id}/cmdline").Contains("BackupSoftware.exe") AndAlso File.ReadAllText($"/proc/{id}/stat").Split(" "c)(3) = Process.GetCurrentProcess().Id.ToString()
                                Catch ex As Exception
                                    Return False
                                End Try
                            End Function).ToList()
        Using host As New HostOf(Of Backup)
            Ui.Do(Sub() Press(host.Page.DropDownButton5))
        End Using
        Dim until = Now.AddSeconds(20)
        While tools().Count = 0 AndAlso Now < until
            Threading.Thread.Sleep(200)
        End While
        Dim started = tools()
        For Each id In started
            Process.GetProcessById(CInt(id)).Kill()
        Next
        Assert.Empty(Ui.Messages)
        Assert.Single(started)
    End Sub

    ' Options keeps the colour and theme chosen (read at the next start) and shows them again.
    <Fact>
    Public Sub OptionsAreKeptAndShownAgain()
        Dim oldColor = getreg(_ProductName, "color"), oldTheme = getreg(_ProductName, "Theme")
        Try
            Ui.Do(Sub()
                      Dim w As New OptionsMenu()
                      w.Show()
                      w.cmbColor.Text = "Teal"
                      w.cmbTheme.Text = "Office Blue"
                      w.SimpleButton1.PerformClick()
                  End Sub)
            Assert.Contains("The new look shows at the next start.", Ui.Messages)
            Assert.Equal("Teal", CStr(getreg(_ProductName, "color")))
            Dim shown = Ui.Get(Function()
                                   Using w As New OptionsMenu()
                                       w.Show()
                                       Return w.cmbColor.Text & "/" & w.cmbTheme.Text
                                   End Using
                               End Function)
            Assert.Equal("Teal/Office Blue", shown)
        Finally
            setreg(_ProductName, "color", oldColor)
            setreg(_ProductName, "Theme", oldTheme)
        End Try
    End Sub

    ' Help opens the manual's window (Help_Group, as HelpDialoge makes it) under its title, with the
    ' manual Help\Help.rtf that ships beside the program.
    <Fact>
    Public Sub HelpShowsTheManual()
        Dim shown = Ui.Get(Function()
                               Using w As New Help_Group("Manual", "Help")
                                   w.Text = "Help"
                                   w.Show()
                                   Return w.Text & "|" & w.RichEditControl1.Text
                               End Using
                           End Function)
        Assert.StartsWith("Help - Manual|LanroVel Manual" & vbLf & vbLf & "LanroVel keeps the sales", shown)
    End Sub

    ' The font size chosen on the ribbon's track bar is the size of the windows opened after it (8 gives 8.5).
    <Fact>
    Public Sub FontSizeChoiceAppliesToNewWindows()
        Dim main = Ui.Get(Function() LanroVel.My.MyProject.Forms.Startup)
        Dim bars As Func(Of Control, IEnumerable(Of TrackBar)) = Function(c) c.Controls.OfType(Of TrackBar).Concat(c.Controls.Cast(Of Control).SelectMany(bars))
        Try
            Dim size = Function(v As Integer)
                           Return Ui.Get(Function()
                                             Dim h = main.RibbonControl1.Handle
                                             Application.DoEvents()
                                             ' The user moves the thumb of the track bar the ribbon shows (the editor is entered first).
                                             Dim bar = bars(main.RibbonControl1).Single()
                                             GetType(Control).GetMethod("OnEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar.Parent, {EventArgs.Empty})
                                             bar.Value = v
                                             Using w As New OptionsMenu()
                                                 w.Show()
                                                 Return w.Font.SizeInPoints
                                             End Using
                                         End Function)
                       End Function
            Assert.Equal(10.0F, size(10))
            Assert.Equal(8.5F, size(8))
        Finally
            Ui.Do(Sub() DevExpress.Utils.AppearanceObject.DefaultFont = Nothing)
        End Try
    End Sub

    ' After an error the user is asked to send a report (declined here: nothing opens); the
    ' report window (Report, which Child opens on OK) shows the error and saves it where the user says.
    <Fact>
    Public Sub ErrorReportIsShownAndSaved()
        Ui.MessageAnswer = DialogResult.Cancel
        Ui.Do(Sub() ErrorMessage(New InvalidOperationException("stock went below zero")))
        Assert.Contains("We encounter an error! Please send us report now!", Ui.Messages)
        Assert.Empty(Ui.Get(Function() Application.OpenForms.OfType(Of Report)().ToList()))

        Dim target = Path.Combine(Folder, "report.txt")
        AnswerDialogWith(target)
        Dim shown = Ui.Get(Function()
                               ErrorReport = New InvalidOperationException("stock went below zero").ToString()
                               Dim w As New Report()
                               w.Show()
                               Dim text = w.MemoEdit1.Text
                               w.SimpleButton1.PerformClick()
                               Return text
                           End Function)
        Assert.Contains("stock went below zero", shown)
        Assert.Contains("System.InvalidOperationException: stock went below zero", File.ReadAllText(target))
    End Sub

    ' A user control shown in a window of its own, as the ribbon shows it in the main window.
    Private Class HostOf(Of T As {Control, New})
        Implements IDisposable
        Public Page As T
        Private Window As Form

        Public Sub New()
            Ui.Do(Sub()
                      Window = New Form()
                      Page = New T With {.Dock = DockStyle.Fill}
                      Window.Controls.Add(Page)
                      Window.Show()
                  End Sub)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Ui.Do(Sub() Window.Dispose())
        End Sub
    End Class
End Class
