Imports System.Reflection
Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' Backup, restore and the backup settings (J146-J151): the Backup page's buttons, the FTP backup
' window, the backup folder and the start-up backup, through the SQL Server stand-in.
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
    Private Shared Sub AnswerDialogWith(path As String)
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

    Private Shared Function AdminExists() As Boolean
        Dim ds As New DrateNex_OfficeDataSet
        Call New LoginTableAdapter().Fill(ds.Login)
        Return ds.Login.Rows.Cast(Of DataRow).Any(Function(r) CStr(r("UserName")) = "admin")
    End Function

    ' J146 then J147: "Local Backup" writes the .bak the user names; a row deleted afterwards is back
    ' after "Restore" from that file.
    <Fact>
    Public Sub LocalBackupThenRestoreBringsBackADeletedRow()
        Dim bak = Path.Combine(Folder, "Backup today.bak")
        Using host As New HostOf(Of Backup)
            AnswerDialogWith(bak)
            Ui.Do(Sub() host.Page.DropDownButton4.PerformClick())
            Assert.True(File.Exists(bak))
            Assert.True(New FileInfo(bak).Length > 0)

            Db.Scalar("DELETE FROM Login WHERE UserName = 'admin'")
            Assert.False(AdminExists())

            Ui.Handlers.Clear()
            AnswerDialogWith(bak)
            Ui.Do(Sub() host.Page.DropDownButton2.PerformClick())
            Assert.Contains("Restore Database Successfully.....", Ui.Messages)
        End Using
        Assert.True(AdminExists())
        Assert.Equal(DialogResult.Yes, Session.SignIn("admin", "admin"))
    End Sub

    ' J148: "Cloud Backup" opens the FTP backup window; "Upload" backs the database up into the
    ' Temp folder beside the program and sends that file to the FTP server.
    <Fact>
    Public Sub CloudBackupUploadsTheBackupToFtp()
        Dim served = Directory.CreateDirectory(Path.Combine(Folder, "ftp")).FullName
        Dim port = Hosts.FreePort()
        Using ftp = Hosts.Start("/usr/bin/python3", $"-m pyftpdlib -i 127.0.0.1 -p {port} -d ""{served}"" -u bak -P secret -w")
            Hosts.WaitForPort(port)
            Dim clicked = False
            Ui.Handlers.Add(Function(f)
                                Dim w = TryCast(f, Frm_FtpBackup)
                                If w Is Nothing OrElse clicked Then Return False
                                clicked = True
                                Assert.False(w.BtnSave.Visible)
                                w.cmbFtp_URL.Text = $"ftp://127.0.0.1:{port}"
                                w.txt_Username.Text = "bak"
                                w.txt_Password.Text = "secret"
                                w.btnUpload.PerformClick()
                                Return True
                            End Function)
            Using host As New HostOf(Of Backup)
                Ui.Do(Sub() host.Page.DropDownButton3.PerformClick(), 60)
            End Using
            Assert.True(clicked, String.Join(" | ", Ui.Messages))
            Dim sent = Directory.GetFiles(served, "*.bak").Single()
            Dim kept = Path.Combine(Windows.Forms.Application.StartupPath, "Temp", Path.GetFileName(sent))
            Assert.Equal(File.ReadAllBytes(kept), File.ReadAllBytes(sent))
            File.Delete(kept)
        End Using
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

    ' J149: the FTP account is saved in table FTP, and picking its address again shows its user and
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
