' Ribbon click handlers on the main form that change what the user is working in. Most use one of
' two patterns: replace the view hosted in PanelControl1 with a new control docked to Fill after
' starting a transition, or hand a form to Child together with False. The alert and report
' designer handlers build a report form only to read the FieldName of each GridView1 column. They
' then dispose it and pass that name list to SMS_WorkShop or Email_WorkShop. The handlers from the
' SMS current-balance one onward append any exception to a log file under the startup folder,
' while a few others catch exceptions and drop them silently.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Shows Info using the panel-swap steps that the other panel handlers here repeat exactly:
    ''' start the transition, empty the panel, then add one control docked to Fill, so the panel
    ''' holds only the view just opened.
    ''' </summary>
    Private Sub BarButtonItem178_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem178.ItemClick
        ' Started while the previous view is still in the panel, so the transition begins from
        ' what the user currently sees; calling it after Clear would start from an empty panel.
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        ' Dock Fill makes the new view take the panel's whole client area, which is possible
        ' because Clear left it as the only child.
        PanelControl1.Controls.Add(New Info With {.Dock = DockStyle.Fill})
    End Sub

    ''' <summary>
    ''' Same panel-swap steps as the Info handler, opening the Backup view.
    ''' </summary>
    Private Sub BarButtonItem179_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem179.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New Backup With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem180_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem180.ItemClick
        ' A new OptionsMenu is built on every click, so nothing carries over from an earlier
        ' opening, unlike handlers that pass an existing reference such as Email_Manager.
        Child(New OptionsMenu, False)
    End Sub

    Private Sub BarButtonItem181_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem181.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New Acount With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem182_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem182.ItemClick
        HelpDialoge("Manual", "Help")
    End Sub
    Private Sub BarButtonItem183_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem183.ItemClick
        ' Email_Manager is passed without New, so repeated clicks hand Child the same object for
        ' as long as that reference is unchanged.
        Child(Email_Manager, False)
    End Sub

    Private Sub BarButtonItem184_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem184.ItemClick
        ' Work is delegated entirely to RibbonClass; neither the panel nor Child is touched here.
        RibbonClass.SMSMMANAGER()
    End Sub

    Private Sub BarButtonItem185_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem185.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New frmBank With {.Dock = DockStyle.Fill})
    End Sub


    Private Sub BarButtonItem189_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem189.ItemClick
        ' WaitStart runs first, and TheReportFileName is assigned before Child. As a result, the
        ' shared Rpt_Devloper reference is shown with Bank_Ledger_Report already in place.
        ' Swapping the last two steps would let it see whatever name an earlier handler left
        ' behind.
        WaitStart()
        TheReportFileName = "Bank_Ledger_Report"
        Child(Rpt_Devloper, False)
    End Sub

    Private Sub BarButtonItem190_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem190.ItemClick
        Child(New Frm_FtpBackup(0), False)
    End Sub

    Private Sub BarButtonItem191_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem191.ItemClick
        ' Any exception from building or adding FrmProduction is caught and discarded with no
        ' message or log entry; if the constructor throws after Clear has run, the panel stays
        ' empty.
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New FrmProduction With {.Dock = DockStyle.Fill})
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem192_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem192.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New Frm_FinishProduction With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem193_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem193.ItemClick
        Try
            ' Same silent catch, around a billing counter constructed with the "Edit" string.
            Child(New Frm_BillingCounter("Edit"), False)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem194_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem194.ItemClick
        ' Panel-swap steps wrapped in a silent catch, like the production handler.
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New StaffMaster_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem195_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem195.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New DeliveryChallan With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem196_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem196.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        PanelControl1.Controls.Clear()
        PanelControl1.Controls.Add(New FrmQuotation With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem197_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem197.ItemClick
        Try
            ' FrmImport_Item is passed as an existing reference, not constructed here, and any
            ' exception is dropped.
            Child(FrmImport_Item, False)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Designer for the current-balance SMS alert: the columns offered in the workshop are exactly
    ''' the ones the current-balance grid defines.
    ''' </summary>
    Private Sub BarButtonItem200_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem200.ItemClick
        Try
            ' Built only as a source of its grid layout and never shown; it receives today's date,
            ' NotifyMode.SMS and Nothing.
            Dim TheForm As New FrmPosCurrentSms(Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            ' Names are copied in the order GridView1 lists its columns; for example, columns
            ' bound to fields A, B and C give the list A, B, C, which reaches SMS_WorkShop with
            ' the title below.
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            ' Disposed as soon as the names are copied, because the list keeps only strings and no
            ' reference into the form.
            TheForm.Dispose()
            Child(New SMS_WorkShop(columns, "SMS Alert Current Balance"), False)
        Catch ex As Exception
            ' Each entry is a newline, a label, another newline, ex.ToString, then the stack trace
            ' from its last lowercase c to the end, repeating a tail that ex.ToString already
            ' contains. VB strings have no escapes, so the path literally holds doubled
            ' backslashes, which Windows path handling treats as single separators.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Curent Alter SMS" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub

    ''' <summary>
    ''' Same column harvest from FrmPosCurrentSms, but the list goes to Email_WorkShop instead of
    ''' SMS_WorkShop.
    ''' </summary>
    Private Sub BarButtonItem201_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem201.ItemClick
        Try
            Dim TheForm As New FrmPosCurrentSms(Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New Email_WorkShop(columns, "Email Alert Current Balance"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Curent Alter Email" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub
    ''' <summary>
    ''' Closing-balance variant: the field names come from FrmPosClosingSms rather than
    ''' FrmPosCurrentSms, so the workshop offers the closing grid's columns.
    ''' </summary>
    Private Sub BarButtonItem199_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem199.ItemClick
        Try
            Dim TheForm As New FrmPosClosingSms(Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New SMS_WorkShop(columns, "SMS Alert Closing Balance"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Curent Alter SMS" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub

    ''' <summary>
    ''' Email version of the closing-balance designer; the source form is built with the same
    ''' arguments as in the SMS version, and only the workshop and its title differ.
    ''' </summary>
    Private Sub BarButtonItem202_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem202.ItemClick
        Try
            Dim TheForm As New FrmPosClosingSms(Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New Email_WorkShop(columns, "Email Alert Close Balance"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Closing Alter Email" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub

    ''' <summary>
    ''' Panel-swap steps for the item-wise sales report; unlike the earlier silent catches, a
    ''' failure here is written to the log under its own label.
    ''' </summary>
    Private Sub BarButtonItem203_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem203.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_ItemWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales Item Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub

    ''' <summary>
    ''' Panel-swap steps for the category-wise sales report, logging failures the same way.
    ''' </summary>
    Private Sub BarButtonItem204_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem204.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_CategoryWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales Categoryh Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub
    Private Sub BarButtonItem205_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem205.ItemClick
        Try
            ' Constructed with 0, today's date for both date arguments, NotifyMode.SMS and Nothing
            ' purely so that its GridView1 columns exist to be read.
            Dim TheForm As New frmSalesItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales ItemWise Report"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Item Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub BarButtonItem206_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem206.ItemClick
        Try
            ' Same harvest applied to the category-wise sales form with the identical argument
            ' set.
            Dim TheForm As New frmSalesCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales CategoryWise Report"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Category Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub BarButtonItem207_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem207.ItemClick
        Try
            ' Same harvest applied to the date-wise sales form; the resulting names feed an email
            ' workshop.
            Dim TheForm As New frmSalesDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            For Each item As DevExpress.XtraGrid.Columns.GridColumn In TheForm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            TheForm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales DateWise Report"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Date Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Panel-swap steps for the date-wise sales report, with logged failures.
    ''' </summary>
    Private Sub BarButtonItem208_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem208.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_DateWise_Reprot With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales Date Wise Report" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem209_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem209.ItemClick
        Try
            ' FrmImport_Contact is an existing reference like FrmImport_Item, but here a failure
            ' is logged instead of dropped.
            Child(FrmImport_Contact, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Import To Contact" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem167_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem167.ItemClick
        Try
            ' Opened with Mode.NewRow and -1, the same pair used for Add_New_Item further down.
            Child(New New_Business(Mode.NewRow, -1), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Business" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem168_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem168.ItemClick
        Try
            ' New_Receipt takes only Mode.NewRow, without the second argument the business and
            ' item forms receive.
            Child(New New_Receipt(Mode.NewRow), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Receipt" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub



    Private Sub BarButtonItem172_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem172.ItemClick
        Try
            ' The two expense handlers differ only in the string given to frmNew_Expenses; their
            ' log labels call them Purchase and Local.
            Child(New frmNew_Expenses("Purchase"), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Expense Purchase" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem173_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem173.ItemClick
        Try
            ' Second expense entry point, passing an empty string where the purchase handler
            ' passes "Purchase".
            Child(New frmNew_Expenses(""), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Expense Local" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub BarButtonItem169_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem169.ItemClick
        Try
            ' Last Child-based handler; like all of them, it builds a new form per click and logs
            ' any exception with the New Item label.
            Child(New Add_New_Item(Mode.NewRow, -1), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Item" & Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
