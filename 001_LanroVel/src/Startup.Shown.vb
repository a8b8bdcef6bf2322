' Runs the start-up sequence of the main ribbon window once it is first shown. It picks a database
' role from registry values, points the settings at a LocalDB database file beside the
' application, and optionally opens a WebSocket link. It then shows a series of modal dialogs, and
' the value the mode dialog leaves in ManagementState chooses the path. Three modes hide this
' window behind their own modal handler form; every other mode keeps this window and trims its
' ribbon. Company details are copied from the database into shared globals before those later
' forms run, and any exception ends in one log append, exiting the program when the window is
' hidden.
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.TextEdit
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.SpellChecker.NativeVerbs
Imports DevExpress.XtraSpellChecker.Forms
Imports DevExpress.XtraBars
Imports System.Data.Common
Imports DevExpress.Charts.Model
Imports DevExpress.XtraSpellChecker
Imports System.Linq
Imports System.ServiceModel
Imports System.Management
Imports System.Net.NetworkInformation
Imports DevExpress.XtraEditors
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.JsonConvert
Imports System.Threading
Imports DevExpress.XtraBars.Navigation
Imports Workstation
Imports DevExpress.XtraSplashScreen
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Every dialog here opens after the window has been shown. A non-Yes answer calls
    ''' Application.Exit and then Exit Try. Application.Exit only asks the message loops to close
    ''' and returns, so Exit Try is what skips the remaining steps, jumping past the Catch to the
    ''' end of the method.
    ''' </summary>
    Private Sub Startup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' The default role is OnlyForMyPC, and each of the three registry checks below can
            ' overwrite it, so the last one to match wins. For example, if values exist for
            ' OnlyForLocalPC and OnlyForMasterPC the result is OnlyForMasterPC, and if the
            ' OnlyForMyPC value also exists it ends as OnlyForMyPC.
            Dim roleMode As RolemodeDB = RolemodeDB.OnlyForMyPC

            ' Each role is stored under the same HKEY_CURRENT_USER key as a value named after the
            ' enum member. A missing value yields the empty-string default, so a role counts only
            ' when its value is present and non-empty.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForLocalPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForLocalPC.ToString(), "") <> Nothing Then
                roleMode = RolemodeDB.OnlyForLocalPC
            End If

            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMasterPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMasterPC.ToString(), "") <> Nothing Then
                roleMode = RolemodeDB.OnlyForMasterPC
            End If

            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMyPC.ToString(), "") <> "" And My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Brasatix Software System", RolemodeDB.OnlyForMyPC.ToString(), "") <> Nothing Then
                roleMode = RolemodeDB.OnlyForMyPC
            End If
            ' Trims the build output folder off the start-up path, so running from bin\x86\Release
            ' and running from the install folder both find the same DATA folder. For example,
            ' X:\App\bin\x86\Release becomes X:\App, and the database is
            ' X:\App\DATA\Restaurant_POS.mdf; a path without that segment is used unchanged.
            Dim DirectoryPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")

            ' The settings entry and GblConectionString receive identical text. Code reading
            ' either one reaches the same attached LocalDB file with Windows authentication and a
            ' 30-second connect timeout.
            My.Settings("DrateNex_OfficeConnectionString") = String.Format("Data Source=(LocalDB)\v11.0;AttachDbFilename=" & DirectoryPath & "\DATA\Restaurant_POS.mdf;Integrated Security=True;Connect Timeout=30")
            GblConectionString = String.Format("Data Source=(LocalDB)\v11.0;AttachDbFilename=" & DirectoryPath & "\DATA\Restaurant_POS.mdf;Integrated Security=True;Connect Timeout=30")

            ' For the local and master roles, the connection dialog must answer Yes before
            ' anything else runs. The default OnlyForMyPC role skips it and keeps the LocalDB
            ' string just built.
            If roleMode <> RolemodeDB.OnlyForMyPC Then
                If Child(frmConnectionAdmine, False) <> DialogResult.Yes Then
                    Application.Exit()
                    Exit Try
                End If
            End If
            If getreg(_ProductName, "RegStart") = "1" Then
                Try
                    GblURL = getreg(_ProductName, "regURL")
                    Rg_Offline_WebSoc = New WebSocket("ws://" & GblURL & "/wsclient")
                    If Rg_Offline_WebSoc.State = WebSocketState.Open Then
                        Rg_Offline_WebSoc.Close()
                    End If
                    ' Both timestamps are set to the same moment before the socket opens, so the
                    ' ping and pong times start level for whatever compares them later.
                    PingTime = DateTime.Now
                    PongTime = DateTime.Now
                    ' Handlers are attached before Open so the Opened, MessageReceived and Error
                    ' events raised by the connection attempt reach them. The outcome of the
                    ' attempt arrives through those handlers.
                    AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
                    AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
                    AddHandler Rg_Offline_WebSoc.[Error], AddressOf RgOffline_WebSocError
                    Rg_Offline_WebSoc.Open()

                    ' The start and stop buttons flip only when every earlier step in this block
                    ' succeeded. An exception anywhere here is swallowed by the empty Catch, which
                    ' leaves the buttons as they were and lets start-up continue.
                    btnRGStart.Enabled = False
                    btnRGStop.Enabled = True
                Catch ex As Exception
                End Try
            End If

            RibbonClass.FireUpdateDatabaseQuery()

            ' The welcome dialog appears at each start until the product's welcome registry value
            ' reads "ok".
            If getreg(_ProductName, "welcome") <> "ok" Then

                Child(frmWelcome, False)

            End If
            ' The what's-new dialog appears whenever the stored whatsnew value differs from
            ' _verson, including when no value was ever stored.
            If getreg(_ProductName, "whatsnew") <> _verson Then

                Child(frmWhats_New, False)

            End If

            ' ManagementState is preset to "M" before the mode dialog opens, so "M" is the mode
            ' used if SelectMode leaves it untouched. The value after the dialog picks the branch
            ' below: "P", "K" and "C" each hand control to a handler form, and every other value
            ' keeps this window.
            ManagementState = "M"

            Child(New SelectMode, False)

            ' In mode P this window is hidden and the handler form is created, then activation and
            ' licence set-up run and the company is resolved. After the data backup dialog, only a
            ' Yes from the handler makes this window visible again, with two ribbon groups hidden;
            ' any other answer exits.
            If ManagementState = "P" Then


                Me.Visible = False

                Dim frmHandler As New frmHandler
                XtraClasses.Activation()
                Dim lic1 As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                ' With exactly one available company, it is resolved automatically from the
                ' database. With zero or several, the Select_Company dialog is shown instead and
                ' must return Yes.
                Dim companycount As Integer = _availablecompany.Count
                Dim DB As New DataClasses1DataContext

                If companycount = 1 Then

                    Dim AvailabelCom As New AllowUserForCompany
                    ' _UserName is converted to an integer user id, and a non-numeric value throws
                    ' here into the outer Catch. Only the first matching permission row is used,
                    ' so a user listed for several companies gets whichever row the query returns
                    ' first.
                    AvailabelCom = (From i In DB.AllowUserForCompanies Where i.UserName = Convert.ToInt32(_UserName)).FirstOrDefault

                    Dim com As New Company

                    ' If no permission row or no company row is found, the company globals keep
                    ' whatever values they already held; nothing is cleared.
                    If (AvailabelCom IsNot Nothing) Then

                        Dim Cid As Integer = AvailabelCom.Company

                        com = (From i In DB.Companies Where i.id = Convert.ToInt32(Cid)).FirstOrDefault

                        If (com IsNot Nothing) Then
                            ' These globals hand off the company name, document prefixes, invoice
                            ' length, tax number, and mail and SMS settings to the forms shown
                            ' afterwards.
                            _CompayName = com.CompanyName
                            _CompanyCode = com.id
                            _CompanyAddress = com.CompanyAddress
                            _InvoiceLength = com.Invoice_Length
                            _NewExpensePrefix = com.Expense_Prefix
                            _NewReceiptPrefix = com.New_Receipt_Prefix
                            _NewSalePrefix = com.New_Sale_Prefix
                            _DeliveryChallanPrefix = com.DelivryChallan_Perfix
                            _QTPrefix = com.Qt_Perfix
                            _CompanyState = com.CompanyState
                            _CompanyGSTTin = com.Company_GST_Tin
                            ' A failure reading the company date is absorbed and leaves
                            ' _Companyregisterdate as Nothing instead of aborting start-up.
                            Try
                                _Companyregisterdate = com.date
                            Catch ex As Exception
                                _Companyregisterdate = Nothing
                            End Try

                            ' Convert.ToBoolean turns a null column into False, so a missing flag
                            ' and an explicit False both store False; only a true flag copies the
                            ' column value.
                            If Convert.ToBoolean(com.SendInvoiceCopyToMe) = True Then
                                _SendInvoiceCopyToMe = com.SendInvoiceCopyToMe
                            Else
                                _SendInvoiceCopyToMe = False
                            End If

                            _EmailHost = com.EmailHost
                            _EmailDisplayName = com.EmailDisplayName
                            _EmailPassword = com.EmailPassword
                            _From = com.From
                            _SMSAPI = com.SMSURL
                            _SMSRESPONSE = com.SMSResponse
                        End If
                    End If

                Else
                    If Child(Select_Company, False) <> DialogResult.Yes Then
                        Application.Exit()
                        Exit Try
                    End If
                End If

                ' Only modes P and M run the data backup dialog. It runs after the company is
                ' settled, and its answer is not checked.
                Child(New FrmDatabackup, False)

                ' ShowDialog blocks until the handler form closes, and its DialogResult alone
                ' decides whether the program continues with this window shown or exits.
                If (frmHandler.ShowDialog() = DialogResult.Yes) Then

                    Visible = True

                    RibbonPageGroup1.Visible = False
                    RibbonPageGroupInfo.Visible = False
                Else
                    Application.Exit()
                End If

            ElseIf ManagementState = "K" Then

                ' Mode K follows the same sequence as mode P with frmHandlerKot as the handler,
                ' but without the data backup dialog.
                Me.Visible = False
                Dim frmHandler As New frmHandlerKot
                XtraClasses.Activation()
                Dim lic2 As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                Dim companycount As Integer = _availablecompany.Count
                Dim DB As New DataClasses1DataContext

                If companycount = 1 Then

                    Dim AvailabelCom As New AllowUserForCompany
                    ' This is the same lookup as in mode P, so a non-numeric _UserName again
                    ' throws into the outer Catch.
                    AvailabelCom = (From i In DB.AllowUserForCompanies Where i.UserName = Convert.ToInt32(_UserName)).FirstOrDefault

                    Dim com As New Company

                    If (AvailabelCom IsNot Nothing) Then

                        Dim Cid As Integer = AvailabelCom.Company

                        com = (From i In DB.Companies Where i.id = Convert.ToInt32(Cid)).FirstOrDefault

                        If (com IsNot Nothing) Then
                            _CompayName = com.CompanyName
                            _CompanyCode = com.id
                            _CompanyAddress = com.CompanyAddress
                            _InvoiceLength = com.Invoice_Length
                            _NewExpensePrefix = com.Expense_Prefix
                            _NewReceiptPrefix = com.New_Receipt_Prefix
                            _NewSalePrefix = com.New_Sale_Prefix
                            _DeliveryChallanPrefix = com.DelivryChallan_Perfix
                            _QTPrefix = com.Qt_Perfix
                            _CompanyState = com.CompanyState
                            _CompanyGSTTin = com.Company_GST_Tin
                            Try
                                _Companyregisterdate = com.date
                            Catch ex As Exception
                                _Companyregisterdate = Nothing
                            End Try

                            If Convert.ToBoolean(com.SendInvoiceCopyToMe) = True Then
                                _SendInvoiceCopyToMe = com.SendInvoiceCopyToMe
                            Else
                                _SendInvoiceCopyToMe = False
                            End If

                            _EmailHost = com.EmailHost
                            _EmailDisplayName = com.EmailDisplayName
                            _EmailPassword = com.EmailPassword
                            _From = com.From
                            _SMSAPI = com.SMSURL
                            _SMSRESPONSE = com.SMSResponse
                        End If
                    End If

                Else
                    If Child(Select_Company, False) <> DialogResult.Yes Then
                        Application.Exit()
                        Exit Try
                    End If
                End If

                ' Yes shows this window again with the same two groups hidden as in mode P; any
                ' other answer exits.
                If (frmHandler.ShowDialog() = DialogResult.Yes) Then

                    Visible = True

                    RibbonPageGroup1.Visible = False
                    RibbonPageGroupInfo.Visible = False
                Else
                    Application.Exit()
                End If

            ElseIf ManagementState = "C" Then

                ' Mode C repeats mode K with frmHandlerCaptain as the handler form.
                Me.Visible = False
                Dim frmHandler As New frmHandlerCaptain()
                XtraClasses.Activation()
                Dim lic3 As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                Dim companycount As Integer = _availablecompany.Count
                Dim DB As New DataClasses1DataContext

                If companycount = 1 Then

                    Dim AvailabelCom As New AllowUserForCompany
                    AvailabelCom = (From i In DB.AllowUserForCompanies Where i.UserName = Convert.ToInt32(_UserName)).FirstOrDefault

                    Dim com As New Company

                    If (AvailabelCom IsNot Nothing) Then

                        Dim Cid As Integer = AvailabelCom.Company

                        com = (From i In DB.Companies Where i.id = Convert.ToInt32(Cid)).FirstOrDefault

                        If (com IsNot Nothing) Then
                            _CompayName = com.CompanyName
                            _CompanyCode = com.id
                            _CompanyAddress = com.CompanyAddress
                            _InvoiceLength = com.Invoice_Length
                            _NewExpensePrefix = com.Expense_Prefix
                            _NewReceiptPrefix = com.New_Receipt_Prefix
                            _NewSalePrefix = com.New_Sale_Prefix
                            _DeliveryChallanPrefix = com.DelivryChallan_Perfix
                            _QTPrefix = com.Qt_Perfix
                            _CompanyState = com.CompanyState
                            _CompanyGSTTin = com.Company_GST_Tin
                            Try
                                _Companyregisterdate = com.date
                            Catch ex As Exception
                                _Companyregisterdate = Nothing
                            End Try

                            If Convert.ToBoolean(com.SendInvoiceCopyToMe) = True Then
                                _SendInvoiceCopyToMe = com.SendInvoiceCopyToMe
                            Else
                                _SendInvoiceCopyToMe = False
                            End If

                            _EmailHost = com.EmailHost
                            _EmailDisplayName = com.EmailDisplayName
                            _EmailPassword = com.EmailPassword
                            _From = com.From
                            _SMSAPI = com.SMSURL
                            _SMSRESPONSE = com.SMSResponse
                        End If
                    End If

                Else
                    If Child(Select_Company, False) <> DialogResult.Yes Then
                        Application.Exit()
                        Exit Try
                    End If
                End If

                If (frmHandler.ShowDialog() = DialogResult.Yes) Then

                    Visible = True

                    RibbonPageGroup1.Visible = False
                    RibbonPageGroupInfo.Visible = False
                Else
                    Application.Exit()
                End If

            Else


                ' Every mode that keeps this window, whether "A", "M" or any other value, runs
                ' activation and licence set-up here. Only "A" and "M" then reshape the ribbon.
                XtraClasses.Activation()
                Dim lic As New Workstation.LicenseManagement("Speech1", _ProductName, 15)

                ' In mode A, the backstage view becomes the application button's drop-down with
                ' its first tab selected. An Info control is placed at its top-left corner, and
                ' the pages and groups listed below are hidden.
                If ManagementState = "A" Then

                    'Account
                    lblCounter.Text = GblCounterName

                    Me.RibbonControl1.ApplicationButtonDropDownControl = BackStage_View.BackstageViewControl1
                    BackStage_View.BackstageViewControl1.SelectedTab = BackStage_View.BackstageViewTabItem1

                    Dim Userinfo As New Info
                    Userinfo.Top = 0
                    Userinfo.Left = 0
                    BackStage_View.BackstageViewClientControl1.Controls.Add(Userinfo)

                    RibbonPage1.Visible = False
                    RibbonPage2.Visible = False
                    RibbonPageGroup4.Visible = False
                    RibbonPageGroup2.Visible = False
                    RibbonPageGroup7.Visible = False
                    RibbonPageGroup8.Visible = False
                    RibbonPageGroup6.Visible = False
                    RibbonPageGroup5.Visible = False
                    RibbonPageGroup3.Visible = False
                    RibbonPageGroup15.Visible = False

                ElseIf ManagementState = "M" Then

                    ' Mode M resolves the company the same way as the handler modes. Val turns Cid
                    ' into a Double, which still compares equal to the integer id.
                    lblCounter.Text = GblCounterName

                    Dim companycount As Integer = _availablecompany.Count
                    Dim DB As New DataClasses1DataContext

                    If companycount = 1 Then

                        Dim AvailabelCom As New AllowUserForCompany
                        AvailabelCom = (From i In DB.AllowUserForCompanies Where i.UserName = Convert.ToInt32(_UserName)).FirstOrDefault

                        Dim com As New Company

                        If (AvailabelCom IsNot Nothing) Then

                            Dim Cid As Integer = AvailabelCom.Company

                            com = (From i In DB.Companies Where i.id = Val(Cid)).FirstOrDefault

                            If (com IsNot Nothing) Then
                                _CompayName = com.CompanyName
                                _CompanyCode = com.id
                                _CompanyAddress = com.CompanyAddress
                                _InvoiceLength = com.Invoice_Length
                                _NewExpensePrefix = com.Expense_Prefix
                                _NewReceiptPrefix = com.New_Receipt_Prefix
                                _NewSalePrefix = com.New_Sale_Prefix
                                _DeliveryChallanPrefix = com.DelivryChallan_Perfix
                                _QTPrefix = com.Qt_Perfix
                                _CompanyState = com.CompanyState
                                _CompanyGSTTin = com.Company_GST_Tin
                                Try
                                    _Companyregisterdate = com.date
                                Catch ex As Exception
                                    _Companyregisterdate = Nothing
                                End Try

                                If Convert.ToBoolean(com.SendInvoiceCopyToMe) = True Then
                                    _SendInvoiceCopyToMe = com.SendInvoiceCopyToMe
                                Else
                                    _SendInvoiceCopyToMe = False
                                End If

                                _EmailHost = com.EmailHost
                                _EmailDisplayName = com.EmailDisplayName
                                _EmailPassword = com.EmailPassword
                                _From = com.From
                                _SMSAPI = com.SMSURL
                                _SMSRESPONSE = com.SMSResponse
                            End If
                        End If

                    Else
                        If Child(Select_Company, False) <> DialogResult.Yes Then
                            Application.Exit()
                            Exit Try
                        End If
                    End If

                    Child(New FrmDatabackup, False)

                    Dim DB1 As New DataClasses1DataContext

                    Dim usr As New Logintable
                    ' The POS ribbon group stays visible only when the logged-in user's row has
                    ' IsPOS set to True. A missing user row, or IsPOS not True, hides it.
                    usr = (From i In DB1.Logintables Where i.id = Convert.ToInt32(_UserName) And i.IsPOS = True).FirstOrDefault

                    If usr Is Nothing Then

                        RibbonPageGroup5.Visible = False

                    End If
                    ' Group 1 and the Info group are hidden for mode M regardless of the user, as
                    ' in the handler modes.
                    RibbonPageGroup1.Visible = False
                    RibbonPageGroupInfo.Visible = False

                End If

                ' For every mode other than P, K and C, the window becomes visible here, even when
                ' the mode was neither "A" nor "M".
                Me.Visible = True

                showprogress()
                ItemAttension()

                ' aye runs on a thread-pool task that is not awaited, so Shown returns at once and
                ' an exception inside aye never reaches the Catch below.
                Dim CheckLicense As Task = Task.Run(AddressOf aye)

            End If
        Catch ex As Exception
            ' Any failure above lands here, and the form stays in whatever state it had reached,
            ' except that a form left hidden ends the program.
            ' Only the message and the tail of the stack trace from its last "c" onward are
            ' written.
            If Not Me.Visible Then
                Application.Exit()
            End If
            ' AppendAllText adds each entry to the end of the log and creates the file if needed,
            ' but it does not create the Setting folder.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
