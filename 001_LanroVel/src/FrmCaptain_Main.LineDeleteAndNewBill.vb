' Handles three actions on the POS screen's bill grid, plus one paint step. Deleting a focused
' line takes that line's amounts out of its parked bill's totals, removes the line from the
' database and then removes the grid row. A second grid button copies the line's discount, tax and
' taxable values into an item-details control and shows it as a popup dialog. The new-bill button
' clears the item list and appends a fresh invoice row with a generated code and the current date
' and time. It also preselects the company's Visitor business when one exists.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.IO
Imports System.Security.Cryptography
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports SuperSocket.ClientEngine
Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick
        ' With an empty invoice code, or the 0 of a line not yet ordered, nothing in the database
        ' changes, and only the grid row is removed.
        If Val(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, GridView5.Columns("Invoice Code")).ToString) = 0 Then

        Else
            Dim dc As New DataClasses1DataContext


            ' The parked bill header is the first Parks row in this company with the focused
            ' invoice code. Indexing with (0) needs at least one such row.
            Dim parked = (From cust In dc.Parks Where ((cust.Invoice_ID = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, GridView5.Columns("Invoice Code")).ToString()) And cust.Company_Code = _CompanyCode)).ToList()(0)

            ' The item is matched by park id, invoice code and KOT number within the company. If
            ' no row matches, parkedLine is Nothing.
            Dim parkedLine = (From cust In dc.Park_List1s Where CDbl(cust.id) = Val((GetRowValue(Me.GridView5, Me.ColParkId))) And
                             CDbl(cust.Invoice_Code) = Val((GetRowValue(Me.GridView5, colInvoiceCode))) And
                             CDbl(cust.Kot_No) = Val((GetRowValue(Me.GridView5, Me.ColKot_No))) And
                             cust.Company_Code = _CompanyCode).FirstOrDefault()


            If parkedLine IsNot Nothing Then
            ' Each bill total drops by the line's own amount. For a line with Total_Amt_ 100, CGST
            ' 9 and SGST 9, Total_Invoice and Grand_Total fall by 100, Total_Tax falls by 18 and
            ' POSfinalpayment falls by 118.
            parked.Total_Invoice = parked.Total_Invoice - parkedLine.Total_Amt_
            parked.Total_Discount = parked.Total_Discount - parkedLine.Total_Discount
            parked.Total_Taxable = parked.Total_Taxable - parkedLine.Taxable_Values

            parked.Total_Tax = (parked.Total_Tax - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_))
            parked.Total_IGST = (parked.Total_IGST - (parkedLine.IGST_Amt_))
            parked.Total_CGST = (parked.Total_CGST - (parkedLine.CGST_Amt_))
            parked.Total_CESS = (parked.Total_CESS - (parkedLine.CESS_Amt_))
            parked.Total_SGST = (parked.Total_SGST - (parkedLine.SGST_Amt_))
            parked.Grand_Total = (parked.Grand_Total - (parkedLine.Total_Amt_))


            parked.POSfinalpayment = (parked.POSfinalpayment - (parkedLine.IGST_Amt_ + parkedLine.CGST_Amt_ + parkedLine.CESS_Amt_ + parkedLine.SGST_Amt_ + parkedLine.Total_Amt_))

            ' If saving the adjusted totals fails, the error is ignored and the line is still
            ' deleted below.
            Try
                dc.SubmitChanges()
            Catch
            End Try
            End If
            If Not parkedLine Is Nothing Then
                dc.Park_List1s.DeleteOnSubmit(parkedLine)
                ' This second save is outside any Try, so a failure here leaves the handler before
                ' the grid row is removed.
                dc.SubmitChanges()

            End If
        End If
            ' Both branches reach this line, so the grid row is removed whether or not a database
            ' line was found.
            GridView5.DeleteSelectedRows()

        rr()
    End Sub
    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        ' EditRecordID is set from the focused row's item before the dialog opens.
        EditRecordID = GetRowValue(GridView5, Me.colItem)
        Dim ctrl As New itemdetails
        ctrl.TextEdit15.Text = GetRowValue(GridView5, Me.colGSTDiscount)
        ctrl.TextEdit16.Text = GetRowValue(GridView5, GridColumn2)
        ctrl.TextEdit17.Text = GetRowValue(GridView5, GridColumn9)
        ctrl.TextEdit18.Text = GetRowValue(GridView5, colTaxableValues)

        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm(), ctrl)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        ' ShowDialog blocks until the popup is closed.
        flyout.ShowDialog()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Try
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            SaleInvoiceBindingSource.AddNew()
            ' the new bill's row is made current (Mono's BindingSource stays on the saved bill's row)
            SaleInvoiceBindingSource.MoveLast()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", Now())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", Now())
            Dim dc As New DataClasses1DataContext
            Dim visitorId As Integer
            ' FirstOrDefault yields 0 when no Visitor business exists, and then the lookup keeps
            ' its current value.
            visitorId = (From i In dc.linqBusinesses Where i.User_Name = "Visitor" And i.Business_Name = "Visitor" And i.Company_Code = _CompanyCode Select i.id).FirstOrDefault
            If visitorId <> 0 Then
                LookUpEdit1.EditValue = visitorId
            End If
            ' Invoice_No1 is cleared and SimpleButton3 is enabled again for the new bill.
            Invoice_No1 = ""
            SimpleButton3.Enabled = True
        Catch ex As Exception
            ' Any failure is appended to Setting\log.txt under the application folder, with the
            ' handler name, the message and the tail of the stack trace.
            Dim logPath As String
            logPath = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logPath, Environment.NewLine & "POS SimpleButton9.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub PanelControl4_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl4.Paint
        ' The silver solid border is drawn around the panel's client area on every paint.
        ControlPaint.DrawBorder(e.Graphics, PanelControl4.ClientRectangle, Color.Silver, ButtonBorderStyle.Solid)
    End Sub
End Class
