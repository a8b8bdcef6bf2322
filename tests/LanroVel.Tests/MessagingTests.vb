Imports LanroVel

' Messaging and the outside servers' stand-ins:
' the SMS gateway, the mail server and the "Recharge Grid" server, each started on 127.0.0.1 and
' reached through the program's own settings.
Public Class MessagingTests
    Implements IClassFixture(Of Database)

    ''' <summary>
    ''' xUnit creates one Database for this test class and passes it to each test's constructor;
    ''' SetCompany, NewBusiness and Insert each open their own connection from its ConnectionString.
    ''' </summary>
    Private ReadOnly Db As Database
    ''' <summary>
    ''' xUnit builds a new MessagingTests for every test, so each test gets its own Work folder,
    ''' under which the SMS and mail processes write their logs and received messages.
    ''' </summary>
    Private ReadOnly Work As String

    Public Sub New(db As Database)
        Me.Db = db
        ' The "N" format gives 32 hex digits with no hyphens, so the folder name is unique;
        ' CreateDirectory returns the DirectoryInfo whose FullName is kept.
        Work = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "msg" & Guid.NewGuid().ToString("N"))).FullName
        ' The program reads its files (images, the templates under SMS\ and EMAIL\) beside itself.
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Ui.Reset()
        Session.SignInAsAdmin()
        ' The main window exists before any other window, as in the program (Child takes its icon);
        ' its splash image is closed as its start closes it.
        Ui.Do(Sub()
                  ' Reading the My.Forms default instance creates the main form if it does not
                  ' exist yet, so this access alone is what builds it.
                  Dim main = LanroVel.My.MyProject.Forms.Startup
                  WaitStop()
              End Sub)
    End Sub

    ' The SMS gateway settings are asked for and kept in the company's row.
    <Fact>
    Public Sub SmsSettingsAreKeptForTheCompany()
        ' A URL on port 1 is enough here because this test only checks what is stored, and nothing
        ' is sent to it.
        SaveSmsSettings("http://127.0.0.1:1/sms?to=<MOBNO>&text=<MSG>")
        ' The URL keeps its <MOBNO> and <MSG> placeholders verbatim and is compared exactly, so
        ' any encoding or trimming on save would fail this assertion.
        Assert.Equal("http://127.0.0.1:1/sms?to=<MOBNO>&text=<MSG>", CStr(Db.Scalar("SELECT SMSURL FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("SENT-OK", CStr(Db.Scalar("SELECT SMSResponse FROM Company WHERE id = " & _CompanyCode)))
        ' The response is checked in the global _SMSRESPONSE as well as in the Company row, so
        ' both the stored and the in-memory copy are covered.
        Assert.Equal("SENT-OK", _SMSRESPONSE)
    End Sub

    ' A sale invoice picked in its list goes by SMS through the company's gateway, with the template's text.
    <Fact>
    Public Sub SaleInvoiceIsSentBySms()
        ' StartSmsGateway also rewrites the company's SMS URL with the new process's port, so
        ' every SMS sent inside this block goes to that process.
        Using sms = StartSmsGateway()
            ' NewSaleInvoice inserts invoice INV-7 with Grand Total 1250.5 for a new business
            ' whose mobile is 98765; the returned id is what SendFromList looks for in the grid.
            Dim invoice = NewSaleInvoice("98765", "buyer@example.com")
            ' The template becomes "Bill [Invoice ID] of [Business Name]: [Grand Total]", because
            ' WriteTemplate inserts the picked field after the typed text.
            WriteTemplate(New List(Of String), "SMS Sale Invoice", "Bill [Invoice ID] of [Business Name]: ", "Grand Total")
            SendFromList(Function() New Sale_InvoiceWindow, invoice, LanroVel.Reporting.SMS)
            WaitUntil(Function() File.Exists(sms.Folder & "/sms.log"))
            ' Worked expansion: [Invoice ID] becomes INV-7, [Business Name] the name NewBusiness
            ' stores, and [Grand Total] 1250.5; the log holds the to and text values as JSON
            ' pairs.
            Assert.Contains("""to"":""98765"",""text"":""Bill INV-7 of Ravi Traders: 1250.5", File.ReadAllText(sms.Folder & "/sms.log"))
        End Using
    End Sub

    ' A customer without a mobile number gets no SMS; the program says so.
    <Fact>
    Public Sub SaleInvoiceWithoutMobileIsNotSent()
        Using sms = StartSmsGateway()
            ' An empty string, not Nothing, is stored as the mobile, so the business row exists
            ' with a blank Mobile column.
            Dim invoice = NewSaleInvoice("", "buyer@example.com")
            WriteTemplate(New List(Of String), "SMS Sale Invoice", "Bill: ", "Grand Total")
            SendFromList(Function() New Sale_InvoiceWindow, invoice, LanroVel.Reporting.SMS)
            ' The message is awaited instead of the log, because with no mobile nothing reaches
            ' the gateway and a wait on sms.log would only time out.
            WaitUntil(Function() Ui.Messages.Contains("Mobile Number not available"))
            ' Checked only after the message has appeared, so the missing sms.log is not just the
            ' result of a slow send.
            Assert.False(File.Exists(sms.Folder & "/sms.log"))
        End Using
    End Sub

    ' The sale invoice goes by e-mail to its customer with its PDF and the template's text.
    <Fact>
    Public Sub SaleInvoiceIsMailedWithItsPdf()
        ' StartMailServer always binds port 587 and accepts only this account and password;
        ' SaveMailSettings on the next line gives the program the same pair.
        Using mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            Dim invoice = NewSaleInvoice("98765", "buyer@example.com")
            WriteTemplate(New List(Of String), "Email Sale Invoice", "Dear [Business Name], your bill comes to ", "Grand Total")
            ' In this mode the PDF is attached and the template's text becomes the body, as the
            ' checks on 1.eml, body.txt and INV-7.pdf below show.
            SendFromList(Function() New Sale_InvoiceWindow, invoice, LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
            ' A fresh folder per mail server is what makes the first received message 1.eml, with
            ' its parts in a folder named 1.
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1.eml")))
            ' The recipient recorded in the message comes from the business's Email ID column.
            Assert.Contains("X-Envelope-To: buyer@example.com", File.ReadAllText(Path.Combine(mail.Folder, "1.eml")))
            Assert.Contains("Dear Ravi Traders, your bill comes to 1250.5", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
            ' The attachment is named after the invoice's Invoice ID; reading it as text is enough
            ' to check the %PDF signature at its start.
            Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(mail.Folder, "1", "INV-7.pdf")))
        End Using
    End Sub

    ' A wrong mail password is refused by the server and the program shows its error message.
    <Fact>
    Public Sub WrongMailPasswordShowsTheError()
        Using mail = StartMailServer("shop@example.com", "secret")
            ' Only the password differs from what the server accepts, so the login is refused
            ' while host and account are right.
            SaveMailSettings("localhost", "shop@example.com", "wrong")
            Dim invoice = NewSaleInvoice("98765", "buyer@example.com")
            WriteTemplate(New List(Of String), "Email Sale Invoice", "Your bill: ", "Grand Total")
            ' The answer is set before the send that raises the error prompt.
            Ui.MessageAnswer = DialogResult.Cancel
            SendFromList(Function() New Sale_InvoiceWindow, invoice, LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
            WaitUntil(Function() Ui.Messages.Contains("We encounter an error! Please send us report now!"))
            ' No 1.eml means the refused login stopped the message before delivery.
            Assert.False(File.Exists(Path.Combine(mail.Folder, "1.eml")))
        End Using
    End Sub

    ' A receipt picked in its list goes by SMS to its customer with the template's text.
    <Fact>
    Public Sub ReceiptIsSentBySms()
        Using sms = StartSmsGateway()
            Dim business = NewBusiness("98765", "buyer@example.com")
            ' @p0 is the business id, so the receipt's Business Name column holds that id, the
            ' same link NewSaleInvoice uses for invoices.
            Dim receipt = Insert("INSERT INTO Receipt ([Receipt Number], [Date], Amount, [Payment Method], [Business Name], [Company Code]) VALUES ('RCP-3', @d, 500, 'Cash', @p0, @c)", business)
            ' Expands to "Receipt RCP-3: received with thanks 500": the Amount of 500 is printed
            ' without decimals.
            WriteTemplate(New List(Of String), "SMS Receipt", "Receipt [Receipt Number]: received with thanks ", "Amount")
            ' Receipt is the list control itself; SendFromList hosts it in a form and finds this
            ' receipt's id in its GridControl1.
            SendFromList(Function() New Receipt, receipt, LanroVel.Reporting.SMS)
            WaitUntil(Function() File.Exists(sms.Folder & "/sms.log"))
            Assert.Contains("""to"":""98765"",""text"":""Receipt RCP-3: received with thanks 500", File.ReadAllText(sms.Folder & "/sms.log"))
        End Using
    End Sub

    ' The receipt list's plain Mail (the receipt only) mails the picked receipt to its customer.
    <Fact>
    Public Sub ReceiptIsMailedFromThePlainMailButton()
        Using mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            Dim receipt = Insert("INSERT INTO Receipt ([Receipt Number], [Date], Amount, [Payment Method], [Business Name], [Company Code]) VALUES ('RCP-5', @d, 700, 'Cash', @p0, @c)", NewBusiness("98765", "buyer@example.com"))
            WriteTemplate(New List(Of String), "Email Receipt", "Received with thanks Rs ", "Amount")
            ' MAIL_RECEIPT, unlike MAIL_RECEIPT_ALSO_MESSAGE used in the other mail tests, is the
            ' plain Mail path of the receipt list.
            SendFromList(Function() New Receipt, receipt, LanroVel.Reporting.MAIL_RECEIPT)
            ' This wait allows 30 seconds instead of the default 60.
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1.eml")), 30)
            Assert.Contains("X-Envelope-To: buyer@example.com", File.ReadAllText(Path.Combine(mail.Folder, "1.eml")))
            Assert.Contains("Received with thanks Rs 700", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
        End Using
    End Sub

    ' Without a template written first, the sale invoice's SMS and the receipt's e-mail go out with the
    ' templates that ship beside the program (here the test host's folder, where no test writes one).
    <Fact>
    Public Sub ShippedTemplatesAreSentWithoutWritingOne()
        ' Pointing the current directory at the test host's output folder makes the program read
        ' the templates found there instead of those under AccountTests.ProgramFolder, where other
        ' tests write theirs.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Both processes share one Using and are disposed at its end; the SMS URL and the mail
        ' settings both point at them.
        Using sms = StartSmsGateway(), mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            SendFromList(Function() New Sale_InvoiceWindow, NewSaleInvoice("98765", "buyer@example.com"), LanroVel.Reporting.SMS)
            WaitUntil(Function() File.Exists(sms.Folder & "/sms.log"))
            ' The expected text carries the invoice id, the business name, the invoice date
            ' (today, through @d) in dd MMM yyyy form, the Grand Total 1250.5 and _CompayName.
            Assert.Contains($"""text"":""Dear Ravi Traders, your invoice INV-7 of {Date.Today:dd MMM yyyy} comes to Rs 1250.5. {_CompayName}", File.ReadAllText(sms.Folder & "/sms.log"))
            Dim receipt = Insert("INSERT INTO Receipt ([Receipt Number], [Date], Amount, [Payment Method], [Business Name], [Company Code]) VALUES ('RCP-4', @d, 500, 'Cash', @p0, @c)", NewBusiness("98765", "buyer@example.com"))
            ' The SMS went to the gateway, not the mail server, so this receipt is still the
            ' server's first message, 1.eml.
            SendFromList(Function() New Receipt, receipt, LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1.eml")))
            ' Expected expansion: Amount 500, Payment Method Cash, today's date and Receipt Number
            ' RCP-4.
            Assert.Contains("Thank you for your payment of Rs 500 by Cash on " & Date.Today.ToString("dd MMM yyyy") & " (receipt RCP-4).", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
        End Using
    End Sub

    ' The POS's current-balance alert sends today's takings by pay type to the company's alert number.
    <Fact>
    Public Sub CurrentBalanceAlertIsSentBySms()
        Using sms = StartSmsGateway()
            NewSaleInvoice("98765", "buyer@example.com")
            ' The Staff_Master row for today with Closing_Amount 300 is what yields the "Counter
            ' Cash = 300" line of the alert.
            Insert("INSERT INTO Staff_Master (P_Date, Closing_Amount, Company_Code) VALUES (@d, 300, @c)")
            ' The alert number 91234 is where the message must go, not the customer's 98765.
            SetCompany("Alter_SMS", "91234")
            WriteTemplate(New List(Of String), "SMS Alert Current Balance", "Today: ", "Paytype")
            ' Built for today's date with mode SMS and no PDF stream, since the SMS path needs no
            ' attachment.
            Ui.Get(Function() Child(New FrmPosCurrentSms(Now.Date, NotifyMode.SMS, Nothing), False))
            WaitUntil(Function() File.Exists(sms.Folder & "/sms.log"))
            ' Worked text: Counter Cash 300 from Staff_Master, the CASH line and Grand Total with
            ' the one invoice's 1250.5, Tot Invoice 1 and Tot Amt 1250.5; \r\n are the JSON
            ' escapes of the line breaks.
            Assert.Contains("""to"":""91234"",""text"":""Today: Counter Cash = 300\r\nCASH = 1250.5/- \r\nGrand Total =  1250.5\r\nTot Invoice = 1\r\nTot Amt =1250.5", File.ReadAllText(sms.Folder & "/sms.log"))
        End Using
    End Sub

    ' A contact's balance message carries the Closing Balance of its newest ledger row for the company; its
    ' mail's PDF is named after the contact.
    <Fact>
    Public Sub BusinessBalanceIsSentBySmsAndMail()
        Using sms = StartSmsGateway(), mail = StartMailServer("shop@example.com", "secret")
            Dim business = NewBusiness("98765", "buyer@example.com")
            Insert("INSERT INTO [Business Balance Ledger] ([Date], [Type], Credit, [Company Code], Identy, [Closing Balance]) VALUES (@d, 'Opening', 700, @c, @p0, 700)", business)
            Insert("INSERT INTO [Business Balance Ledger] ([Date], [Type], Debit, [Company Code], Identy, [Closing Balance]) VALUES (@d, 'Adjust', 250, @c, @p0, 450)", business)
            ' Example: this company's rows close at 700 and then 450, while this row with 999 is
            ' for company @c + 1, so the newest row for the company gives 450, not 999.
            Insert("INSERT INTO [Business Balance Ledger] ([Date], [Type], Credit, [Company Code], Identy, [Closing Balance]) VALUES (@d, 'Opening', 999, @c + 1, @p0, 999)", business)
            WriteTemplate(New List(Of String), "SMS Business Balance", "Your balance is Rs ", "Current Balance")
            ' The SMS path gets Nothing for the stream because it sends no PDF.
            Ui.Get(Function() Child(New frmUserBalanceNotify(business, NotifyMode.SMS, Nothing), False))
            WaitUntil(Function() File.Exists(sms.Folder & "/sms.log"))
            Assert.Contains("""to"":""98765"",""text"":""Your balance is Rs 450", File.ReadAllText(sms.Folder & "/sms.log"))
            ' Mail settings are saved only after the SMS step, which does not depend on them.
            SaveMailSettings("localhost", "shop@example.com", "secret")
            ' A stream holding only "%PDF-1.4" is enough as content, since only the attachment's
            ' name is checked.
            Ui.Get(Function() Child(New frmUserBalanceNotify(business, NotifyMode.Email, New MemoryStream(Text.Encoding.ASCII.GetBytes("%PDF-1.4"))), False))
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1.eml")))
            ' The PDF is named after the business's name, not after a date or a document number.
            Assert.True(File.Exists(Path.Combine(mail.Folder, "1", "Ravi Traders.pdf")))
        End Using
    End Sub

    ' A list in a window of its own (the program shows it in its main panel), filled as it loads, with the
    ' document focused; then what its ribbon item runs.
    Private Sub SendFromList(make As Func(Of Object), id As Integer, mode As LanroVel.Reporting)
        ' Declared outside the lambda so the row lookup and the last step can reach the same
        ' control after the first Ui.Do returns.
        Dim list As Object = Nothing
        Ui.Do(Sub()
                  ' A plain Form of 1000 by 700 hosts the list so that the grid has room to lay
                  ' out its rows.
                  Dim host As New Form With {.Width = 1000, .Height = 700}
                  ' list is typed Object, so Dock, refresh and Reporting below are late-bound
                  ' calls resolved by name at run time.
                  list = make()
                  list.Dock = DockStyle.Fill
                  host.Controls.Add(list)
                  host.Show()
                  ' refresh is called after Show, once the control sits on a visible form.
                  list.refresh()
              End Sub)
        ' The grid shows the rows once its binding has caught up.
        Dim row = Function() As Integer
                      Dim view As Object = Ui.Find(Of DevExpress.XtraGrid.GridControl)(list, "GridControl1").MainView
                      ' Searches rows 0 to RowCount-1 for the one whose id column equals id, with
                      ' -1 as fallback: for RowCount 3 the sequence is 0,1,2,-1, and for an empty
                      ' grid it is only -1, so First never throws.
                      Return Enumerable.Range(0, view.RowCount).Concat({-1}).First(Function(r) r = -1 OrElse CInt(view.GetRowCellValue(r, "id")) = id)
                  End Function
        ' Polled until this document's id shows up in the grid.
        WaitUntil(Function() Ui.Get(row) >= 0)
        Ui.Do(Sub()
                  Dim view As Object = Ui.Find(Of DevExpress.XtraGrid.GridControl)(list, "GridControl1").MainView
                  ' row() is evaluated again instead of being reused, so the focused handle
                  ' matches the grid as it is at this moment.
                  view.FocusedRowHandle = row()
                  ' Reporting(mode) is what the ribbon item runs; with this row focused, it acts
                  ' on this document.
                  list.Reporting(mode)
              End Sub)
    End Sub

    ''' <summary>
    ''' A handler for "SMS Setting" dialogs is registered first, and then the SMS manager is opened;
    ''' each such dialog it meets is filled and closed with OK.
    ''' </summary>
    Private Sub SaveSmsSettings(url As String)
        Ui.Handlers.Add(Function(f)
                            If f.Text <> "SMS Setting" Then Return False
                            ' Single() requires each such dialog to hold exactly one TextBox and
                            ' one Label, and any other layout throws.
                            Dim box = f.Controls.OfType(Of TextBox).Single()
                            ' The label tells the two prompts apart: the URL prompt gets url, any
                            ' other prompt gets "SENT-OK", the same response text the gateway is
                            ' started with.
                            box.Text = If(f.Controls.OfType(Of Label).Single().Text.StartsWith("SMS gateway URL"), url, "SENT-OK")
                            ' Setting DialogResult on a modal form closes it with OK, as pressing
                            ' its OK button would.
                            f.DialogResult = DialogResult.OK
                            ' True marks the dialog as handled; any other title returns False
                            ' above.
                            Return True
                        End Function)
        Ui.Do(Sub() RibbonClass.SMSMMANAGER())
    End Sub

    ' The SMS gateway stand-in on a free port, named by the company's SMS URL.
    Private Function StartSmsGateway() As MailHost
        ' Each gateway gets its own folder under Work, so an sms.log from an earlier gateway in
        ' the same test cannot satisfy a later wait.
        Dim folder = Directory.CreateDirectory(Path.Combine(Work, "sms" & Guid.NewGuid().ToString("N"))).FullName
        ' A free port is taken for each gateway, unlike the mail server, which is always on 587.
        Dim port = Hosts.FreePort()
        ' Arguments: the built assembly's path, the port, the response text SENT-OK and the folder
        ' for sms.log.
        Dim server = Hosts.Start("dotnet", $"""{StandIn("SmsGateway")}"" {port} SENT-OK ""{folder}""")
        Hosts.WaitForPort(port)
        ' The URL is saved only after the port accepts connections; <MOBNO> and <MSG> stay in it
        ' for the program to fill.
        SaveSmsSettings($"http://127.0.0.1:{port}/sms?to=<MOBNO>&text=<MSG>")
        ' MailHost is also the handle for the gateway: its Dispose stops the process.
        Return New MailHost With {.Server = server, .Folder = folder}
    End Function

    ' The company's mail settings are saved and used from then on.
    <Fact>
    Public Sub MailSettingsAreKeptForTheCompany()
        ' The password is checked only through _EmailPassword below, not read back from the
        ' Company row.
        SaveMailSettings("localhost", "shop@example.com", "secret")
        Assert.Equal("localhost", CStr(Db.Scalar("SELECT EmailHost FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("shop@example.com", CStr(Db.Scalar("SELECT [From] FROM Company WHERE id = " & _CompanyCode)))
        Assert.Equal("localhost", _EmailHost)
        Assert.Equal("secret", _EmailPassword)
    End Sub

    ' A template is written with the notify form's fields and kept as the sender reads it.
    <Fact>
    Public Sub TemplateIsWrittenWithTheNotifyFormsFields()
        Dim fields = Ui.Get(Function()
                                ' Built with id 0 and no stream only to read the field names of
                                ' its grid's columns, then disposed.
                                Using okw As New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
                                    ' These field names are the ones a template may reference in
                                    ' brackets.
                                    Return okw.GridView1.Columns.Cast(Of DevExpress.XtraGrid.Columns.GridColumn).Select(Function(c) c.FieldName).ToList()
                                End Using
                            End Function)
        Assert.Contains("Grand Total", fields)
        ' fields already contains Grand Total, so WriteTemplate adds nothing to it.
        WriteTemplate(fields, "SMS Sale Invoice", "Total: ", "Grand Total")
        Dim saved = Ui.Get(Function()
                               Using r As New DevExpress.XtraRichEdit.RichEditControl()
                                   ' The relative path resolves against the current directory set
                                   ' in the constructor, where WriteTemplate's save landed.
                                   r.LoadDocument("SMS\SMS Sale Invoice.rtf")
                                   Return r.Document.Text
                               End Using
                           End Function)
        ' Trim drops the trailing paragraph break that the document's text carries.
        Assert.Equal("Total: [Grand Total]", saved.Trim())
    End Sub

    ' The templates list shows what was written and the picked one's text.
    <Fact>
    Public Sub TemplatesListShowsTheWrittenTemplates()
        ' The list already holds CompanyName, so WriteTemplate does not add it again.
        WriteTemplate(New List(Of String) From {"CompanyName"}, "Email Receipt", "Thanks from ", "CompanyName")
        Ui.Do(Sub()
                  Using f As New frmTemplates()
                      f.Show()
                      ' Items are compared by ToString, which gives folder-relative names such as
                      ' EMAIL\Email Receipt.rtf.
                      Dim names = f.ListBoxControl1.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToList()
                      Assert.Contains("EMAIL\Email Receipt.rtf", names)
                      ' Selecting the item loads that template into RichEditControl1, which the
                      ' next line checks.
                      f.ListBoxControl1.SelectedIndex = names.IndexOf("EMAIL\Email Receipt.rtf")
                      Assert.Equal("Thanks from [CompanyName]", f.RichEditControl1.Document.Text.Trim())
                  End Using
              End Sub)
    End Sub

    ' Each period report is mailed to the company's alert address with the report's PDF and
    ' its template's totals, as the report's Mail button does it (each on a day of its own).
    <Theory>
    <InlineData("frmSalesItemwiseReport", "XtraReport2", "Sales ItemWise", "Sales Item Wise Report", "Sale Invoice", "Sale Invoice Item List", 1)>
    <InlineData("frmSalesCategorywiseReport", "XtraReport3", "Sales CategoryWise", "Sales Category Wise Report", "Sale Invoice", "Sale Invoice Item List", 2)>
    <InlineData("frmSalesDatewiseReport", "XtraReport4", "Sales DateWise", "Sales Date Wise Report", "Sale Invoice", "Sale Invoice Item List", 3)>
    <InlineData("frmSalesReturnItemwiseReport", "Rpt_SaleReturn_ItemWIse", "Sales Return ItemWise", "Sale Return Item Wise Report", "Sale_Invoice_Return", "Sale_Invoice_ReturnList", 4)>
    <InlineData("frmSalesReturnCategorywiseReport", "Rpt_SaleReturn_CategoryWise", "Sales Return CategoryWise", "Sale Return Category Wise Report", "Sale_Invoice_Return", "Sale_Invoice_ReturnList", 5)>
    <InlineData("frmSalesReturnDatewiseReport", "Rpt_SaleReturn_DateWise", "Sales Return DateWise", "Sale Return Date Wise Report", "Sale_Invoice_Return", "Sale_Invoice_ReturnList", 6)>
    <InlineData("frmPurchaseItemwiseReport", "Rpt_PurchaseItemWise", "Purchase ItemWise", "Purchase Item Wise Report", "Purchase Invoice", "Purchase Invoice Item List", 7)>
    <InlineData("frmPurchaseCategorywiseReport", "Rpt_PurchaseCatgoryWise", "Purchase CategoryWise", "Purchase Category Wise Report", "Purchase Invoice", "Purchase Invoice Item List", 8)>
    <InlineData("frmPurchaseDatewiseReport", "Rpt_PurchaseDateWise", "Purchase DateWise", "Purchase Date Wise Report", "Purchase Invoice", "Purchase Invoice Item List", 9)>
    Public Sub PeriodReportIsMailed(form As String, report As String, template As String, subject As String, document As String, lines As String, daysAgo As Integer)
        ' daysAgo runs from 1 to 9 across the cases, so each case's document sits on its own day
        ' and a report for that day sees only its own line.
        Dim day = Date.Today.AddDays(-daysAgo)
        Using mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            ' The Alert_Email value is the recipient checked through X-Envelope-To below.
            SetCompany("Alert_Email", "owner@example.com")
            Dim group = Insert("INSERT INTO [Item Group] ([Group Name], [Company Code]) VALUES ('Drinks', @c)")
            ' The item costs 10 and links to the group by its id, passed as text.
            Dim item = Insert($"INSERT INTO Item ([Item Name], Cost, [Group], [Company Code]) VALUES ('Tea', 10, @p0, @c)", group.ToString())
            ' document and lines are table names placed in brackets in the text, since a parameter
            ' cannot name a table.
            Dim doc = Insert($"INSERT INTO [{document}] ([Invoice ID], [Invoice Date], [Company Code]) VALUES ('D-1', @p0, @c)", day)
            ' One line of quantity 3 and taxable value 45 is tied to the document through Invoice
            ' Code = the document's id.
            Insert($"INSERT INTO [{lines}] (Item, Quantity, [Taxable Values], [Invoice Code], [Company Code]) VALUES (@p0, 3, 45, @p1, @c)", item.ToString(), doc.ToString())
            ' For example "Email Sales ItemWise Report", with the text "Quantity sold till [Today
            ' Date]: [Qty]".
            WriteTemplate(New List(Of String), "Email " & template & " Report", "Quantity sold till [Today Date]: ", "Qty")
            Ui.Get(Function()
                       Dim pdf As New MemoryStream()
                       ' The report type is looked up by name in the program's assembly, built
                       ' with (company, from, to), and exported into the MemoryStream.
                       CType(Activator.CreateInstance(GetType(Startup).Assembly.GetType("LanroVel." & report), _CompanyCode, day, day), DevExpress.XtraReports.UI.XtraReport).ExportToPdf(pdf)
                       ' The stream is rewound to 0 after the export, so whatever reads it next
                       ' starts at the PDF's first byte instead of its end.
                       pdf.Seek(0, SeekOrigin.Begin)
                       ' The form is built by name with (company, from, to, mode, stream), and
                       ' Activator picks the constructor that matches these argument types.
                       Return Child(Activator.CreateInstance(GetType(Startup).Assembly.GetType("LanroVel." & form), _CompanyCode, day, day, NotifyMode.Email, pdf), False)
                   End Function)
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1.eml")))
            Assert.Contains("X-Envelope-To: owner@example.com", File.ReadAllText(Path.Combine(mail.Folder, "1.eml")))
            Assert.Contains("Subject: " & subject & ": " & _CompayName, File.ReadAllText(Path.Combine(mail.Folder, "1.eml")))
            ' [Today Date] expands to the current date in dd MMM yyyy form, not to the report's
            ' day, and [Qty] to 3.
            Assert.Contains("Quantity sold till " & Date.Now.ToString("dd MMM yyyy") & ": 3", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
            ' The attachment is named with today's date in dd MMM yy form, whatever day the report
            ' covers.
            Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(mail.Folder, "1", Date.Today.ToString("dd MMM yy") & ".pdf")))
        End Using
    End Sub

    ' A date-wise report's mailed IGST total is the sum of its lines' IGST, not of their CGST.
    <Theory>
    <InlineData("frmSalesDatewiseReport", "Sales DateWise", "Sale Invoice", "Sale Invoice Item List")>
    <InlineData("frmSalesReturnDatewiseReport", "Sales Return DateWise", "Sale_Invoice_Return", "Sale_Invoice_ReturnList")>
    Public Sub DateWiseReportMailsItsIgstTotal(form As String, template As String, document As String, lines As String)
        ' Twenty days back keeps these rows away from the days 1 to 9 used by
        ' PeriodReportIsMailed.
        Dim day = Date.Today.AddDays(-20)
        Using mail = StartMailServer("shop@example.com", "secret")
            SaveMailSettings("localhost", "shop@example.com", "secret")
            SetCompany("Alert_Email", "owner@example.com")
            Dim doc = Insert($"INSERT INTO [{document}] ([Invoice ID], [Invoice Date], [Company Code]) VALUES ('D-20', @p0, @c)", day)
            ' Example: one line with IGST 7 and CGST 2; the body must show 7, so a total taken
            ' over the CGST column (2) fails.
            Insert($"INSERT INTO [{lines}] (Quantity, [IGST Amt.], [CGST Amt.], [Invoice Code], [Company Code]) VALUES (1, 7, 2, @p0, @c)", doc.ToString())
            WriteTemplate(New List(Of String), "Email " & template & " Report", "IGST: ", "TotIGST")
            ' A minimal "%PDF-1.4" stream replaces an exported report, since only the body is
            ' checked.
            Ui.Get(Function() Child(Activator.CreateInstance(GetType(Startup).Assembly.GetType("LanroVel." & form), _CompanyCode, day, day, NotifyMode.Email, New MemoryStream(Text.Encoding.ASCII.GetBytes("%PDF-1.4"))), False))
            ' The wait is on body.txt because that is the file the assertion reads.
            WaitUntil(Function() File.Exists(Path.Combine(mail.Folder, "1", "body.txt")))
            Assert.Contains("IGST: 7", File.ReadAllText(Path.Combine(mail.Folder, "1", "body.txt")))
        End Using
    End Sub

    ' A report mail that fails (here its template is missing) shows the error and closes its window.
    <Fact>
    Public Sub FailedReportMailShowsTheErrorAndCloses()
        ' Work holds no EMAIL folder, so the report's template cannot be found from here.
        Environment.CurrentDirectory = Work
        Ui.MessageAnswer = DialogResult.Cancel
        Ui.Get(Function() Child(New frmPurchaseItemwiseReport(_CompanyCode, Date.Today, Date.Today, NotifyMode.Email, New MemoryStream()), False))
        ' Asserted straight after the form is shown, without WaitUntil.
        Assert.Contains("We encounter an error! Please send us report now!", Ui.Messages)
    End Sub

    ' The API setting form logs in to the Recharge Grid and keeps the account in the registry.
    <Fact>
    Public Sub RechargeGridLogInKeepsTheAccount()
        ' The RechargeGrid process writes grid.log in Work, and the waits below read it.
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        ' Arguments: the port, the account shop1 with the key KEY-1, and the log path.
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            LogIn(port, "KEY-1")
            ' File.Exists comes first so ReadAllText is not called before the log exists;
            ' RECHARGE_RESPONSE in the log ends the wait.
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RECHARGE_RESPONSE"))
            Assert.Contains("Login accepted for shop1", File.ReadAllText(log))
            ' The URL is kept as host:port with no scheme, just as typed into txtRgOffUrl.
            Assert.Equal($"127.0.0.1:{port}", getreg(_ProductName, "regURL"))
            Assert.Equal("KEY-1", getreg(_ProductName, "regAPIKey"))
        End Using
    End Sub

    ' A wrong key is refused by the server and the account is not kept.
    <Fact>
    Public Sub RechargeGridRefusesAWrongKey()
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            ' The key is cleared first, so an empty value afterwards shows the wrong key was not
            ' kept, whatever an earlier test left.
            Ui.Do(Sub() setreg(_ProductName, "regAPIKey", ""))
            LogIn(port, "WRONG")
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RECHARGE_RESPONSE"))
            Assert.Contains("Login refused for shop1", File.ReadAllText(log))
            Assert.Equal("", getreg(_ProductName, "regAPIKey"))
        End Using
    End Sub

    ' The main window's "Start Link" logs in with the kept account, keeps the link started for the next start and
    ' enables "Stop Link", which stops it.
    <Fact>
    Public Sub RechargeGridLinkStartsAndStops()
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            Dim main = Ui.Get(Function() LanroVel.My.MyProject.Forms.Startup)
            Ui.Do(Sub()
                      ' The account is written straight to the registry, which is where Start Link
                      ' reads it from.
                      setreg(_ProductName, "regURL", $"127.0.0.1:{port}") : setreg(_ProductName, "RegUserName", "shop1") : setreg(_ProductName, "regAPIKey", "KEY-1")
                      EditorsTests.ClickItem(main.btnRGStart)
                  End Sub)
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("Login accepted for shop1"))
            ' RegStart set to "1" is the value kept for the next start.
            Assert.Equal("1", getreg(_ProductName, "RegStart"))
            ' Both buttons are read in one call so the pair is seen in a single state.
            Assert.True(Ui.Get(Function() main.btnRGStop.Enabled AndAlso Not main.btnRGStart.Enabled))
            Ui.Do(Sub() EditorsTests.ClickItem(main.btnRGStop))
            ' The log's Disconnected line is awaited before checking that RegStart went back to
            ' "0".
            WaitUntil(Function() File.ReadAllText(log).Contains("Disconnected"))
            Assert.Equal("0", getreg(_ProductName, "RegStart"))
        End Using
    End Sub

    ' "Start Link" while the API setting form's link is open closes that link before opening its own.
    <Fact>
    Public Sub RechargeGridLinkStartClosesTheOpenLink()
        Dim log = Path.Combine(Work, "grid.log")
        Dim port = Hosts.FreePort()
        Using grid = Hosts.Start("dotnet", $"""{StandIn("RechargeGrid")}"" {port} shop1 KEY-1 ""{log}""")
            Hosts.WaitForPort(port)
            ' LogIn does not dispose its frmMain, so that form's link is still open when Start
            ' Link is pressed.
            LogIn(port, "KEY-1")
            WaitUntil(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RECHARGE_RESPONSE"))
            Dim main = Ui.Get(Function() LanroVel.My.MyProject.Forms.Startup)
            Ui.Do(Sub() EditorsTests.ClickItem(main.btnRGStart))
            ' Disconnected here comes from the form's link being closed; this wait allows 20
            ' seconds.
            WaitUntil(Function() File.ReadAllText(log).Contains("Disconnected"), 20)
            ' Stop Link closes the link Start Link opened, so it does not outlive the test.
            Ui.Do(Sub() EditorsTests.ClickItem(main.btnRGStop))
        End Using
    End Sub

    ' The connection log shows what the Recharge Grid link wrote, newest first.
    <Fact>
    Public Sub RechargeGridLogIsShown()
        ' Nothing is started on this port, so the connect attempt fails.
        Dim port = Hosts.FreePort()
        ' Cleared so that the text waited for can only come from this attempt.
        RgOffline_Log = ""
        Ui.Do(Sub()
                  ' This form is disposed at the end of its Using, unlike the one in LogIn.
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
        ' The newest entry, this failure, comes first in the shown text, followed by "-->".
        Assert.StartsWith("Unable to Connect to Recharge Grid-->", shown)
    End Sub

    Private Sub LogIn(port As Integer, key As String)
        Ui.Do(Sub()
                  ' Not in a Using, so the form and the link it starts stay alive after this call.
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
    Friend Shared Function StandIn(name As String) As String
        ' Five levels up from the test output folder is the repository root, under which the
        ' stubs\<name> projects sit.
        Dim repo = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
        Dim dll = Path.Combine(repo, "stubs", name, "bin", "Debug", "net10.0", name & ".dll")
        ' The project is built only when its dll is missing, so later runs reuse the built
        ' assembly.
        If Not File.Exists(dll) Then
            Using p = Process.Start(New ProcessStartInfo("dotnet", $"build ""{Path.Combine(repo, "stubs", name)}"" -v q -nologo") With {.UseShellExecute = False})
                ' Waits at most 180000 ms, three minutes, for the build.
                p.WaitForExit(180000)
            End Using
        End If
        Return dll
    End Function

    Private Shared Sub WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 60)
        ' The deadline is fixed once at the start; the default is 60 seconds.
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            ' The condition is tested before the deadline, so one that is already true returns at
            ' once, even with 0 seconds.
            If DateTime.Now > until Then Throw New TimeoutException("the condition was not met in " & seconds & " s")
            ' Polled every 100 ms, about 600 checks in the default 60 seconds.
            Threading.Thread.Sleep(100)
        End While
    End Sub

    ' Writes a template through the program's editor: text, then a field picked from the list.
    Private Shared Sub WriteTemplate(fields As List(Of String), title As String, text As String, field As String)
        ' The caller's list is changed in place when the field is missing, so the editor's list
        ' holds the field to pick.
        If Not fields.Contains(field) Then fields.Add(field)
        Ui.Do(Sub()
                  ' Email_WorkShop can be held in an SMS_WorkShop variable, so one Using serves
                  ' both; the "Email" prefix of the title chooses which editor opens.
                  Using w As SMS_WorkShop = If(title.StartsWith("Email"), New Email_WorkShop(fields, title), New SMS_WorkShop(fields, title))
                      w.Show()
                      w.RichEditControl1.Document.Text = text
                      ' The caret is placed at the end of the text with no selection, so the field
                      ' goes in after the typed text.
                      w.RichEditControl1.Select(text.Length, 0)
                      w.ListBoxControl1.SelectedItem = field
                      ' OnDoubleClick is protected on Control, so it is invoked by reflection with
                      ' NonPublic and Instance; this is what puts [field] at the caret, as
                      ' TemplateIsWrittenWithTheNotifyFormsFields reads back.
                      GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.ListBoxControl1, {EventArgs.Empty})
                      ' SimpleButton1 saves the template, which is read back later as
                      ' SMS\<title>.rtf or EMAIL\<title>.rtf.
                      w.SimpleButton1.PerformClick()
                  End Using
              End Sub)
    End Sub

    ''' <summary>
    ''' Goes through Email_Manager as a user would; the display name is always "My Shop".
    ''' </summary>
    Private Sub SaveMailSettings(host As String, from As String, password As String)
        Ui.Do(Sub()
                  Using f As New Email_Manager()
                      f.Show()
                      ' Typed field by field: leaving a field gives its value to the company row.
                      For Each entry In {(f.EmailHostTextEdit, host), (f.FromTextEdit, from), (f.EmailPasswordTextEdit, password), (f.EmailDisplayNameTextEdit, "My Shop")}
                          f.ActiveControl = entry.Item1
                          entry.Item1.EditValue = entry.Item2
                      Next
                      ' Moving focus to the button makes the last field, the display name, lose
                      ' focus too before the click.
                      f.ActiveControl = f.SimpleButton1
                      f.SimpleButton1.PerformClick()
                  End Using
              End Sub)
    End Sub

    Private Sub SetCompany(column As String, value As String)
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            ' A column name cannot be a parameter, so it is put in brackets in the text, while the
            ' value and the company id go in as parameters.
            Dim cmd As New SqlClient.SqlCommand($"UPDATE Company SET [{column}] = @v WHERE id = @id", c)
            cmd.Parameters.AddWithValue("@v", value)
            cmd.Parameters.AddWithValue("@id", _CompanyCode)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function NewBusiness(mobile As String, email As String) As Integer
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            ' Name and user name share @n and State is fixed; SCOPE_IDENTITY in the same batch
            ' gives the new row's identity, cast to int.
            Dim b As New SqlClient.SqlCommand("INSERT INTO Business ([Business Name], [User Name], Mobile, [Email ID], State, [Company Code]) VALUES (@n, @n, @m, @e, 'Delhi', @c); SELECT CAST(SCOPE_IDENTITY() AS int)", c)
            b.Parameters.AddWithValue("@n", "Ravi Traders")
            b.Parameters.AddWithValue("@m", mobile)
            b.Parameters.AddWithValue("@e", email)
            b.Parameters.AddWithValue("@c", _CompanyCode)
            Return CInt(b.ExecuteScalar())
        End Using
    End Function

    ' Inserts a row (@d today, @c the company, @p0, @p1... the given values) and gives its id.
    Private Function Insert(sql As String, ParamArray values() As Object) As Integer
        Using c As New SqlClient.SqlConnection(Db.ConnectionString)
            c.Open()
            Dim s As New SqlClient.SqlCommand(sql & "; SELECT CAST(SCOPE_IDENTITY() AS int)", c)
            ' @d and @c are always added, whether or not sql uses them.
            s.Parameters.AddWithValue("@d", Date.Today)
            For i = 0 To values.Length - 1
                ' The values become @p0, @p1 and so on in order of position.
                s.Parameters.AddWithValue("@p" & i, values(i))
            Next
            s.Parameters.AddWithValue("@c", _CompanyCode)
            ' ExecuteScalar returns the identity from the appended SELECT.
            Return CInt(s.ExecuteScalar())
        End Using
    End Function

    Private Function NewSaleInvoice(mobile As String, email As String) As Integer
        ' The business id goes into [Business Name] as @p0; INV-7 and 1250.5 are fixed, so each
        ' invoice made here looks the same and each test finds its own by id.
        Return Insert("INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Business Name], [Company Code], [Grand Total]) VALUES ('INV-7', @d, @p0, @c, 1250.5)", NewBusiness(mobile, email))
    End Function

    ' The mail stand-in on port 587 (the port every sender of the program uses), its CA trusted by
    ' Mono for this account; one certificate is kept between runs.
    Private Function StartMailServer(user As String, password As String) As MailHost
        ' A fresh folder makes the server's first received message 1.eml.
        Dim folder = Directory.CreateDirectory(Path.Combine(Work, "mail" & Guid.NewGuid().ToString("N"))).FullName
        ' keep is a fixed folder in the temp path, shared across runs, that holds the certificate
        ' files.
        Dim keep = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "lanrovel-mail-ca")).FullName
        Dim known = File.Exists(Path.Combine(keep, "server.pfx"))
        ' On later runs the kept pfx and CA are copied into the folder before the server starts,
        ' so it uses them.
        If known Then
            File.Copy(Path.Combine(keep, "server.pfx"), Path.Combine(folder, "server.pfx"))
            File.Copy(Path.Combine(keep, "ca.pem"), Path.Combine(folder, "ca.pem"))
        End If
        ' Port 587 is fixed, so only one mail server can listen at a time; MailHost.Dispose waits
        ' until the port is free for the next one.
        Dim server = Hosts.Start("dotnet", $"""{StandIn("MailServer")}"" 587 {user} {password} ""{folder}""")
        Hosts.WaitForPort(587)
        ' On the first run the files found in the server's folder are copied to keep once the port
        ' is open.
        If Not known Then
            File.Copy(Path.Combine(folder, "server.pfx"), Path.Combine(keep, "server.pfx"))
            File.Copy(Path.Combine(folder, "ca.pem"), Path.Combine(keep, "ca.pem"))
        End If
        ' trusted in this user's store also where the kept CA was made under another home
        Using p = Process.Start(New ProcessStartInfo("cert-sync", $"--user ""{Path.Combine(keep, "ca.pem")}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Standard output is read to its end before waiting, so a full output pipe cannot
            ' stall cert-sync.
            p.StandardOutput.ReadToEnd()
            ' Waits at most 60 seconds for the import.
            p.WaitForExit(60000)
        End Using
        Return New MailHost With {.Server = server, .Folder = folder}
    End Function

    ''' <summary>
    ''' Holds a started process and its folder for the Using blocks in the tests, which dispose both
    ''' at the end.
    ''' </summary>
    Private Class MailHost
        Implements IDisposable
        Public Server As Hosts
        Public Folder As String

        Public Sub Dispose() Implements IDisposable.Dispose
            Server.Dispose()
            ' The next test's server gets port 587 only once this one has let it go.
            WaitUntil(Function()
                          Try
                              ' Connecting succeeds while something still listens on 587, which
                              ' returns False and keeps the wait going; the SocketException of a
                              ' refused connection ends it.
                              Using c As New Net.Sockets.TcpClient("127.0.0.1", 587)
                              End Using
                              Return False
                          Catch ex As Net.Sockets.SocketException
                              Return True
                          End Try
                      End Function)
        End Sub
    End Class
End Class
