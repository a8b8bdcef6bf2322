' Runs the point-of-sale bill screen's save, discount, totals, item search and new-bill actions.
' Saving a bill numbers it from the company's last invoice and records stock, staff and payment
' data when the bill is paid. It then opens a fresh bill through SimpleButton9_Click. Total and
' discount label changes drive gettingoverallvalues, which writes the net amount and its paise.
' The search, brand and category boxes set filters on the four tile views. Barcode entry and
' belvivex narrow TileView1 for a moment so TileView1_ItemClick adds the matching item, then put
' the old filter back.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports DevExpress.XtraBars

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            WaitStart()
            ' Nothing happens without an open order number. With the payment-option box ticked the
            ' bill is not saved here; a paid bill instead opens the payment panel.
            If Invoice_No1 <> "" Then
                If ChkPayOption.Checked = False Then
                    ' An empty bill (no item rows) is silently skipped.
                    If GridView5.DataRowCount <> 0 Then
                        ' globalchangenames stays False for the whole save and is set back to True
                        ' after save() returns, or when a step fails.
                        globalchangenames = False
                        Dim DB As New DataClasses1DataContext
                        ' The newest invoice of this company, by id, gives the next number. If
                        ' there is none, the code GETCODE put on the bill when it was opened
                        ' stays.
                        Dim LastInvoiceID As Sale_Invoice = (From i In DB.Sale_Invoices Where i.Company_Code = _CompanyCode Select i).OrderByDescending(Function(i) i.id).FirstOrDefault
                        ' s becomes a zero mask of _InvoiceLength digits, so a length of 4 gives
                        ' the format "0000".
                        s.Clear()
                        For i = 1 To _InvoiceLength
                            s.Append("0")
                        Next
                        If Not LastInvoiceID Is Nothing Then
                            Dim LastID As String = LastInvoiceID.Invoice_ID
                            ' The prefix is cut off and the rest is incremented. VB's + turns the
                            ' digit string into a number, so with prefix "INV", last "INV0042" and
                            ' mask "0000" the bill becomes "INV0043" and the company's "New Sale
                            ' Last" gets 43.
                            Invoice_ID = LastID.Substring(Convert.ToInt32(_NewSalePrefix.Length))
                            SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString + 1)
                            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix + String.Format("{0:" + s.ToString + "}", Invoice_ID.ToString + 1))
                        End If
                        If ChkISPaid.Checked = True Then
                            'Inventory Save
                            saveinventory()
                            Linq_Management_ForNew()
                            Call Save_StaffMaster()
                            Call Save_PaymentOption()
                            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Ispaid", "Paid")
                        Else
                            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Ispaid", "UnPaid")
                        End If
                        save()
                        globalchangenames = True

                        ' After saving, a blank bill is started and every order selector is reset,
                        ' so the next sale begins from the walk-in customer.
                        SimpleButton9_Click(Nothing, Nothing)
                        rr()
                        cmbSales.EditValue = 0
                        cmdTable.EditValue = 0
                        CmbType.SelectedIndex = -1
                        CmbCaptain.EditValue = 0
                        CmbWaiter.EditValue = 0
                        CmbOrderType.SelectedIndex = 0
                        Invoice_No1 = ""
                        Fill_SaleAmt()
                        Get_KotNo()
                    End If
                Else
                    If ChkISPaid.Checked = True Then
                        ' The net amount and the discount (0 when the discount label is empty) are
                        ' copied to the payment panel, which then handles the payment.
                        Gbl_Amount = LabelControl10.Text
                        dtDetail = PayDetailTable()
                        GridControl4.DataSource = dtDetail
                        lblDiscount.Text = IIf(LabelControl12.Text <> "", LabelControl12.Text, 0.0)
                        PnlPaymentOption.BringToFront()
                        PnlPaymentOption.Visible = True
                    End If
                End If
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()

            ' Errors are appended to the log file and shown, and are not rethrown, so the screen
            ' stays open with the customer box working again.
            globalchangenames = True
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Take Order" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub


    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Reuses the quantity-entry dialog as a discount prompt by renaming its caption.
        Dim frm As ItemQuantity = New ItemQuantity
        frm.LabelControl3.Text = "Discount"
        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, frm)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
        flyout.ShowDialog()
        ' The typed value is written whichever way the flyout was closed.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", frm.TextEdit1.Text)
        ' A whole discount gets ".00" added, so "50" shows "50.00". Changing LabelControl12 fires
        ' its TextChanged handler, which recalculates the net total.
        LabelControl12.Text = IIf(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString.Contains("."), GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString(), GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString() + ".00")
    End Sub

    ''' <summary>
    ''' Instance shortcut that passes this screen's own labels and invoice binding to the shared
    ''' overload.
    ''' </summary>
    Sub gettingoverallvalues()
        gettingoverallvalues(LabelControl6, LabelControl8, LabelControl12, LabelControl10, SaleInvoiceBindingSource)
    End Sub
    ''' <summary>
    ''' Reads the total (LabelControl8) and discount (LabelControl12) texts, treating unreadable
    ''' ones as 0. It writes their difference to LabelControl10 and stores the paise in
    ''' RoundUpValue. Being Shared, it can work on another screen's controls passed in.
    ''' </summary>
    Friend Shared Sub gettingoverallvalues(LabelControl6 As Control, LabelControl8 As Control, LabelControl12 As Control, LabelControl10 As Control, SaleInvoiceBindingSource As BindingSource)
        Dim txtdiscountdata
        Dim txttaxdata
        Dim txttotaldata
        Try
            txttaxdata = Convert.ToDouble(LabelControl6.Text)
        Catch ex As Exception
            txttaxdata = 0
        End Try
        Try
            txttotaldata = Convert.ToDouble(LabelControl8.Text)
        Catch ex As Exception
            txttotaldata = 0
        End Try
        Try
            txtdiscountdata = Convert.ToDouble(LabelControl12.Text)
        Catch ex As Exception
            txtdiscountdata = 0
        End Try
        ' The net is first shown with decimals, so the paise can be read back from the text below.
        LabelControl10.Text = IIf((txttotaldata - txtdiscountdata).ToString().Contains("."), (txttotaldata - txtdiscountdata).ToString(), (txttotaldata - txtdiscountdata).ToString() + ".00")

        Try
            Dim str As String
            ' The two digits after the point are stored as RoundUpValue, so 1200.56 stores 56 and
            ' "1200.00" stores 0. With only one decimal digit a trailing 0 is added, so 1200.5
            ' stores 50.
            str = (LabelControl10.Text & "0").Substring(LabelControl10.Text.IndexOf(".") + 1, 2)
            ' If the paise cannot be read, RoundUpValue keeps its old value.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "RoundUpValue", Convert.ToInt32(str))
        Catch ex As Exception

        End Try

        Try
            ' The shown net is then replaced by a whole number. Convert.ToInt32 rounds to the
            ' nearest integer with halves going to even, so 1250.56 − 50 shows "1201" and 1200.5
            ' shows "1200".
            LabelControl10.Text = Convert.ToInt32(Convert.ToDouble(IIf((txttotaldata - txtdiscountdata).ToString().Contains("."), (txttotaldata - txtdiscountdata).ToString(), (txttotaldata - txtdiscountdata).ToString() + ".00"))).ToString
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Any change to the bill total recalculates the net. LabelControl10 has no handler here, so
    ''' the recalculation does not loop.
    ''' </summary>
    Private Sub LabelControl8_TextChanged(sender As Object, e As EventArgs) Handles LabelControl8.TextChanged

        gettingoverallvalues()

    End Sub

    Private Sub LabelControl12_TextChanged(sender As Object, e As EventArgs) Handles LabelControl12.TextChanged
        gettingoverallvalues()
    End Sub

    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown

        ' Empty input and keys other than Enter are ignored.
        If TextEdit2.Text <> "" Then
            If (e.KeyCode = Keys.Enter) Then
                Dim searchText As String
                Dim BParameter = TileView1.ActiveFilterString
                searchText = TextEdit2.Text
                ' Text before the first "*" is the barcode, so "8901234*3" searches 8901234. The
                ' split parts stay in strarr while TileView1_ItemClick runs and are cleared only
                ' after a match.
                strarr = searchText.Split("*")
                ' Single quotes are doubled so the barcode stays one literal in the filter
                ' expression.
                TileView1.ActiveFilterString = "([SKU/Barcode]= '" + strarr(0).Replace("'", "''") + "')"
                If TileView1.DataRowCount = 0 Then
                    Msg("BarCode Item Not Available! Sorry")
                Else
                    TileView1_ItemClick(Nothing, Nothing)
                    TextEdit2.Text = ""
                    Array.Clear(strarr, 0, strarr.Length)
                    TextEdit2.Focus()


                End If
                ' The filter in use before the scan is put back whether or not the barcode
                ' matched.
                TileView1.ActiveFilterString = BParameter

            End If
        End If

    End Sub

    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick
        ' Removes the selected bill lines, then runs rr again so the bill reflects the change.
        GridView5.DeleteSelectedRows()
        rr()
    End Sub
    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        ' The focused line's item is kept in EditRecordID, and the popup is filled with that
        ' line's values.
        EditRecordID = GetRowValue(GridView5, colItem)
        Dim frm As itemdetails = New itemdetails
        frm.TextEdit15.Text = GetRowValue(GridView5, colGSTDiscount)
        frm.TextEdit16.Text = GetRowValue(GridView5, GridColumn2)
        frm.TextEdit17.Text = GetRowValue(GridView5, GridColumn9)
        frm.TextEdit18.Text = GetRowValue(GridView5, colTaxableValues)
        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, frm)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        flyout.ShowDialog()
    End Sub
    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Try
            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            ' The old bill's item rows are cleared first, so the new invoice row starts with no
            ' lines.
            SaleInvoiceBindingSource.AddNew()
            ' the new bill's row is made current (Mono's BindingSource stays on the saved bill's row)
            SaleInvoiceBindingSource.MoveLast()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now)
            Dim DBB As New DataClasses1DataContext
            ' The customer defaults to this company's "Visitor" business. When none exists
            ' FirstOrDefault gives 0, and the customer box is left as it was.
            Dim BId As Integer = DBB.linqBusinesses.Where(Function(i) i.User_Name = "Visitor" And i.Business_Name = "Visitor" And i.Company_Code = _CompanyCode).Select(Function(i) i.id).FirstOrDefault
            If Not BId = Nothing Then
                LookUpEdit1.EditValue = BId
            End If
            cmbSales.EditValue = 0
            cmdTable.EditValue = 0
            CmbType.SelectedIndex = -1
            CmbCaptain.EditValue = 0
            CmbWaiter.EditValue = 0
            CmbOrderType.SelectedIndex = 0
            Invoice_No1 = ""
        Catch ex As Exception
            ' Errors here are logged but not shown to the user.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS SimpleButton9.Click" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub PanelControl4_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl4.Paint
        ' Draws a silver border on each paint of the panel.
        ControlPaint.DrawBorder(e.Graphics, PanelControl4.ClientRectangle, Color.Silver, ButtonBorderStyle.Solid)
    End Sub
    Private Sub SimpleButton6_Click_2(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Dim action As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction
        action.Caption = "Tax Details!"
        ' The message lists the IGST, CGST, SGST and CESS totals of the bill lines, one per line.
        action.Description = "IGST " + GetTotal(colIGSTAmt_).ToString + vbNewLine + "CGST " + GetTotal(colCGSTAmt_).ToString + vbNewLine + "SGST " + GetTotal(colSGSTAmt_).ToString + vbNewLine + "CESS " + GetTotal(colCESSAmt_).ToString
        Dim command1 As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand()
        command1.Text = "OK"
        command1.Result = DialogResult.Yes
        action.Commands.Add(command1)
        Dim properties As DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties()
        properties.ButtonSize = New Size(100, 40)
        properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
        DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me.FindForm(), action, properties)

    End Sub

    Private Sub GridLookUpEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit3.EditValueChanged
        ' Brands are reloaded for the chosen product type. Clearing the search box then fires
        ' TextEdit1_EditValueChanged if it held text, which wipes every tile-view filter. That
        ' leaves only the new product-type filter and an empty name filter.
        BrandTableAdapter.Fill(DrateNex_OfficeDataSet.Brand, GridView1.GetFocusedRowCellValue(colid2))
        TextEdit1.Text = ""
        Try
            ' The same product-type filter goes on all four tile views. If there is no focused
            ' row, ToString fails and no view is filtered.
            Me.TileView1.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & Me.GridView1.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView3.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & Me.GridView1.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView4.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & Me.GridView1.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView5.Columns("Product Type").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Product Type] = " & Me.GridView1.GetFocusedRowCellValue("id").ToString & "")

        Catch ex As Exception

        End Try


    End Sub

    Private Sub GridLookUpEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit2.EditValueChanged
        Try
            ' Setting only the Brand column's filter keeps any product-type or name filter already
            ' set on that view.
            Me.TileView1.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & Me.GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView3.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & Me.GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView4.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & Me.GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
            Me.TileView5.Columns("Brand").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Brand] = " & Me.GridLookUpEdit2View.GetFocusedRowCellValue("id").ToString & "")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged

        Try

            ' Every existing filter, including category and brand, is dropped before the name
            ' filter is set. Typing a search therefore searches across all items.
            TileView1.ActiveFilterString = ""
            TileView3.ActiveFilterString = ""
            TileView4.ActiveFilterString = ""
            TileView5.ActiveFilterString = ""
            ' A substring match, so "tea" finds any item whose name contains "tea".
            Me.TileView1.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            Me.TileView3.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            Me.TileView4.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")
            Me.TileView5.Columns("Item Name").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[Item Name] LIKE '%" & TextEdit1.Text & "%'")

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Adds the item picked in GridLookUpEdit1 to the bill. TileView1 is narrowed to that item's
    ''' id, TileView1_ItemClick is run, and the previous filter is then restored.
    ''' </summary>
    Public Sub belvivex()
        Dim BParameter = TileView1.ActiveFilterString
        TileView1.ActiveFilterString = "[id] = " + (CType(GridLookUpEdit1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEditBase).View).GetFocusedRowCellValue("id").ToString
        If TileView1.DataRowCount = 0 Then
            ' No tile matches when nothing valid is picked, so the user is asked to search first.
            Msg("First enter search criteria")
        Else
            TileView1_ItemClick(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView1.ActiveFilterString = BParameter
    End Sub

    ''' <summary>
    ''' Same as belvivex, but on TileView3.
    ''' </summary>
    Public Sub belvivex1()
        ' The filter in use before the pick is saved here and put back at the end.
        Dim BParameter = TileView3.ActiveFilterString
        TileView3.ActiveFilterString = "[id] = " + (CType(GridLookUpEdit1.Properties, DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEditBase).View).GetFocusedRowCellValue("id").ToString
        If TileView3.DataRowCount = 0 Then
            Msg("First enter search criteria")
        Else
            TileView3_ItemClick(Nothing, Nothing)
            TextEdit2.Text = ""
            TextEdit2.Focus()
        End If
        TileView3.ActiveFilterString = BParameter
    End Sub

End Class
