' Fills the POS buttons with today's sales total and the counter's latest closing cash, and issues
' the next sale invoice code and park number. Fill_SaleAmt runs both queries on one connection and
' reuses one table. GETCODE and GETCODE_Park read a counter from the current company row through
' CompanyBindingSource, write back the counter plus one and return the new value. Each call
' therefore uses up one number, and the bound row holds the last number issued.
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraNavBar.ViewInfo
Imports DevExpress.Utils.Menu
Imports System.Text.RegularExpressions
Imports DevExpress.XtraGrid.Columns
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Text
Imports DevExpress.XtraPivotGrid
Imports System.Text.Encoding
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Card.ViewInfo

Partial Public Class frmPOSMain1

    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "            Add On "
    Private Sub Fill_SaleAmt()
        Try
            Dim dt As New DataTable

            Using cn As New SqlConnection(con)
            cn.Open()
            ' The rows are limited to this company, so grouping by date and company gives at most
            ' one row, the day's sales, for the button caption.
            Dim cmd As New SqlCommand("Select Sum([Grand Total]) as Sale_Amt,[Invoice Date],[Company Code] from [dbo].[Sale Invoice] where [Invoice Date] = @InvoiceDate and [Company Code]=@CompanyCode group by [Invoice Date],[Company Code]", cn)
            cmd.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)

            Using da As SqlDataAdapter = New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using

            ' With no sales today the query returns no row, and the caption keeps its earlier
            ' text. Convert.ToInt32 rounds to the nearest whole rupee, with halves going to the
            ' even number, so 1234.5 shows as 1234.
            If dt.Rows.Count > 0 Then

                btnTodaySales.Caption = "Today Sales Rs." & System.Convert.ToInt32(dt.Rows(0).Item("Sale_Amt"))

            End If

            ' Takes the newest Staff_Master row by P_Date for this billing counter and company.
            Dim cmd1 As New SqlCommand("select top 1 (Closing_Amount) as Closing_Amount,Company_Code,Billing_Counter, P_Date from Staff_Master where Billing_Counter=@CounterName and Company_Code=@CompanyCode order by P_Date desc", cn)
            cmd1.Parameters.AddWithValue("@CounterName", CStr(GblCounterName))
            cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
            ' Clear drops the sales row but keeps its columns. Fill then adds the Staff_Master
            ' columns, so row 0 holds the closing amount.
            dt.Clear()
            Using da1 As SqlDataAdapter = New SqlDataAdapter(cmd1)
                da1.Fill(dt)
            End Using
            If dt.Rows.Count > 0 Then
                btnCashCounter.Caption = "Cash Counter Rs." & System.Convert.ToInt32(dt.Rows(0).Item("Closing_Amount"))
            End If

            cn.Close()
            End Using
        Catch ex As Exception
            ' A failure in either query is appended to a log file under the startup folder instead
            ' of being raised, and the captions stay as they were.
            Dim outfile As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(outfile, Environment.NewLine & "POS Fill Sale Amt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Function GETCODE()
        Dim SerialNO As String
        Dim LastSerialNo As Integer
        Dim build As New System.Text.StringBuilder
        ' Builds one zero per _InvoiceLength digit as a custom format. With length 5 and last
        ' number 41, the code is the prefix followed by 00042. Larger numbers are not cut, so
        ' 123456 stays six digits.
        For i As Integer = 1 To _InvoiceLength
            build.Append("0")
        Next

        ' Val gives 0 for an empty or non-numeric value, so the first code is numbered 1.
        LastSerialNo = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))

        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", LastSerialNo + 1)

        SerialNO = _NewSalePrefix & String.Format("{0:" + build.ToString() + "}", LastSerialNo + 1)
        Return (SerialNO)
    End Function
    Public Function GETCODE_Park()
        Dim SerialNO As Integer
        Dim LastSerialNo As Integer
        Dim build As New System.Text.StringBuilder
        For i As Integer = 1 To _InvoiceLength
            build.Append("0")
        Next

        ' Uses its own counter, separate from New Sale Last, and returns the plain number without
        ' prefix or padding.
        LastSerialNo = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID"))

        SetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID", LastSerialNo + 1)

        SerialNO = LastSerialNo + 1

        Return (SerialNO)
    End Function

#End Region

End Class
