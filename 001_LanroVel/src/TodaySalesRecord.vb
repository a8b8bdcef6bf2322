Imports System.Data.SqlClient

''' <summary>
''' Today's sales of this company: every bill of the day, its total, and the payments by pay type.
''' Opened from the POS screens' "Today Sales" button.
''' </summary>
Public Class TodaySalesRecord

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Both queries run on one open connection and fill their tables before anything is bound, so
    ''' the grid and labels are set only when both queries succeed. Any exception stops the load and
    ''' is appended to log.txt in the Setting folder beside the program, not shown to the user.
    ''' </summary>
    Private Sub TodaySalesRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Dim pay As New DataTable
            Using Sqlcon As New SqlConnection(GblConectionString)
                Sqlcon.Open()
                Dim cmd As New SqlCommand("select [Invoice ID], [Invoice Date], [Counter_Name], [OrderType], [Ispaid], [Total Taxable], [Total Tax], [Grand Total], [POSfinalpayment] from [Sale Invoice] where [Invoice Date] = @InvoiceDate and [Company Code] = @CompanyCode order by [id]", Sqlcon)
                ' The date goes in as a "yyyy-MM-dd" string for the server to convert, and bills
                ' match only when [Invoice Date] equals today's date.
                cmd.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                ' Payments are joined back to [Sale Invoice] on both invoice ID and company code,
                ' so only payments on today's bills of this company are summed. The result has one
                ' row per PayType.
                Dim cmd1 As New SqlCommand("select p.[PayType], sum(p.[Amount]) as Amount from [Payment_Option] p inner join [Sale Invoice] s on s.[Invoice ID] = p.[Invoice_ID] and s.[Company Code] = p.[Company_Code] where s.[Invoice Date] = @InvoiceDate and p.[Company_Code] = @CompanyCode group by p.[PayType]", Sqlcon)
                cmd1.Parameters.AddWithValue("@InvoiceDate", Date.Now.Date.ToString("yyyy-MM-dd"))
                cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                Using da As New SqlDataAdapter(cmd1)
                    da.Fill(pay)
                End Using
            End Using
            GridControl1.DataSource = dt
            ' Val reads each Grand Total from its text. A DBNull becomes an empty string, which
            ' Val turns into 0, so bills with no total add nothing. For example, totals of 120.5
            ' and 79.5 give 200.00.
            Dim total As Double = dt.AsEnumerable.Sum(Function(r) Val(Convert.ToString(r("Grand Total"))))
            lblTotal.Text = "Bills: " & dt.Rows.Count & "     Total Sales Rs. " & total.ToString("n2")
            ' Builds text such as "Cash Rs. 150.00     Card Rs. 50.00". When no payments match,
            ' pay has no rows and the label is left empty.
            lblPayType.Text = String.Join("     ", pay.AsEnumerable.Select(Function(r) Convert.ToString(r("PayType")) & " Rs. " & Val(Convert.ToString(r("Amount"))).ToString("n2")))
            ' Only columns whose type is Double get a two-decimal display and a Sum footer.
            ' Columns of any other type, Decimal included, keep the grid's default format.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                If col.ColumnType Is GetType(Double) Then
                    col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    col.DisplayFormat.FormatString = "{0:n2}"
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    col.SummaryItem.DisplayFormat = "{0:n2}"
                End If
            Next
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Today Sale Record" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
