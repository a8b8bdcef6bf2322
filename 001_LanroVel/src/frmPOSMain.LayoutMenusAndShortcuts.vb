' Event handlers for the POS main screen's menus, layout switches and shortcut panel. They sort
' the item tiles, choose which of four item grids is shown, step the quantity of the focused order
' line, open report and notification forms through GlobalModule.Child, and show or hide overlay
' panels. Opening the parked-order or shortcut overlay disables PanelControl1, 3 and 12 so that
' only the overlay takes input, and SimpleButton21 turns them back on for the shortcut overlay.
' Every handler wraps its body in Try and, on an exception, appends a labelled entry to
' Setting\log.txt under the startup folder rather than rethrowing.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Applies one sort direction to the "Item Name" column of TileView1, 3, 4 and 5 together, so
    ''' the tile layouts stay consistent whichever grid is visible.
    ''' </summary>
    Private Sub ComboBoxEdit3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged

        Try

            ' The match is on the combo's display text, so the item captions must read exactly
            ' "Ascending" or "Descending".
            If CmbOrder.Text = "Ascending" Then
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            ElseIf CmbOrder.Text = "Descending" Then

                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Else
                ' Any other text, including an empty selection, removes the sort, and the tiles
                ' fall back to their data-source order.
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
            End If
        Catch ex As Exception
            ' If a view lacks an "Item Name" column, the lookup throws and ends up here. Each log
            ' entry is a newline, a label naming the handler, the exception text, and the stack
            ' trace from its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Order By Tileview" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Keeps exactly one of the four item grids visible. Each branch sets all four Visible flags so
    ''' that no earlier layout is left showing.
    ''' </summary>
    Private Sub CmbLayout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLayout.SelectedIndexChanged
        Try
            If (CmbLayout.Text = "LayOut2") Then
                GridControl6.Visible = True
                GridControl1.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            ElseIf (CmbLayout.Text = "LayOut3") Then
                GridControl7.Visible = True
                GridControl6.Visible = False
                GridControl1.Visible = False
                GridControl8.Visible = False
            ElseIf (CmbLayout.Text = "LayOut4") Then
                GridControl8.Visible = True
                GridControl7.Visible = False
                GridControl6.Visible = False
                GridControl1.Visible = False
            Else
                ' This fallback covers "LayOut1", an empty selection and any unexpected text, so
                ' GridControl1 is the default layout.
                GridControl1.Visible = True
                GridControl6.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Order By Tileview" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick


        Try
            ' Opens the parked-order panel and reloads its data on every click, so the list
            ' reflects orders saved since it was last opened.
            PnlViewOrder.Visible = True
            ' The XpoProvider=MSSqlServer prefix tells the DevExpress data source which provider
            ' to use. The rest comes from the application's connection-string setting.
            SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            ' The first query's first parameter limits the rows to the current company. It must be
            ' set before Fill runs.
            SqlDataSource3.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
            SqlDataSource3.Fill()
            PnlViewOrder.BringToFront()

            ' The order entry, item and side panels are locked while the overlay is up, so the
            ' order cannot be edited behind it.
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
            ' Resets the salesman, table, type, captain, waiter and order-type selectors, so a
            ' recalled order starts from a blank header.
            cmbSales.EditValue = 0
            cmdTable.EditValue = 0
            CmbType.SelectedIndex = -1
            CmbCaptain.EditValue = 0
            CmbWaiter.EditValue = 0
            CmbOrderType.SelectedIndex = Nothing
        Catch ex As Exception
            ' Unlike the other handlers, this one logs only ex.Message, not the full exception
            ' text.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Parkes Invoice" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick


        Try
            ' Passes a new staff master report form to GlobalModule.Child with False, the same
            ' call pattern used by the other report buttons below.
            GlobalModule.Child(New StaffMasterRpt_Pos, False)


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Report" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick


        Try
            ' Works as a toggle: a second click on the menu item hides the staff panel and skips
            ' the reset below.
            If PnlStaffManage.Visible = True Then
                PnlStaffManage.Visible = False
                Exit Sub
            End If
            PnlStaffManage.BringToFront()
            PnlStaffManage.Visible = True
            ' The staff fields are cleared each time the panel opens, and focus then goes to the
            ' first combo.
            Clear_StaffManage()
            ComboBoxEdit1.Focus()


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Staff Manage" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick


        Try
            ' Starts the receipt form in Mode.NewRow, so it opens for a new entry rather than an
            ' existing record.
            GlobalModule.Child(New PosReceipt(Mode.NewRow), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Receipt" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click

        Try
            PnlStaffManage.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Receipt" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub btnPlus_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnPlus.ButtonClick
        Try

            ' Reads the focused line's quantity and adds 1. There is no upper limit here. If no
            ' row is focused or the cell is empty, the read fails and the Catch logs it.
            Dim value As Integer = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) + 1
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, value)
            ' Rebuilds the display weight text from the new quantity and the measure. For example,
            ' a quantity of 2 and a measure of "kg" becomes "3 kg". A measure of "0" means no
            ' unit, giving just "3".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, value.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            ' Moves focus to the third visible column and opens its editor, then back to the first
            ' column. The last call commits the row changes through UpdateCurrentRow.
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Plus" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnMinus_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnMinus.ButtonClick
        Try

            ' The quantity stops at 1: a line of 1 is left as it is.
            Dim value As Integer = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) - 1
            If value < 1 Then Exit Sub
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, value)
            ' Uses the same weight-text rule as the plus button. For example, 3 with measure "kg"
            ' becomes "2 kg".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, value.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Minus" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentSms.ItemClick
        Try
            ' Today's date is passed with no time part. SMS mode sends no attachment, so the
            ' stream argument is Nothing.
            GlobalModule.Child(New FrmPosCurrentSms(CDate(Now.Date.ToString("yyyy-MM-dd")), NotifyMode.SMS, Nothing), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Current SMS" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingSms.ItemClick
        Try
            GlobalModule.Child(New FrmPosClosingSms(CDate(Now.Date.ToString("yyyy-MM-dd")), NotifyMode.SMS, Nothing), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Closing SMS" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnCurrentEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentEmail.ItemClick
        Try
            WaitStart()
            ' The relative report path resolves against the process's current directory, not
            ' Application.StartupPath as the log does. The True argument asks FromFile to load the
            ' report's saved state.
            Dim report As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim mstream As New MemoryStream()
            report.ExportToPdf(mstream)
            ' Rewinds the stream after the export has left its position at the end. Without this,
            ' the receiving form would read an empty PDF.
            mstream.Seek(0, SeekOrigin.Begin)
            ' Email mode passes the in-memory PDF of the sale invoice as the attachment, with
            ' today's date.
            GlobalModule.Child(New FrmPosCurrentSms(CDate(Now.Date.ToString("yyyy-MM-dd")), NotifyMode.Email, mstream), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Current Email" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnClosingEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingEmail.ItemClick
        Try
            WaitStart()
            ' Uses the same export as the current-email button. Only the target form differs: the
            ' closing form instead of the current one.
            Dim report As XtraReport = XtraReport.FromFile("Report\Sale Invoice.repx", True)
            Dim mstream As New MemoryStream()
            report.ExportToPdf(mstream)
            mstream.Seek(0, SeekOrigin.Begin)
            GlobalModule.Child(New FrmPosClosingSms(CDate(Now.Date.ToString("yyyy-MM-dd")), NotifyMode.Email, mstream), False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Closing Email" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            ' Toggles DockPanel2 between auto-hide and pinned. Any state other than AutoHide, such
            ' as Visible or Hidden, goes to AutoHide. DockPanel1 is collapsed in both cases.
            If (DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide) Then
                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                DockPanel1.HideImmediately()
            Else
                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
                DockPanel1.HideImmediately()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Visible Dock Plane" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnShortCut_Click(sender As Object, e As EventArgs) Handles btnShortCut.Click
        Try
            ' Shows the shortcut overlay and locks the same three panels as the parked-order view,
            ' until SimpleButton21 closes it.
            PnlShortcut.Visible = True
            PnlShortcut.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS ShrotCut Button" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            PnlShortcut.Visible = False
            ' Re-enables the panels that btnShortCut disabled. Skipping this would leave the order
            ' screen unusable after the overlay closes.
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS ShrotCut Button" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try
            ' Opens the daily cash counter report through GlobalModule.Child. The today-sales and
            ' cash-counter buttons below follow the same pattern with their own report forms.
            GlobalModule.Child(New DailyCashCounterReport, False)


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Daily Cash Counter Report" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnTodaySales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTodaySales.ItemClick
        Try
            GlobalModule.Child(New TodaySalesRecord, False)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Today Sale Record Report" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnCashCounter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashCounter.ItemClick
        Try
            GlobalModule.Child(New CashCounterRecord, False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Cash Counter Record Report" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
