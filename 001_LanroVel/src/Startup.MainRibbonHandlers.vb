' Ribbon and toolbar click handlers for the Startup ribbon form, which is a partial class. Most
' handlers either put a new user control, docked to fill, into PanelControl1, or pass a new form
' or a My.Forms default instance to Child. Screens behind a permission check read a field of
' _globalloginJson and call permistiondenied when it is 0. Report buttons set the shared
' TheReportFileName and then open Rpt_Devloper. SMS and Email buttons build a column list from a
' throwaway notify form's grid. The notification flyout sizes itself from ListBoxControl1's item
' count and calls CreateBedger with a different flag for opening, clearing and removing one entry.
Imports System.Threading.Tasks
Imports System.IO
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.Utils.Animation
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Starts PlayMusic on the thread pool without waiting for it. Exceptions thrown inside
    ''' PlayMusic are stored on the returned task, which nothing observes. The Catch therefore sees
    ''' only failures raised while the task is being queued.
    ''' </summary>
    Public Sub ItemAttension()
        Try
            Dim cp = Task.Run(AddressOf Me.PlayMusic)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.Message & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The transition starts before the panel's contents change, so the transition manager can
        ' capture the old view first. Every handler that swaps the panel follows the same order:
        ' start the transition, clear the panel, then add the new control.
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New ManageCompany With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
    End Sub


    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        ' The second constructor argument is 1 here, while BarButtonItem130 opens the same form
        ' with -1.
        Child(New New_Business(Mode.NewRow, 1), False)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        Child(New NewCompany(Mode.NewRow), False)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frm_Purchase_Invoice With {.Dock = DockStyle.Fill})
    End Sub


    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        ' Centres the radial menu on the primary screen, even when the form is on another monitor.
        ' The divisions produce Doubles that are narrowed to Integer for the Point; for example,
        ' 1920x1080 gives (960, 540).
        RadialMenu1.ShowPopup(New Point((Screen.PrimaryScreen.Bounds.Width / 2), (Screen.PrimaryScreen.Bounds.Height / 2)))


    End Sub

    Private Sub BarButtonItem36_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
    End Sub
    ''' <summary>
    ''' Shows a modal message-box flyout with one OK command, which tells the user the function is
    ''' restricted. The handlers that gate a screen on a permission flag call it before they exit.
    ''' </summary>
    Sub permistiondenied()


        Dim action = New FlyoutAction() With {
            .Caption = "Permission Denied!!",
            .Description = "Your Admin have denied your permission and restricted this function for you"
         }
        Dim Yes As New FlyoutCommand() With {.Text = "OK", .Result = DialogResult.Yes}
        action.Commands.Add(Yes)

        ' Create Flyout properties and assign them to the FlyoutDialog.Show method's parameters.
        Dim properties = New FlyoutProperties() With {.ButtonSize = New Size(100, 40), .Style = FlyoutStyle.MessageBox}
        ' The relative path is resolved against the process's current directory. Background mode
        ' returns at once, so the sound plays while the flyout below is shown.
        My.Computer.Audio.Play("agore\alert.wav", AudioPlayMode.Background)

        ' Blocks until the user dismisses the flyout. The returned result is not read, because OK
        ' is the only command.
        FlyoutDialog.Show(Me, action, properties)


    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick

        ' A Receipt value of 0 blocks the screen, and any other value lets it open. The early exit
        ' leaves the panel's current contents untouched.
        If _globalloginJson.Receipt = 0 Then
            permistiondenied()
            Exit Sub
        End If
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New Receipt With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem53_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem53.ItemClick
        Child(My.Forms.Bank, False)
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem54.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmMonthly_Report_xox With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub PanelControl2_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl2.Paint
        ' Draws a one-pixel line in a light olive colour along the bottom edge of the panel.
        ' Height - 1 is the last visible pixel row; a line drawn at Height would be clipped off.
        ' The Using block disposes the pen after each paint.
        Using linePen As New Pen(Color.FromArgb(208, 208, 124), 1)
            e.Graphics.DrawLine(linePen, 0, PanelControl2.Height - 1, PanelControl2.Width, PanelControl2.Height - 1)
        End Using
    End Sub

    Private Sub ToolTipController1_BeforeShow_1(sender As Object, e As ToolTipControllerShowEventArgs) Handles ToolTipController1.BeforeShow
        ' Tooltips are hidden only for bar item links whose item has no SuperTip. Any other
        ' hovered object, or a link with a SuperTip, keeps the default behaviour.
        Dim link As BarItemLink = TryCast(e.SelectedObject, BarItemLink)
        If link IsNot Nothing AndAlso link.Item.SuperTip Is Nothing Then
            e.Show = False
        End If
    End Sub
    Public Sub CountChanged(int As Integer)
        ' Writes the count inside bold markup tags. For example, 42 gives "Total: <B>42</b>".
        Me.BarStaticItem1.Caption = "Total: <B>" & int.ToString() & "</b>"
    End Sub

    Private Sub BarButtonItem60_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmBusiness_Balance With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs)

    End Sub

    Private Sub BarButtonItem67_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarSubItem12_ItemPress(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarSubItem12.ItemPress
        Msg("IP")
    End Sub

    Private Sub BarButtonItem61_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmBank_Balance_xox With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem84_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem84.ItemClick
        ' Opens a bank ledger built with an empty string and 0 as its constructor arguments.
        Dim bankLedger As New New_Bank_Ledger("", 0)
        Child(bankLedger, False)
    End Sub

    Private Sub BarButtonItem99_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem99.ItemClick
        ' Opens the item form in new-row mode, with -1 as the second argument.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmBusiness With {.Dock = DockStyle.Fill})

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Msg("In this beta version we're not allow you to choose another company")
    End Sub

    Private Sub RibbonControl1_ApplicationButtonClick(sender As Object, e As EventArgs) Handles RibbonControl1.ApplicationButtonClick
    End Sub

    Private Sub RibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As GalleryItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem36_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem36.ItemClick
        Msg("Under Construction! Wait some time!")
    End Sub

    Private Sub BarButtonItem45_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick

    End Sub

    Private Sub SimpleButton1_MouseHover(sender As Object, e As EventArgs) Handles SimpleButton1.MouseHover
        ' Hovering over SimpleButton1 shows FlyoutPanel2 as a beak popup, and the MouseLeave
        ' handler below hides it again, so the popup appears only while the pointer is over the
        ' button.
        FlyoutPanel2.ShowBeakForm()
    End Sub

    Private Sub SimpleButton1_MouseLeave(sender As Object, e As EventArgs) Handles SimpleButton1.MouseLeave
        FlyoutPanel2.HideBeakForm()
    End Sub

    Private Sub BarButtonItem43_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        ' Clicking this item raises a plain Exception. This handler does not catch it.
        Throw New Exception
    End Sub

    Private Sub BarButtonItem109_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem109.ItemClick

        ' Works the same way as the Receipt check above, but reads the Expenses flag; a value of 0
        ' shows the denial flyout instead of the expenses screen.
        If _globalloginJson.Expenses = 0 Then
            permistiondenied()
            Exit Sub
        End If
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmExpanses With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem101_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem101.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frminventory With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarSubItem7_ItemPress(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarLinkContainerItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Copies the clicked link's caption into the ribbon's application caption.
        Me.RibbonControl1.ApplicationCaption = e.Link.Caption
    End Sub

    Private Sub BarListItem1_ListItemClick(sender As Object, e As DevExpress.XtraBars.ListItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem126_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem127_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem126_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem131_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem131.ItemClick
    End Sub

    Private Sub BarButtonItem132_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem132.ItemClick
    End Sub

    Private Sub BarButtonItem130_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem130.ItemClick
        Child(New New_Business(Mode.NewRow, -1), False)
    End Sub

    Private Sub BarButtonItem133_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem133.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New Sale_InvoiceWindow With {.Dock = DockStyle.Fill})
    End Sub
    Private Sub ninvoiceclick()
        Child(New New_Sale_Invoice(Mode.NewRow), False)
    End Sub

    Private Sub BarButtonItem100_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem100.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        Me.PanelControl1.Controls.Clear()
        Me.PanelControl1.Controls.Add(New frmManageItem With {.Dock = DockStyle.Fill})
    End Sub

    Private Sub BarButtonItem137_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem137.ItemClick
        ' Passes the first of CreateBedger's three flags. The clear-all and single-removal
        ' handlers below pass the second and third flags.
        CreateBedger(True, False, False)
    End Sub

    Private Sub BarButtonItem134_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem134.ItemClick
        ' The flyout is anchored to the top-left, indented 65 and 70 pixels, slides in, and closes
        ' when the user clicks outside it. These options are set again on every open.
        FlyoutPanel3.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.TopLeft
        FlyoutPanel3.Options.HorzIndent = 65
        FlyoutPanel3.Options.VertIndent = 70
        FlyoutPanel3.Options.AnimationType = DevExpress.Utils.Win.PopupToolWindowAnimation.Slide
        FlyoutPanel3.Options.CloseOnOuterClick = True

        ' Resets the label to its enabled, blue "Clear All" state. An earlier open with an empty
        ' list may have disabled and greyed it.
        Me.LabelControl8.Enabled = True
        Me.LabelControl8.ForeColor = Color.RoyalBlue
        Me.LabelControl8.Text = "Clear All"

        ' The height grows by 50 per item from a base of 100, up to a cap of 355. For example, 3
        ' items give 250, 5 items give 350, and 6 or more give 355.
        If ListBoxControl1.Items.Count > 5 Then
            FlyoutPanel3.Height = 355

        Else
            FlyoutPanel3.Height = 100 + (50 * ListBoxControl1.Items.Count)

        End If
        ' An empty list overrides the height computed above (100) with 70. It also disables the
        ' label and shows the empty-list text in its place.
        If ListBoxControl1.Items.Count = 0 Then
            FlyoutPanel3.Height = 70
            Me.LabelControl8.Enabled = False
            Me.LabelControl8.ForeColor = Color.Gray

            Me.LabelControl8.Text = "There're no notification available"
        End If

        FlyoutPanel3.ShowPopup()
    End Sub

    Private Sub LabelControl8_Click(sender As Object, e As EventArgs) Handles LabelControl8.Click
        ' Hides the flyout before clearing the list, then tells CreateBedger with the second flag.
        ' The opener disables this label when the list is empty, so a click normally comes with
        ' items present.
        FlyoutPanel3.HidePopup()
        ListBoxControl1.Items.Clear()
        CreateBedger(False, True, False)
    End Sub
    Private Sub ListBoxControl1_ContextButtonClick(sender As Object, e As DevExpress.Utils.ContextItemClickEventArgs) Handles ListBoxControl1.ContextButtonClick
        ' Removes only the entry whose context button was clicked. It then calls CreateBedger with
        ' the third flag.
        ListBoxControl1.Items.Remove(e.DataItem)
        CreateBedger(False, False, True)
    End Sub

    Private Sub BarButtonItem138_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)


    End Sub

    Private Sub BarButtonItem139_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem139.ItemClick
        Msg("")

    End Sub
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Child(My.Forms.HSN_Code, False)
    End Sub

    Private Sub BarButtonItem138_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub BarButtonItem150_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
    Private Sub BarButtonItem151_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem148_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem148.ItemClick
        ' The notify form is created only to read the FieldName of each column in its grid. The
        ' names keep the grid's column order. The form is disposed before the list goes to the SMS
        ' workshop, together with that workshop's title.
        Dim frm As New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()
        Child(New SMS_WorkShop(columns, "SMS Sale Invoice"), False)
    End Sub

    Private Sub BarButtonItem163_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem163.ItemClick
        ' Builds the same column list from the sale-invoice notify form. This time the list goes
        ' to the Email workshop, with a different title.
        Dim frm As New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()
        Child(New Email_WorkShop(columns, "Email Sale Invoice"), False)
    End Sub

    Private Sub BarButtonItem164_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem164.ItemClick
        ' Each report button calls WaitStart, sets the shared TheReportFileName, and then passes
        ' the default Rpt_Devloper instance to Child. The name is assigned before the call, so it
        ' is already in place when that form is shown.
        WaitStart()
        TheReportFileName = "Sale Invoice"
        Child(My.Forms.Rpt_Devloper, False)
    End Sub

    Private Sub BarButtonItem154_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem154.ItemClick
        WaitStart()
        ' Same sequence as the other report buttons, but it selects the receipt report.
        TheReportFileName = "Receipt_Report"
        Child(My.Forms.Rpt_Devloper, False)
    End Sub

    Private Sub BarButtonItem162_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem162.ItemClick
        WaitStart()
        ' Same sequence as the other report buttons, but it selects the expenses report.
        TheReportFileName = "rptExpenses"
        Child(My.Forms.Rpt_Devloper, False)
    End Sub

    Private Sub BarButtonItem159_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem159.ItemClick
        WaitStart()
        ' Same sequence as the other report buttons, but it selects the ledger report.
        TheReportFileName = "Ledger_Report"
        Child(My.Forms.Rpt_Devloper, False)
    End Sub

    Private Sub BarButtonItem157_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem157.ItemClick
    End Sub

    Private Sub BarButtonItem147_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem147.ItemClick
        ' Harvests the notify grid's field names as above. Then it appends "From", "To" and
        ' "Current Balance", so those three always come after the grid columns in the SMS
        ' workshop's list.
        Dim frm As New frmUserBalanceNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()
        columns.Add("From")
        columns.Add("To")
        columns.Add("Current Balance")
        Child(New SMS_WorkShop(columns, "SMS Business Balance"), False)
    End Sub

    Private Sub BarButtonItem158_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem158.ItemClick
        ' Builds the same list for the Email workshop, with the same three names appended last.
        Dim frm As New frmUserBalanceNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()
        columns.Add("From")
        columns.Add("To")
        columns.Add("Current Balance")
        Child(New Email_WorkShop(columns, "Email Business Balance"), False)
    End Sub

    Private Sub BarButtonItem160_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem160.ItemClick
        ' Builds the column list from the expenses notify form, with nothing appended.
        Dim frm As New frmExprensesNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()

        Child(New SMS_WorkShop(columns, "SMS Expenses"), False)
    End Sub

    Private Sub BarButtonItem161_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem161.ItemClick
        ' Builds the column list from the expenses notify form for the Email workshop, with
        ' nothing appended.
        Dim frm As New frmExprensesNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()

        Child(New Email_WorkShop(columns, "Email Expenses"), False)
    End Sub

    Private Sub BarButtonItem149_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem149.ItemClick
        ' Builds the column list from the receipt notify form, with nothing appended.
        Dim frm As New frmReceiptNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()

        Child(New SMS_WorkShop(columns, "SMS Receipt"), False)
    End Sub

    Private Sub BarButtonItem153_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem153.ItemClick
        ' Builds the column list from the receipt notify form for the Email workshop, with nothing
        ' appended.
        Dim frm As New frmReceiptNotify(0, NotifyMode.SMS, Nothing)
        Dim columns As New List(Of String)
        For Each col As GridColumn In frm.GridView1.Columns
            columns.Add(col.FieldName)
        Next
        frm.Dispose()

        Child(New Email_WorkShop(columns, "Email Receipt"), False)
    End Sub

    Private Sub BarButtonItem144_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem152_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem152.ItemClick
        ' Hosts a new frmTemplates inside a message-box-style flyout over this form. ShowDialog
        ' below blocks until that dialog closes.
        Dim templatesDialog As New FlyoutDialog(Me, New frmTemplates)
        templatesDialog.Properties.Style = FlyoutStyle.MessageBox

        ' Show the dialog, and obtain its result.
        Dim result = templatesDialog.ShowDialog()

        If result <> DialogResult.Yes Then
            Return
        End If

    End Sub

    Private Sub BarEditItem4_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItem4.EditValueChanged
        ' EditValue is compared late-bound. The value 8 maps to an 8.5-point default font; any
        ' other value is converted to Single and used as the point size, so 10 gives Segoe UI 10.
        ' Changing AppearanceObject.DefaultFont changes the default font used by DevExpress
        ' appearances.
        If BarEditItem4.EditValue = 8 Then
            AppearanceObject.DefaultFont = New System.Drawing.Font("Segoe UI", 8.5)

            Exit Sub
        End If
        AppearanceObject.DefaultFont = New System.Drawing.Font("Segoe UI", CType(BarEditItem4.EditValue, Single))


    End Sub

    Private Sub BarButtonItem138_ItemClick_2(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem138.ItemClick

    End Sub

    Private Sub BarButtonItem175_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem175.ItemClick
        WaitStart()
        ' Same sequence as the other report buttons, but it selects the point-of-sale invoice
        ' report.
        TheReportFileName = "Sale Invoice_POS"
        Child(My.Forms.Rpt_Devloper, False)

    End Sub

    Private Sub BarButtonItem176_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem176.ItemClick
        ' The main form stays hidden while the modal frmHandler dialog is open. If the dialog
        ' returns Yes, the main form is shown again. Any other result, including closing the
        ' dialog, ends the application.
        Me.Visible = False
        Dim hdl As New frmHandler
        ' The welcome alert is raised before the dialog opens, so it appears as the switch to the
        ' POS screen happens.
        alert(Me, "Welcome to POS", "You're fliped to POS screen for sale items via counters.")
        If hdl.ShowDialog() = DialogResult.Yes Then
            Me.Visible = True

        Else
            Application.Exit()
        End If
    End Sub

    Private Sub BarButtonItem177_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem177.ItemClick
        ' Reuses the POS handler with Nothing for both arguments. This works because that handler
        ' never reads sender or e.
        BarButtonItem176_ItemClick(Nothing, Nothing)
    End Sub
End Class
