' Handles two payment buttons on the sale print form: on account and lay-off. On account checks
' that the selected sale's business has a balance ledger row for the current company, prefills the
' unpaid amount and shows the detail entry panel with lbltype set to "ONAC". Lay-off adds the
' remaining grand total to dtDetail as a payment row and enables SimpleButton4 once the payments
' match the total. Both handlers append any exception to Setting\log.txt under the startup path.
Imports System.IO
Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btn_OnAC_Click(sender As Object, e As EventArgs) Handles btn_OnAC.Click
        Try

            Dim db As New DataClasses1DataContext

            ' Only the newest ledger row, by descending id, is fetched, and only its existence is
            ' checked.
            Dim lastLedger = (From i In db.Business_Balance_Ledgers
                        Where i.Identy = Val(GetRowValue(Me.GridView1, Me.colSaleInvoice_BusinessName)) And i.Company_Code = _CompanyCode
                       Order By i.id Descending
                      ).FirstOrDefault

            ' With no ledger row the handler exits silently and the panels stay as they were.
            If lastLedger Is Nothing Then Exit Sub
            Dim paidSoFar As Double = Me.GridView6.Columns.Item("Amount").Summary.Item(0).SummaryValue
            ' The amount is what remains, for example a Gbl_Amount of 100 with 30 already paid
            ' gives 70.
            txtAmount.Text = Gbl_Amount - Val(paidSoFar)
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            txtDetail.Visible = True
            lbltype.Text = "ONAC"
            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            Dim strPath As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(strPath, Environment.NewLine + "POS OnA/C" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btn_LAYOFF_Click(sender As Object, e As EventArgs) Handles btn_LAYOFF.Click
        Try

            Dim paidSoFar As Object = Me.GridView6.Columns.Item("Amount").SummaryItem.SummaryValue
            ' For example, a grand total of 500 with a summary of 200 adds a 300 row.
            Dim remaining As Double = Convert.ToDouble(GetRowValue(Me.GridView1, colGrandTotal)) - Convert.ToDouble(paidSoFar)
            ' A non-numeric user name or company code makes Convert.ToInt32 throw, and the
            ' exception is logged.
            dtDetail.Rows.Add(remaining, "LAY OFF", "", "", Convert.ToInt32(_UserName), Convert.ToInt32(_CompanyCode))

            GridControl4.DataSource = dtDetail
            Dim Paidamount As Double = Convert.ToDouble(dtDetail.Compute("SUM(Amount)", ""))
            ' The sum and the total are compared as Decimal, so the button is enabled only on an
            ' exact match.
            If CDec(Paidamount) = CDec(Convert.ToDouble(GetRowValue(Me.GridView1, colGrandTotal))) Then
                SimpleButton4.Enabled = True
            End If

        Catch ex As Exception
            Dim strPath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(strPath, Environment.NewLine + "POS LayOff" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
