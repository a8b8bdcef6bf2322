Imports LanroVel

' Messaging (issue 22, jobs J108, J135-J138) and the outside servers' stand-ins (issue 25):
' the SMS gateway, the mail server and the "Recharge Grid" server, each started on 127.0.0.1 and
' reached through the program's own settings.
Public Class MessagingTests
    Implements IClassFixture(Of Database)

    Private ReadOnly Db As Database
    Private ReadOnly Work As String

    Public Sub New(db As Database)
        Me.Db = db
        Work = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "msg" & Guid.NewGuid().ToString("N"))).FullName
        ' The program reads its files (images, the templates under SMS\ and EMAIL\) beside itself.
        Environment.CurrentDirectory = ProgramFolder()
        Ui.Reset()
        Session.SignInAsAdmin()
        ' The main window exists before any other window, as in the program (Child takes its icon);
        ' its splash image is closed as its start closes it.
        Ui.Do(Sub()
                  Dim main = LanroVel.My.MyProject.Forms.Startup
                  WaitStop()
              End Sub)
    End Sub

    ' J138: the SMS gateway settings are asked for and kept in the company's row.
    <Fact>
    Public Sub SmsSettingsAreKeptForTheCompany()
        Ui.Handlers.Add(AddressOf AnswerSmsSetting)
        Ui.Do(Sub() RibbonClass.SMSMMANAGER())
        Assert.Equal("http://127.0.0.1:1/sms?to=<MOBNO>&text=<MSG>", CStr(Db.Scalar("SELECT SMSURL FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("SENT-OK", CStr(Db.Scalar("SELECT SMSResponse FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("SENT-OK", _SMSRESPONSE)
    End Sub

    Private Function AnswerSmsSetting(f As Form) As Boolean
        If f.Text <> "SMS Setting" Then Return False
        Dim box = f.Controls.OfType(Of TextBox).Single()
        Dim label = f.Controls.OfType(Of Label).Single().Text
        box.Text = If(label.StartsWith("SMS gateway URL"), "http://127.0.0.1:1/sms?to=<MOBNO>&text=<MSG>", "SENT-OK")
        f.DialogResult = DialogResult.OK
        Return True
    End Function

    ' J137: the company's mail settings are saved and used from then on.
    <Fact>
    Public Sub MailSettingsAreKeptForTheCompany()
        SaveMailSettings("localhost", "shop@example.com", "secret")
        Assert.Equal("localhost", CStr(Db.Scalar("SELECT EmailHost FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("shop@example.com", CStr(Db.Scalar("SELECT [From] FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("localhost", _EmailHost)
        Assert.Equal("secret", _EmailPassword)
    End Sub

    ' J135: a template is written with the notify form's fields and kept as the sender reads it.
    <Fact>
    Public Sub TemplateIsWrittenWithTheNotifyFormsFields()
        Dim fields = Ui.Get(Function()
                                Using okw As New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
                                    Return okw.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Select(Function(c) c.FieldName).ToList()
                                End Using
                            End Function)
        Assert.Contains("Grand Total", fields)
        WriteTemplate(fields, "SMS Sale Invoice", "Total: ", "Grand Total")
        Dim saved = Ui.Get(Function()
                               Using r As New DevExpress.XtraRichEdit.RichEditControl()
                                   r.LoadDocument("SMS\SMS Sale Invoice.rtf")
                                   Return r.Document.Text
                               End Using
                           End Function)
        Assert.Equal("Total: [Grand Total]", saved.Trim())
    End Sub

    ' J136: the templates list shows what was written and the picked one's text.
    <Fact>
    Public Sub TemplatesListShowsTheWrittenTemplates()
        WriteTemplate(New List(Of String) From {"CompanyName"}, "Email Receipt", "Thanks from ", "CompanyName")
        Ui.Do(Sub()
                  Using f As New frmTemplates()
                      f.Show()
                      Dim names = f.ListBoxControl1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToList()
                      Assert.Contains("EMAIL\Email Receipt.rtf", names)
                      f.ListBoxControl1.SelectedIndex = names.IndexOf("EMAIL\Email Receipt.rtf")
                      Assert.Equal("Thanks from [CompanyName]", f.RichEditControl1.Document.Text.Trim())
                  End Using
              End Sub)
    End Sub

    ' J108: the sales item-wise report is mailed to the company's alert address with its PDF.
    <Fact>
    Public Sub SalesItemwiseReportIsMailed()
        Using mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            Dim invoice = NewSaleInvoice("98765", "buyer@example.com")
            Using c As New SqlClient.SqlConnection(Db.ConnectionString)
                c.Open()
                Dim item As New SqlClient.SqlCommand("INSERT INTO Item ([Item Name], Cost) VALUES ('Tea', 10); SELECT CAST(SCOPE_IDENTITY() AS int)", c)
                Dim itemId = CInt(item.ExecuteScalar())
                Dim line As New SqlClient.SqlCommand("INSERT INTO [Sale Invoice Item List] (Item, Quantity, [Taxable Values], [Invoice Code]) VALUES (@i, 3, 45, @v)", c)
                line.Parameters.AddWithValue("@i", itemId.ToString())
                line.Parameters.AddWithValue("@v", invoice)
                line.ExecuteNonQuery()
            End Using
            SetCompany("Alert_Email", "owner@example.com")
            WriteTemplate(New List(Of String), "Email Sales ItemWise Report", "Item sales of [Today Date]: ", "Sales")
            Ui.Get(Function()
                       Dim pdf As New MemoryStream()
                       Call New XtraReport2(_CompanyCode, Now.Date, Now.Date).ExportToPdf(pdf)
                       pdf.Seek(0, SeekOrigin.Begin)
                       Return Child(New frmSalesItemwiseReport(_CompanyCode, Now.Date, Now.Date, NotifyMode.Email, pdf), False)
                   End Function)
            Dim eml = Path.Combine(mail.Folder, "1.eml")
            WaitUntil(Function() File.Exists(eml))
            Assert.Contains("X-Envelope-To: owner@example.com", File.ReadAllText(eml))
            Assert.Contains("Subject: Sales Item Wise Report: " & _CompayName, File.ReadAllText(eml))
            Assert.Contains("Item sales of " & Date.Now.ToString("dd MMM yyyy") & ": 45", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
            Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(mail.Folder, "1", Date.Today.ToString("dd MMM yy") & ".pdf")))
        End Using
    End Sub

    ' J154: the API setting form logs in to the Recharge Grid and keeps the account in the registry.
    <Fact>
    Public Sub RechargeGridLogInKeepsTheAccount()
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            LogIn(port, "KEY-1")
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RECHARGE_RESPONSE"))
            Assert.Contains("Login accepted for shop1", File.ReadAllText(log))
            Assert.Equal($"127.0.0.1:{port}", getreg(_ProductName, "regURL"))
            Assert.Equal("KEY-1", getreg(_ProductName, "regAPIKey"))
        End Using
    End Sub

    ' J154: a wrong key is refused by the server and the account is not kept.
    <Fact>
    Public Sub RechargeGridRefusesAWrongKey()
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            Ui.Do(Sub() setreg(_ProductName, "regAPIKey", ""))
            LogIn(port, "WRONG")
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RECHARGE_RESPONSE"))
            Assert.Contains("Login refused for shop1", File.ReadAllText(log))
            Assert.Equal("", getreg(_ProductName, "regAPIKey"))
        End Using
    End Sub

    ' J155: the connection log shows what the Recharge Grid link wrote, newest first.
    <Fact>
    Public Sub RechargeGridLogIsShown()
        Dim port = Hosts.FreePort()
        RgOffline_Log = ""
        Ui.Do(Sub()
                  Using f As New frmMain()
                      f.Show()
                      f.txtRgOffUser.Text = "shop1"
                      f.txtRgOffKey.Text = "KEY-1"
                      f.txtRgOffUrl.Text = $"127.0.0.1:{port}"
                      f.btnRgOffStart.PerformClick()
                  End Using
              End Sub)
        WaitUntil(Function() RgOffline_Log.Contains("Unable to Connect to Recharge Grid"))
        Dim shown = Ui.Get(Function()
                               Using f As New FrmMain_LOGFile()
                                   f.Show()
                                   Return f.txtRgOffLog.Text
                               End Using
                           End Function)
        Assert.StartsWith("Unable to Connect to Recharge Grid-->", shown)
    End Sub

    Private Sub LogIn(port As Integer, key As String)
        Ui.Do(Sub()
                  Dim f As New frmMain()
                  f.Show()
                  f.txtRgOffUser.Text = "shop1"
                  f.txtRgOffKey.Text = key
                  f.txtRgOffUrl.Text = $"127.0.0.1:{port}"
                  f.btnRgOffStart.PerformClick()
              End Sub)
    End Sub

    ' --- helpers ---

    ' The program's build folder, where its relative paths (images\splash.png ...) lead.
    Private Shared Function ProgramFolder() As String
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Return {"Debug", "Release"}.Select(Function(c) Path.Combine(repo, "001_LanroVel", "src", "bin", c, "net48")).First(Function(d) File.Exists(Path.Combine(d, "LanroVel.exe")))
    End Function

    Friend Shared Function StandIn(name As String) As String
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim dll = Path.Combine(repo, "stubs", name, "bin", "Debug", "net10.0", name & ".dll")
        If Not File.Exists(dll) Then
            Using p = Process.Start(New ProcessStartInfo("dotnet", $"build ""{Path.Combine(repo, "stubs", name)}"" -v q -nologo") With {.UseShellExecute = False})
                p.WaitForExit(180000)
            End Using
        End If
        Return dll
    End Function

    Private Shared Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > until Then Throw New TimeoutException("the condition was not met in " & seconds & " s")
            Threading.Thread.Sleep(100)
        End While
    End Sub

    ' Writes a template through the program's editor: text, then a field picked from the list.
    Private Shared Sub WriteTemplate(fields As List(Of String), title As String, text As String, field As String)
        If Not fields.Contains(field) Then fields.Add(field)
        Ui.Do(Sub()
                  Using w As SMS_WorkShop = If(title.StartsWith("Email"), New Email_WorkShop(fields, title), New SMS_WorkShop(fields, title))
                      w.Show()
                      w.RichEditControl1.Document.Text = text
                      w.RichEditControl1.Select(text.Length, 0)
                      w.ListBoxControl1.SelectedItem = field
                      GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.ListBoxControl1, {EventArgs.Empty})
                      w.SimpleButton1.PerformClick()
                  End Using
              End Sub)
    End Sub

    Private Sub SaveMailSettings(host As String, from As String, password As String)
        Ui.Do(Sub()
                  Using f As New Email_Manager()
                      f.Show()
                      ' Typed field by field: leaving a field gives its value to the company row.
                      For Each entry In {(f.EmailHostTextEdit, host), (f.FromTextEdit, from), (f.EmailPasswordTextEdit, password), (f.EmailDisplayNameTextEdit, "My Shop")}
                          f.ActiveControl = entry.Item1
                          entry.Item1.EditValue = entry.Item2
                      Next
                      f.ActiveControl = f.SimpleButton1
                      f.SimpleButton1.PerformClick()
                  End Using
              End Sub)
    End Sub

    Private Sub SetCompany(column As String, value As String)
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            Dim cmd As New SqlClient.SqlCommand($"UPDATE Company SET [{column}] = @v WHERE id = @id", c)
            cmd.Parameters.AddWithValue("@v", value)
            cmd.Parameters.AddWithValue("@id", _CompanyCode)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function NewSaleInvoice(mobile As String, email As String) As Integer
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            Dim b As New SqlClient.SqlCommand("INSERT INTO Business ([Business Name], [User Name], Mobile, [Email ID], State, [Company Code]) VALUES (@n, @n, @m, @e, 'Delhi', @c); SELECT CAST(SCOPE_IDENTITY() AS int)", c)
            b.Parameters.AddWithValue("@n", "Ravi Traders")
            b.Parameters.AddWithValue("@m", mobile)
            b.Parameters.AddWithValue("@e", email)
            b.Parameters.AddWithValue("@c", _CompanyCode)
            Dim business = CInt(b.ExecuteScalar())
            Dim s As New SqlClient.SqlCommand("INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Business Name], [Company Code], [Grand Total]) VALUES ('INV-7', @d, @b, @c, 1250.5); SELECT CAST(SCOPE_IDENTITY() AS int)", c)
            s.Parameters.AddWithValue("@d", Date.Today)
            s.Parameters.AddWithValue("@b", business.ToString())
            s.Parameters.AddWithValue("@c", _CompanyCode)
            Return CInt(s.ExecuteScalar())
        End Using
    End Function

    ' The mail stand-in on port 587 (the port every sender of the program uses), its CA trusted by
    ' Mono for this account; one certificate is kept between runs.
    Private Function StartMailServer(user As String, password As String) As MailHost
        Dim folder = Directory.CreateDirectory(Path.Combine(Work, "mail" & Guid.NewGuid().ToString("N"))).FullName
        Dim keep = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "lanrovel-mail-ca")).FullName
        Dim known = File.Exists(Path.Combine(keep, "server.pfx"))
        If known Then
            File.Copy(Path.Combine(keep, "server.pfx"), Path.Combine(folder, "server.pfx"))
            File.Copy(Path.Combine(keep, "ca.pem"), Path.Combine(folder, "ca.pem"))
        End If
        Dim server = Hosts.Start("dotnet", $"""{StandIn("MailServer")}"" 587 {user} {password} ""{folder}""")
        Hosts.WaitForPort(587)
        If Not known Then
            File.Copy(Path.Combine(folder, "server.pfx"), Path.Combine(keep, "server.pfx"))
            File.Copy(Path.Combine(folder, "ca.pem"), Path.Combine(keep, "ca.pem"))
            Using p = Process.Start(New ProcessStartInfo("cert-sync", $"--user ""{Path.Combine(keep, "ca.pem")}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                p.StandardOutput.ReadToEnd()
                p.WaitForExit(60000)
            End Using
        End If
        Return New MailHost With {.Server = server, .Folder = folder}
    End Function

    Private Class MailHost
        Implements IDisposable
        Public Server As Hosts
        Public Folder As String

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
        End Sub
    End Class
End Class
