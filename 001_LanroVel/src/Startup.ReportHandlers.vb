' Ribbon button handlers on the main form either swap the report screen shown in the central panel
' or open an email setup screen for a report. View handlers start a transition on PanelControl1,
' empty it, then add one new report control docked to fill it, so after any of them the panel
' holds just that control. Email handlers build a report form only to read the field names of its
' grid columns, dispose it, and pass those names with a title to Email_WorkShop through Child.
' Most handlers log any exception to log.txt in the Setting folder beside the executable, and two
' discard exceptions silently.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Shows the purchase item-wise report in the central panel, replacing whatever screen was
    ''' there.
    ''' </summary>
    Private Sub BarButtonItem212_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem212.ItemClick
        Try
            ' The transition is started before the panel is cleared, so it begins from the screen
            ' currently on show and not from an empty panel.
            TransitionManager1.StartTransition(PanelControl1)
            ' Clear removes every child control, so the panel never stacks two report screens on
            ' top of each other.
            PanelControl1.Controls.Clear()
            ' A new instance is created on each click, so the report starts fresh and does not
            ' keep filters or data from an earlier visit; Dock Fill makes it take the panel's
            ' whole client area.
            PanelControl1.Controls.Add(New Purchase_ItemWise_Report With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            ' In VB the literal "\\" is two backslash characters, not an escape, so the path holds
            ' doubled separators, which Windows path handling collapses. AppendAllText creates
            ' log.txt if it is absent, but the Setting folder must already exist. Each entry is a
            ' blank line, a title, a line break, ex.ToString (which already includes the stack
            ' trace), and then the stack trace again from its last lowercase "c". For a trace
            ' ending "at X.Load() at X.Calc()", that tail is "c()", and an uppercase "C" is not
            ' matched.
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Purchase Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Same swap pattern as the item-wise handler, here for the purchase category-wise report.
    ''' </summary>
    Private Sub BarButtonItem213_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem213.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Purchase_CategoryWise_Report With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Purchase Categoryh Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Loads the purchase date-wise report into the panel; the log title below names this report.
    ''' </summary>
    Private Sub BarButtonItem214_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem214.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Purchase_DateWise_Reprot With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Purchase Date Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the specific-item sales matrix screen and logs under its own title on failure.
    ''' </summary>
    Private Sub BarButtonItem215_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem215.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New SpecificItemSalesMatrixcs With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Specific Item Sales Matrixcs Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the specific-item purchase matrix screen, following the same clear-then-add order
    ''' as the sales matrix handler.
    ''' </summary>
    Private Sub BarButtonItem216_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem216.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New SpecificItemPurchaseMatrixcs With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Specific Item Purchase Matrixcs Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens email setup for the purchase item-wise report; no report screen is shown in the panel
    ''' by this handler.
    ''' </summary>
    Private Sub BarButtonItem217_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem217.ItemClick
        Try
            ' The form is built only so its grid columns can be read. It is given 0, today's date
            ' as both start and end, NotifyMode.SMS and Nothing, so its grid is configured without
            ' the user choosing anything.
            Dim frm As New frmPurchaseItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            ' FieldName is the bound data field, not the caption, so the list holds data field
            ' names in the grid's column collection order.
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            ' The form is disposed as soon as the names are copied, because only the plain strings
            ' in the list are needed afterwards.
            frm.Dispose()
            ' The second argument passed to Child is False here, and the same value is used in
            ' every email handler in this class.
            Child(New Email_WorkShop(columns, "Email Purchase ItemWise Report"), False)
        Catch ex As Exception
            ' This log title is shared with the other two purchase email handlers, so the stack
            ' trace, not the title, tells which of them failed.
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Email setup for the purchase category-wise report. It reads the columns from
    ''' frmPurchaseCategorywiseReport the same way as the item-wise version, and only the form type
    ''' and title differ.
    ''' </summary>
    Private Sub BarButtonItem218_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem218.ItemClick
        Try
            Dim frm As New frmPurchaseCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            frm.Dispose()
            Child(New Email_WorkShop(columns, "Email Purchase CategoryWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Email setup for the purchase date-wise report, built from frmPurchaseDatewiseReport's grid
    ''' columns with today's date as both ends of the range.
    ''' </summary>
    Private Sub BarButtonItem219_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem219.ItemClick
        Try
            Dim frm As New frmPurchaseDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            frm.Dispose()
            Child(New Email_WorkShop(columns, "Email Purchase DateWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Shows the monthly customer turnover screen in the panel.
    ''' </summary>
    Private Sub BarButtonItem221_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem221.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New MonthlyCustomerTurnovereReport With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Monthly Turnover Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the month-wise customer product matrix. Its log entries use the same title as the
    ''' turnover handler above, so the two can only be told apart by the stack trace.
    ''' </summary>
    Private Sub BarButtonItem222_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem222.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New CustomerProductMatrixMonthWIse With {
                               .Dock = DockStyle.Fill
                               })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Monthly Turnover Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the purchase order screen in the panel in place of the current report.
    ''' </summary>
    Private Sub BarButtonItem223_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem223.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            ' The catch that follows has no variable and no body, so a failure here writes nothing
            ' to the log and the panel may be left already cleared but empty.
            PanelControl1.Controls.Add(New FrmPurchase_Order With {
                               .Dock = DockStyle.Fill
                               })
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Opens the sale invoice return screen; like the purchase order handler, any exception is
    ''' discarded without a log entry.
    ''' </summary>
    Private Sub BarButtonItem224_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem224.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New SaleInvoice_Return With {
                               .Dock = DockStyle.Fill
                               })
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the sales return item-wise report screen.
    ''' </summary>
    Private Sub BarButtonItem225_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem225.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_Return_ItemWise_Report With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales Return Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Email setup for the sales return item-wise report, taking column field names from
    ''' frmSalesReturnItemwiseReport.
    ''' </summary>
    Private Sub BarButtonItem227_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem227.ItemClick
        Try
            Dim frm As New frmSalesReturnItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            frm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales Return ItemWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales  Return Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Email setup for the sales return category-wise report; its log title is specific to this
    ''' handler, unlike the purchase email handlers.
    ''' </summary>
    Private Sub BarButtonItem228_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem228.ItemClick
        Try
            Dim frm As New frmSalesReturnCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            frm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales Return CategoryWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Return Category Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Email setup for the sales return date-wise report, built with the same today-to-today
    ''' arguments used to read the grid columns.
    ''' </summary>
    Private Sub BarButtonItem229_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem229.ItemClick
        Try
            Dim frm As New frmSalesReturnDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim columns As New List(Of String)
            Dim item As GridColumn
            For Each item In frm.GridView1.Columns
                columns.Add(item.FieldName)
            Next
            frm.Dispose()
            Child(New Email_WorkShop(columns, "Email Sales Return DateWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Design Sales Return  Date Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Swaps in the sales return category-wise report screen.
    ''' </summary>
    Private Sub BarButtonItem230_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem230.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_Retrun_CategoryWise_Report With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales  Return Category Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the sales return date-wise report screen.
    ''' </summary>
    Private Sub BarButtonItem231_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem231.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Sales_Return_DateWise_Reprot With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Sales Return Date Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory report in the panel.
    ''' </summary>
    Private Sub BarButtonItem232_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem232.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New inventory_Report With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Inventory Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory closing balance report in the panel.
    ''' </summary>
    Private Sub BarButtonItem233_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem233.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Inventory_ClosingBalance_Reprot With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Inventory Closing Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stock consumption report, replacing any screen the panel held before.
    ''' </summary>
    Private Sub BarButtonItem234_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem234.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            PanelControl1.Controls.Clear()
            PanelControl1.Controls.Add(New Inventory_StockConsumptionReport With {
                                    .Dock = DockStyle.Fill
                                    })
        Catch ex As Exception
            ' Logged under its own title, so a failure here can be told apart from the other
            ' inventory handlers in log.txt.
            IO.File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Inventory Stock Consumption Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
