Imports DevExpress.XtraBars
Imports System.Threading.Thread
Imports System.IO
Imports System.ServiceModel
Imports WebSocket4Net
Imports System.ComponentModel
Imports SuperSocket.ClientEngine
Imports Newtonsoft.Json

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Each handler in this file opens one screen in one of two ways: it passes a new form to Child
    ''' with False, or it swaps a new docked control into PanelControl1. A failure is appended to
    ''' Setting\log.txt under the application folder, except in the handlers whose Catch is empty.
    ''' </summary>
    Private Sub BarButtonItem235_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem235.ItemClick
        Try
            Child(New frmMultiPrice, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Multi Price Frm " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub BarButtonItem236_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem236.ItemClick
        Try
            ' Only the caption written to the log tells this failure apart from the business price
            ' list one below.
            Child(New FrmBusiness_CatAssignPriceList, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Business Category Price list " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem237_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem237.ItemClick
        Try
            Child(New FrmBusinessAssignPriceList, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Business Price list " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem238_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem238.ItemClick
        Try
            ' The panel is captured before it is cleared, so the transition runs from the screen
            ' that was showing to the ledger report.
            TransitionManager1.StartTransition(PanelControl1)
            ' Clear then Add leaves the new report as the panel's only control after a successful
            ' click, and every click builds a new instance rather than reusing one.
            PanelControl1.Controls.Clear()
            ' Docking with Fill makes the report take the whole panel and resize with it.
            PanelControl1.Controls.Add(New LedgerReport With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Ledger Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem239_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem239.ItemClick
        Try
            Child(New SalesMan_Master, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Salesman Master" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem240_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem240.ItemClick
        Try
            ' This uses the same capture, clear and add order as the ledger report button, so the
            ' transition starts from whatever screen was showing before.
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New SalesManWiseReport With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Salesman Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem241_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem241.ItemClick
        Try
            ' This uses the same three steps; a fresh item-wise report replaces the panel's
            ' content on every click.
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New SalesManItemWiseReport With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Salesman Item Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem242_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem242.ItemClick
        Try
            ' If the report's constructor throws here, the panel has already been captured but not
            ' yet cleared, so the previous screen stays visible.
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New DayEndProcessReport With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Day End Process Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem243_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem243.ItemClick
        Try
            ' The password form goes through Child like the master forms, not into the central
            ' panel.
            Child(New FrmAdjust_ChangePwd, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Change Password" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem244_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem244.ItemClick
        Try
            ' This follows the same panel swap as the other report buttons; the caption logged for
            ' it begins with a space.
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New DailyCashCounterReport_Manage With {.Dock = DockStyle.Fill})

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Daily Cash Counter Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem245_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem245.ItemClick
        Try
            ' The local is used only to pass the form to Child and is not touched after the call.
            Dim _FrmTableMaster = New FrmTableMaster()
            Child(_FrmTableMaster, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Table Mater Startup" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem246_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem246.ItemClick
        Try
            ' The caption logged for a failure here is the same one used by the table master
            ' button.
            Dim _FrmCaptainMaster = New FrmCaptainMaster()
            Child(_FrmCaptainMaster, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Table Mater Startup" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem247_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem247.ItemClick
        Try
            Dim _WaiterMaster = New Waiter_Master()
            Child(_WaiterMaster, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Table Mater Startup" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub


    Private Sub BarButtonItem248_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem248.ItemClick
        Try
            ' This failure is logged under the same caption as the table, captain and waiter
            ' buttons, so the caption alone does not show which button failed.
            Dim _FrmOrder_Type = New FrmOrder_Type()
            Child(_FrmOrder_Type, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Table Mater Startup" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem249_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem249.ItemClick
        ' The kitchen print form is built with the argument "Edit". The empty Catch swallows any
        ' failure, so nothing reaches log.txt.
        Try
            Dim _FrmKitchenPrint_Master = New FrmKitchenPrint_Master("Edit")
            Child(_FrmKitchenPrint_Master, False)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem250_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem250.ItemClick
        ' Like the kitchen print button, this handler has an empty Catch and leaves no log entry
        ' on failure.
        Try
            Dim _FrmTableCategory_Master = New FrmTableCategory_Master()
            Child(_FrmTableCategory_Master, False)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub BarButtonItem251_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem251.ItemClick
        Try
            ' This form is opened through Child; the log caption it uses on failure is "Backup
            ' Path Set".
            Dim _FrmBackupDatabase = New FrmBackupDatabase()
            Child(_FrmBackupDatabase, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Backup Path Set" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem252_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem252.ItemClick
        Try
            Dim _frmMain = New frmMain()
            Child(_frmMain, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Recharge Grid" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub btnRGStart_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRGStart.ItemClick
        Try
            ' The address is read from the registry on every click, so a changed regURL value
            ' takes effect the next time this button is pressed.
            GblURL = getreg(_ProductName, "regURL")

            ' An existing socket is closed only when its state is Open, and this happens before
            ' the field is pointed at the new socket.
            If Rg_Offline_WebSoc IsNot Nothing AndAlso Rg_Offline_WebSoc.State = WebSocketState.Open Then Rg_Offline_WebSoc.Close()
            Rg_Offline_WebSoc = New WebSocket("ws://" & GblURL & "/wsclient")
            ' Both connection flags are reset to False for the new socket.
            Rg_Offline_Connect = False
            Rg_Offline = False
            ' The ping and pong times start out equal, set to the moment this connection begins.
            PingTime = DateTime.Now
            PongTime = DateTime.Now

            ' The handlers are attached before Open because Open only starts the connection. The
            ' Opened event that sends the login must find its handler already in place.
            AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
            AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
            AddHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
            Rg_Offline_WebSoc.Open()
            ' Stored as the start reads it: the link is opened again at the next start.
            setreg(_ProductName, "RegStart", 1)
            ' The buttons swap only after Open and the registry write have both succeeded. Any
            ' exception jumps to the empty Catch and leaves both buttons as they were, with no log
            ' entry.
            btnRGStart.Enabled = False
            btnRGStop.Enabled = True

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This runs when the socket raises Opened and sends the login as the first message on the
    ''' connection.
    ''' </summary>
    Private Sub RgOffline_WebSocloggedIn(sender As Object, e As EventArgs)
        Try
            Dim messages As New ArrayList
            ' The third field carries the registry user name and API key joined by one comma, and
            ' the last field is "LOGIN". All other fields are empty strings.
            Dim loginMessage As New w(Of String, String, Object, String, String, String, String)("", "", getreg(_ProductName, "RegUserName") & "," & getreg(_ProductName, "regAPIKey"), "", "", "", "LOGIN")
            ' Wrapping the message in an ArrayList makes the serialized JSON an array holding a
            ' single element, not a bare object.
            messages.Add(loginMessage)


            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(messages))
        Catch ex As Exception
            ' Errors are prepended to RgOffline_Log, so the newest entry comes first. The
            ' separator is inserted after the entry, so it lands directly in front of it, with no
            ' line break between them.
            RgOffline_Log = RgOffline_Log.Insert(0, Now() & "Error IN UserOutWebSocLoggedIn :" & ex.Message & ex.StackTrace.ToString & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub

End Class
