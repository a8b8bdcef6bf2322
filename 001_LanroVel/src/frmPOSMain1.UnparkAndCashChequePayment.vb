' Restores parked bills into the sale grid, deletes parked bills, opens helper tools, and collects
' the payment lines for a sale. The unpark handlers read the invoice id from the selected
' GridView4 row and filter Park_List1s by that id and _CompanyCode. Each matching line is written
' into GridView5 and committed, and the totals are recalculated after every line; the delete
' handlers also remove the Park header and its lines. For payments, btn_Cash or btn_Cheque
' prefills the remaining amount and sets lbltype. btn_ok then appends a row to dtDetail for that
' type and enables SimpleButton15 once the paid amount plus discount equals LabelControl10. Every
' handler that catches an error appends it to Setting\log.txt under the startup path.
Imports Newtonsoft
Imports System.IO
Imports System.IO.Ports
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraRichEdit
Imports DevExpress.Spreadsheet
Imports DevExpress.Charts
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraCharts

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Restores the selected parked invoice without removing its Park or Park_List1 records, so the
    ''' same parked bill stays in the list and can be restored again.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles btnUnpark.Click
        Try
            Dim invid As Integer
            invid = GetRowValue(GridView4, colInvoiceID)
            Dim m As New DataClasses1DataContext
            ' AsEnumerable makes the filter run in memory over the fetched Park_List1s rows, and
            ' the query only executes when the For Each below enumerates it.
            Dim query = From p In m.Park_List1s.AsEnumerable Where p.Invoice_Code = invid And p.Company_Code = _CompanyCode Select p

            ' An invoice with no parked lines still gets past this point: the loop adds no rows,
            ' and the panels below are re-enabled anyway.
            If query Is Nothing Then Exit Sub
            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()

            For Each r In query
                ' Some parked fields feed two columns each: Quantity fills colQuantity and
                ' colposweight, Taxable_Values fills colTaxableValues and colwithoutGSTTotal, and
                ' Saving fills colWithoutGSTRate_New and stablerate.
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, r.Item)
                SetRowValue(GridView5, colType, r.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, r.Saving)
                SetRowValue(GridView5, GridColumn1, r.HSN_SAC)
                SetRowValue(GridView5, colQuantity, r.Quantity)
                SetRowValue(GridView5, colposweight, r.Quantity)
                SetRowValue(GridView5, GridColumn2, r._1_Rate)
                SetRowValue(GridView5, GridColumn3, r._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, r.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, r.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, r.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, r.Total_Amt_)

                SetRowValue(GridView5, colCGST, r.CGST)
                SetRowValue(GridView5, colCGSTAmt_, r.CGST_Amt_)
                SetRowValue(GridView5, colSGST, r.SGST)
                SetRowValue(GridView5, colSGSTAmt_, r.SGST_Amt_)
                SetRowValue(GridView5, colIGST, r.IGST)
                SetRowValue(GridView5, colIGSTAmt_, r.IGST_Amt_)
                SetRowValue(GridView5, colCESS, r.CESS)
                SetRowValue(GridView5, colCESSAmt_, r.CESS_Amt_)
                ' Every restored line is flagged as weighed by machine, whatever the parked record
                ' held.
                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, r.Saving)
                SetRowValue(GridView5, colmesure, r.mesure)
                ' After the values are set, LeaveOrEditvalueEvent runs, then UpdateCurrentRow
                ' commits the new row before rr and gettingoverallvalues run, so the totals are
                ' recomputed once per restored line.
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next
            ' Re-enables the sale panels and hides Panel1 and Panel2 once every line is in the
            ' grid.
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False
        Catch ex As Exception
            ' The failure is only written to the log and the user sees no message; the text is the
            ' exception message followed by the stack trace from its last "c" onward.
            Dim StrPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Parkes btnUnpark" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


    ''' <summary>
    ''' Does the same restore as btnUnpark, then deletes the Park header and every Park_List1 line,
    ''' so the parked bill can't be restored a second time.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles btnUnparkandDel.Click
        Try
            Dim invid As Integer
            invid = GetRowValue(GridView4, colInvoiceID)
            Dim m As New DataClasses1DataContext
            Dim park As Park

            Dim query As IEnumerable(Of Park_List1)

            ' The deferred query is enumerated twice: once to fill the grid and again in the
            ' delete loop, which re-reads Park_List1s through the same context.
            query = From p In m.Park_List1s.AsEnumerable Where p.Invoice_Code = invid And p.Company_Code = _CompanyCode Select p

            If query Is Nothing Then Exit Sub


            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()

            For Each r In query
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, r.Item)
                SetRowValue(GridView5, colType, r.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, r.Saving)
                SetRowValue(GridView5, GridColumn1, r.HSN_SAC)
                SetRowValue(GridView5, colQuantity, r.Quantity)
                SetRowValue(GridView5, colposweight, r.Quantity)
                SetRowValue(GridView5, GridColumn2, r._1_Rate)
                SetRowValue(GridView5, GridColumn3, r._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, r.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, r.Taxable_Values)
                SetRowValue(GridView5, colwithoutGSTTotal, r.Taxable_Values)
                SetRowValue(GridView5, colTotalAmt_, r.Total_Amt_)

                SetRowValue(GridView5, colCGST, r.CGST)
                SetRowValue(GridView5, colCGSTAmt_, r.CGST_Amt_)
                SetRowValue(GridView5, colSGST, r.SGST)
                SetRowValue(GridView5, colSGSTAmt_, r.SGST_Amt_)
                SetRowValue(GridView5, colIGST, r.IGST)
                SetRowValue(GridView5, colIGSTAmt_, r.IGST_Amt_)
                SetRowValue(GridView5, colCESS, r.CESS)
                SetRowValue(GridView5, colCESSAmt_, r.CESS_Amt_)
                SetRowValue(GridView5, colweightfrommachine, True)
                SetRowValue(GridView5, stablerate, r.Saving)
                SetRowValue(GridView5, colmesure, r.mesure)
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next

            ' Park.Invoice_ID is matched as a string, so the integer id is converted;
            ' FirstOrDefault gives Nothing when no header matches, and control then goes to the
            ' catch after the grid rows were already added.
            park = (From i In m.Parks Where i.Invoice_ID = Convert.ToString(invid) And i.Company_Code = _CompanyCode Select i).FirstOrDefault

            ' The header delete is committed on its own, and each line is then committed by a
            ' separate SubmitChanges call, so the header and lines are not removed in one batch.
            m.Parks.DeleteOnSubmit(park)
            m.SubmitChanges()

            For Each r In query
                m.Park_List1s.DeleteOnSubmit(r)
                m.SubmitChanges()
            Next
            query = Nothing
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Parkes btnUnparkandDel" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected parked bill, header first and then its lines, without loading anything
    ''' into the sale grid.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim m As New DataClasses1DataContext
            Dim invid As Integer
            Dim park As Park
            invid = GetRowValue(GridView4, colInvoiceID)

            ' When no header matches, the DeleteOnSubmit below sends control to the catch, and the
            ' Park_List1 lines are left in place.
            park = (From i In m.Parks Where i.Invoice_ID = invid.ToString() And i.Company_Code = _CompanyCode Select i).FirstOrDefault

            m.Parks.DeleteOnSubmit(park)
            m.SubmitChanges()

            Dim query = From p In m.Park_List1s.AsEnumerable Where p.Invoice_Code = invid And p.Company_Code = _CompanyCode Select p
            If query Is Nothing Then Exit Sub
            For Each r In query

                m.Park_List1s.DeleteOnSubmit(r)
                m.SubmitChanges()
            Next
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Parkes btnDelete" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Starts the Windows calculator as a separate process.
    ''' </summary>
    Private Sub SimpleButton13_Click_1(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        Try
            Process.Start("calc.exe")
        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Calculator" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton14_Click_1(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Try


            ' Looks for the on-screen keyboard in SysWOW64 first and then in system32; if neither
            ' file exists, nothing starts and nothing is logged.
            If File.Exists("c:\windows\SysWOW64\osk.exe") Then


                Dim pInfo = New ProcessStartInfo()
                pInfo.FileName = "c:\windows\SysWOW64\osk.exe"

                Dim p = Process.Start(pInfo)

            ElseIf File.Exists("c:\windows\system32\osk.exe") Then
                Dim pInfo = New ProcessStartInfo()
                pInfo.FileName = "c:\windows\system32\osk.exe"

                Dim p = Process.Start(pInfo)
            End If
        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS KeyBoard" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty table whose column order matches the positional Rows.Add calls in btn_ok:
    ''' Amount, PayType, Detail, Tra_ID, User_ID, Company_Code.
    ''' </summary>
    Function PayDetailTable() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Amount", GetType(Double))
        dt.Columns.Add("PayType", GetType(String))
        dt.Columns.Add("Detail", GetType(String))
        dt.Columns.Add("Tra_ID", GetType(String))
        dt.Columns.Add("User_ID", GetType(Integer))
        dt.Columns.Add("Company_Code", GetType(Integer))
        Return dt

    End Function
    ''' <summary>
    ''' Resets the payment entry fields and hides PnlDetail after a payment line is accepted; any
    ''' error here is ignored.
    ''' </summary>
    Sub Clear()
        Try
            txtAmount.Text = ""
            txtDetail.Text = ""
            txtTraID.Text = ""
            cmbBank.Text = ""
            CmbWallet.Text = ""
            PnlDetail.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry panel for a cash payment and hides the cheque panels and the bank and wallet
    ''' selectors.
    ''' </summary>
    Private Sub btn_Cash_Click(sender As Object, e As EventArgs) Handles btn_Cash.Click
        Try
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            Dim amtpaid As Double
            ' Both amounts are floored before subtracting, so the fractions are dropped:
            ' Gbl_Amount 1050.75 with 300.50 already paid prefills 1050 - 300 = 750.
            amtpaid = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = (Convert.ToInt32(Math.Floor(Gbl_Amount))) - (Convert.ToInt32(Math.Floor(amtpaid)))
            cmbBank.Visible = False
            CmbWallet.Visible = False
            lbltype.Text = "CASH"
            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Cash" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        Try
            ' lbltype decides which text goes into Detail: txtDetail for CASH and ONAC, cmbBank
            ' for cheque and cards, CmbWallet for WALLET. Any other label adds no row. An empty or
            ' non-numeric amount, or a non-numeric _UserName, throws here, so no row is added and
            ' the fields are kept.
            If lbltype.Text = "CASH" Or lbltype.Text = "ONAC" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(txtDetail.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "CHEQUE" Or lbltype.Text = "CREDIT CARD" Or lbltype.Text = "DEBIT CARD" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(cmbBank.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            If lbltype.Text = "WALLET" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(CmbWallet.Text), Convert.ToString(txtTraID.Text), Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))
            End If
            GridControl4.DataSource = dtDetail
            Dim amtpaid As Double
            ' The discount counts as paid. For example, rows of 600 and 400 plus a discount of 50
            ' give 1050, which matches a LabelControl10 of 1050.00.
            amtpaid = Convert.ToDouble(dtDetail.Compute("SUM(Amount)", "")) + Convert.ToDouble(lblDiscount.Text)
            ' Both sides are rounded to two decimals, so paying the bill to the cent enables
            ' SimpleButton15.
            If Math.Round(amtpaid, 2) = Math.Round(CDbl(LabelControl10.Text), 2) Then
                ' This handler only ever enables the button and never turns it off again.
                SimpleButton15.Enabled = True
            End If
            ' Runs only when the row was added without error, so a failed entry leaves the typed
            ' values for correction.
            Clear()
        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS OK" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the cheque panels and prefills the same whole-unit balance as cash. FillCheque runs
    ''' after lbltype is set to CHEQUE, and focus goes to the bank selector.
    ''' </summary>
    Private Sub btn_Cheque_Click(sender As Object, e As EventArgs) Handles btn_Cheque.Click
        Try
            Panel4.Visible = True
            Panel5.Visible = True
            PnlDetail.Visible = True
            Dim amtpaid As Double
            amtpaid = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = (Convert.ToInt32(Math.Floor(Gbl_Amount))) - (Convert.ToInt32(Math.Floor(amtpaid)))
            lbltype.Text = "CHEQUE"
            FillCheque()
            txtDetail.Visible = False
            CmbWallet.Visible = False
            cmbBank.Visible = True
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            Dim StrPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(StrPath, System.Environment.NewLine & "POS Cheque" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
