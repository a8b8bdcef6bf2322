' Shows point-of-sale counters on the form: the next KOT number from the company record, today's
' sales total and the latest cash-counter closing amount. Both routines filter on _CompanyCode, so
' it must be set before either runs. Get_KotNo reads through the LINQ data context. Fill_SaleAmt
' runs two SQL queries over one open connection and reuses a single DataTable for both. Errors are
' not raised; each catch appends the error and the tail of its stack trace to Setting\log.txt
' under the startup folder.
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraReports
Imports System.Data.SqlClient
Imports DevExpress.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Runtime.InteropServices

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub Get_KotNo()
        Get_KotNo(lblKotNo)
    End Sub
    ''' <summary>
    ''' Shared so other code can fill any label; the private overload above passes this form's
    ''' lblKotNo. With no matching company row, the label keeps its text.
    ''' </summary>
    Friend Shared Sub Get_KotNo(lblKotNo As DevExpress.XtraEditors.LabelControl)
        Try
            Dim Db As New DataClasses1DataContext

            Dim obj = (From j In Db.Companies
                       Where j.id = _CompanyCode
                       Select j).FirstOrDefault
            If obj IsNot Nothing Then
                Try
                    lblKotNo.Text = obj.Kot_No
                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt",
                                            Environment.NewLine + "POS Get Kot NO" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

                End Try

            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt",
                            Environment.NewLine + "POS Get Kot No" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try

    End Sub
    Private Sub Fill_SaleAmt()
        Try
            Dim dt As New DataTable
            Using Sqlcon As New SqlConnection(con)
            Sqlcon.Open()
            Dim cmd As New SqlCommand("Select Sum([Grand Total]) as Sale_Amt,[Invoice Date],[Company Code] from [dbo].[Sale Invoice] where [Invoice Date] = @InvoiceDate and [Company Code]=@CompanyCode group by [Invoice Date],[Company Code]", Sqlcon)
            ' The date is sent as a yyyy-MM-dd string, so only invoices dated exactly today are
            ' summed.
            cmd.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            Using da = New Data.SqlClient.SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            ' The grouping gives one row for the day, and the caption takes row 0. With no
            ' invoices today there are no rows, and the caption keeps its old text.
            If dt.Rows.Count > 0 Then
                ' The total is rounded to a whole number for display, so 1520.6 shows as 1521.
                btnTodaySales.Caption = "Today Sales Rs." & Convert.ToInt32(dt.Rows(0).Item("Sale_Amt"))
            End If
            Dim cmd1 As New SqlCommand("select top 1 (Closing_Amount) as Closing_Amount,Company_Code,Billing_Counter, P_Date from Staff_Master where Billing_Counter=@CounterName and Company_Code=@CompanyCode order by P_Date desc", Sqlcon)
            ' A counter name of Nothing is sent as an empty string, which matches only a blank
            ' Billing_Counter.
            cmd1.Parameters.AddWithValue("@CounterName", If(GlobalModule.GblCounterName, String.Empty))
            cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            ' Clearing drops the sales rows but keeps their columns, so the row check below counts
            ' only the staff query's result.
            dt.Clear()
            Using da = New Data.SqlClient.SqlDataAdapter(cmd1)
                da.Fill(dt)
            End Using
            If dt.Rows.Count > 0 Then
                btnCashCounter.Caption = "Cash Counter Rs." & Convert.ToInt32(dt.Rows(0).Item("Closing_Amount"))
                ' The global keeps the unrounded amount, while the caption above shows it rounded.
                GblCashAmount = Convert.ToDouble(dt.Rows(0).Item("Closing_Amount"))
            End If
            Sqlcon.Close()
            End Using
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt",
                               Environment.NewLine + "POS Fill Sale Amt" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try

    End Sub

End Class
