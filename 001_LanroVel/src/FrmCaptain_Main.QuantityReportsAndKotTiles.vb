' Handles the buttons and grid events of a point-of-sale order screen, centred on the order lines
' in GridView5. The plus, minus, salesman and remark handlers edit the focused row, then post it
' with UpdateCurrentRow. The KOT tile handler refills the grid from parked lines, and the reset
' handler empties it and reopens the table display. The other handlers open child views for SMS or
' email notices and cash and sales reports, or save the current table's order type. Most handlers
' append any exception to Setting\log.txt under the startup folder, and several ignore errors
' without logging.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.FluentDesignSystem
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraReports.UI


Imports SuperSocket.ClientEngine
Imports WebSocket4Net

Imports Newtonsoft.Json
Imports System.IO.Ports
Imports DevExpress.XtraEditors
Imports System.Threading.Thread

Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Adds one to the focused line's quantity, rebuilds its display text, posts the row and then
    ''' refreshes the KOT data.
    ''' </summary>
    Private Sub btnPlus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPlus.ButtonClick
        Try
            Dim quantity As Integer
            ' The cell value is late-bound, so the addition happens on whatever value the cell
            ' holds, and Integer conversion follows the language's rules.
            quantity = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) + 1

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, quantity)

            ' The display text is the quantity followed by a space and the measure, unless the
            ' measure is "0". For example, quantity 3 with measure "kg" gives "3 kg", and with
            ' measure "0" it gives "3".
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, quantity.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))

            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            ' Opening an editor on visible column 2 and then on column 0 moves the grid through
            ' its editing state on this row before UpdateCurrentRow posts it.
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)

            GridView5.ShowEditor()

            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            GridView5.FocusedColumn = GridView5.VisibleColumns(0)

            GridView5.ShowEditor()

            GridView5.UpdateCurrentRow()
            ' Called only after UpdateCurrentRow, so it runs on the committed quantity.
            UpdateKotData()
        Catch ex As Exception
            ' Each log entry is a blank line, a tag, the exception text and the tail of the stack
            ' trace starting at its last "c". The doubled backslashes are literal in a VB string
            ' and still resolve as one folder.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS UpdateKotData" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the plus handler but keeps the quantity at 1 or above.
    ''' </summary>
    Private Sub btnMinus_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnMinus.ButtonClick
        Try
            Dim quantity As Integer
            quantity = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) - 1
            ' At quantity 1 the result is 0, so the handler exits before touching any cell. No row
            ' is posted and UpdateKotData is not called.
            If quantity < 1 Then Exit Sub

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colQuantity, quantity)

            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colposweight, quantity.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colmesure), ""))


            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            GridView5.FocusedColumn = GridView5.VisibleColumns(2)

            GridView5.ShowEditor()

            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            GridView5.FocusedColumn = GridView5.VisibleColumns(0)

            GridView5.ShowEditor()

            GridView5.UpdateCurrentRow()
            UpdateKotData()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Minus" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub btnCurrentSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentSms.ItemClick
        Try

            ' Opens the current SMS view for today's date in yyyy-MM-dd form, with Nothing as the
            ' attachment.
            Child(New FrmPosCurrentSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Current SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub

    Private Sub btnClosingSms_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingSms.ItemClick
        Try
            ' Opens the closing SMS view the same way, for today's date and with no attachment.
            Child(New FrmPosClosingSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.SMS, Nothing), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Closing SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub


    Private Sub btnCurrentEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCurrentEmail.ItemClick
        Try
            ' Follows the same steps as the closing email handler below and differs only in the
            ' view it opens.
            WaitStart()

            ' The path is relative, so it resolves against the process's current directory, not
            ' Application.StartupPath as the log path does.
            Dim report = XtraReport.FromFile("Report\Sale Invoice.repx", True)

            Dim generatedPdf = New MemoryStream()
            ' The whole report is rendered into memory before the view opens.
            report.ExportToPdf(generatedPdf)
            ' Reset the position to the stream beginning.
            generatedPdf.Seek(0, SeekOrigin.Begin)
            ' The view receives the rewound stream as its email attachment. The stream is not
            ' closed here.
            Child(New FrmPosCurrentSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.Email, generatedPdf), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Current Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Exports the sale invoice report to an in-memory PDF and opens the closing view in email mode
    ''' with that PDF.
    ''' </summary>
    Private Sub btnClosingEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClosingEmail.ItemClick
        Try
            WaitStart()

            Dim report = XtraReport.FromFile("Report\Sale Invoice.repx", True)

            Dim generatedPdf = New MemoryStream()
            report.ExportToPdf(generatedPdf)
            ' Reset the position to the stream beginning.
            generatedPdf.Seek(0, SeekOrigin.Begin)
            Child(New FrmPosClosingSms(Now.Date.ToString("yyyy-MM-dd"), NotifyMode.Email, generatedPdf), False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Closing Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        Try
            ' Toggles DockPanel2 between AutoHide and Visible. DockPanel1 is hidden at once in
            ' both branches.
            If DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then

                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
                DockPanel1.HideImmediately()
            Else

                DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
                DockPanel1.HideImmediately()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Visible Dock Plane" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Try

            ' Each of these three report buttons opens its view through Child with False and logs
            ' failures under its own tag.
            Child(New DailyCashCounterReport, False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Daily Cash Counter Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub btnTodaySales_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTodaySales.ItemClick
        Try

            Child(New TodaySalesRecord, False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Today Sale Record Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub btnCashCounter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCashCounter.ItemClick
        Try

            Child(New CashCounterRecord, False)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Cash Counter Record Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a salesman in a popup and writes the choice into the focused line.
    ''' </summary>
    Private Sub btnSalesMan_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnSalesMan.ButtonClick

        Try
            Dim frm As New Salesman_Select


            ' Stores the focused row's quantity column value in EditRecordInvoiceID before the
            ' dialog opens.
            EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)


            ' The flyout is shown modally over the parent form. Only an OK result changes the row,
            ' and any other result leaves it untouched.
            Dim dialog As FlyoutDialog = New FlyoutDialog(Me.FindForm(), frm)
            dialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            Dim result As DialogResult = dialog.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then

                ' Writes the combo's EditValue as it stands, so an empty selection is written as
                ' well.
                SetRowValue(GridView5, ColSalesman_ID, frm.cmbSales.EditValue)
                GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

                GridView5.FocusedColumn = GridView5.VisibleColumns(2)

                GridView5.ShowEditor()

                GridView5.UpdateCurrentRow()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Sales Man Entry" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try


    End Sub

    ''' <summary>
    ''' Has no Try block, so an exception from the dialog or the grid calls reaches the caller of
    ''' this event.
    ''' </summary>
    Private Sub RepbtnRemark_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepbtnRemark.ButtonClick
        Dim frm As New FrmRemrak_Add


        Dim dialog As FlyoutDialog = New FlyoutDialog(Me.FindForm(), frm)
        dialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        Dim result As DialogResult = dialog.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then

            ' The remark is the text box's text, which is written even when empty.
            SetRowValue(GridView5, ColRemark, frm.TextEdit1.Text)

            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle

            GridView5.FocusedColumn = GridView5.VisibleColumns(2)

            GridView5.ShowEditor()

            GridView5.UpdateCurrentRow()
        End If
    End Sub

    Private Sub GridView5_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GridView5.ShowingEditor
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton22_Click_1(sender As Object, e As EventArgs) Handles SimpleButton22.Click
        Try
            ' Opens the table detail view. Any exception is ignored.
            Child(New FrmTableDetail, False)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the KOT print choice as "1" or "0" under regposKotPrint through setreg each time the
    ''' box changes.
    ''' </summary>
    Private Sub ChkKotPrint_CheckedChanged(sender As Object, e As EventArgs) Handles ChkKotPrint.CheckedChanged
        Try

            If ChkKotPrint.Checked = True Then
                setreg(_ProductName, "regposKotPrint", "1")
            Else
                setreg(_ProductName, "regposKotPrint", "0")
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Resets the screen for a new order and reopens the table display.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", 0)
            LabelControl12.Text = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString

            ' Selecting and deleting all rows empties the order before rr() runs on the empty
            ' grid.
            GridView5.SelectAll()
            GridView5.DeleteSelectedRows()
            rr()

            ' If the box was unchecked, this fires ChkKotPrint_CheckedChanged, which saves "1". If
            ' it is already checked, nothing is saved.
            ChkKotPrint.Checked = True
            Invoice_No1 = ""
            CmbType.SelectedText = ""
            SimpleButton3.Enabled = True
            Child(New FrmTableDisplay, False)
            ' The labels take GblTableName and GblType as they stand after Child returns.
            lblTableName.Text = GblTableName
            lbltype.Text = GblType
            FillKotData()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Loads every parked line for the pressed tile's KOT number into GridView5 and recalculates
    ''' the order.
    ''' </summary>
    Private Sub TileView3_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView3.ItemPress

        Try
            GblKotNo = GetRowValue(TileView3, colKot_No1)

            Dim db = New DataClasses1DataContext

            ' AsEnumerable makes the filter run in memory over the rows read from Park_List1s, not
            ' in the database query.
            Dim parkedLines = From i In db.Park_List1s.AsEnumerable
                       Where i.Kot_No = GblKotNo
                       Select i

            If parkedLines Is Nothing Then Exit Sub

            ' The item list is cleared first, so pressing a tile replaces the grid's lines and
            ' does not add to them. If the KOT has no parked lines, the loop runs zero times and
            ' the grid stays empty.
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each parkedLine As Park_List1 In parkedLines
                ' Each parked line becomes a new grid row. Saving fills both colWithoutGSTRate_New
                ' and stablerate, and Taxable_Values fills both colTaxableValues and
                ' colwithoutGSTTotal.
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, parkedLine.Item)
                SetRowValue(GridView5, colType, parkedLine.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, parkedLine.Saving)
                SetRowValue(GridView5, GridColumn1, parkedLine.HSN_SAC)
                SetRowValue(GridView5, colQuantity, parkedLine.Quantity)
                ' The display column gets the bare quantity, with no measure suffix, unlike the
                ' text the plus and minus buttons build.
                SetRowValue(GridView5, colposweight, parkedLine.Quantity)
                SetRowValue(GridView5, GridColumn2, parkedLine._1_Rate)
                SetRowValue(GridView5, GridColumn3, parkedLine._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, parkedLine.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, parkedLine.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, parkedLine.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, parkedLine.Total_Amt_)
                SetRowValue(GridView5, colCGST, parkedLine.CGST)
                SetRowValue(GridView5, colCGSTAmt_, parkedLine.CGST_Amt_)
                SetRowValue(GridView5, colSGST, parkedLine.SGST)
                SetRowValue(GridView5, colSGSTAmt_, parkedLine.SGST_Amt_)
                SetRowValue(GridView5, colIGST, parkedLine.IGST)
                SetRowValue(GridView5, colIGSTAmt_, parkedLine.IGST_Amt_)
                SetRowValue(GridView5, colCESS, parkedLine.CESS)
                SetRowValue(GridView5, colCESSAmt_, parkedLine.CESS_Amt_)
                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, parkedLine.Saving)
                SetRowValue(GridView5, colmesure, parkedLine.mesure)
                SetRowValue(GridView5, ColKot_No, parkedLine.Kot_No)
                SetRowValue(GridView5, colInvoiceCode, parkedLine.Invoice_Code)
                ' The park id is kept on the row, so each line stays linked to its parked record.
                SetRowValue(GridView5, ColParkId, parkedLine.id)
                ' Per line, the row values are recalculated, the row is posted, and then rr and
                ' the overall totals run, so the totals include every line added so far.
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
                ' Runs once per line, so SimpleButton3 ends up disabled whenever at least one
                ' parked line was loaded.
                SimpleButton3.Enabled = False

            Next
            parkedLines = Nothing



        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Load Park List" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Rows added before the failure stay in the grid, and the message tells the user the
            ' load was partial.
            XtraMessageBox.Show("Parked items could not be loaded completely.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Saves the text in CmbType as the Type of the current table's master record.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Try


            ' Nothing happens unless CmbType has text. The value saved below is
            ' CmbType.Text, not SelectedText.
            If Not CmbType.Text = "" Then
                ' GblTableId is tested as a Boolean, so for a numeric id, zero leads to the
                ' warning below.
                If GblTableId Then


                    Dim db = New NewsDBMLDataContext
                    Dim tableRow As tblTable_Master

                    ' The record must match both GblTableName and GblTableId. If none matches,
                    ' ToList(0) throws and the outer Catch ends the handler without a message.
                    tableRow = (From i In db.tblTable_Masters
                               Where i.Table_Name = GblTableName And i.Table_ID = GblTableId).ToList(0)

                    If tableRow IsNot Nothing Then


                        With tableRow
                            ' Only Type changes. The data context tracks the edit, and
                            ' SubmitChanges writes it.
                            .Type = CmbType.Text
                        End With


                        Try

                            ' If SubmitChanges fails, the Catch shows the error. No success
                            ' message is shown and CmbType keeps its text.
                            db.SubmitChanges()

                            XtraMessageBox.Show("SuccessFull Edit Type", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            CmbType.SelectedText = ""
                        Catch ex As Exception
                            XtraMessageBox.Show("Type could not be saved." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                    End If
                Else
                    XtraMessageBox.Show("Please Select Order Type!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If


            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Try


            ' The row count is tested as a Boolean, so Panel1 is shown and brought to the front
            ' only when TileView3 has at least one data row.
            If TileView3.DataRowCount Then

                Panel1.Visible = True
                Panel1.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
