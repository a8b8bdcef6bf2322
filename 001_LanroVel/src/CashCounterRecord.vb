Imports System.Data.SqlClient

''' <summary>
''' Today's cash movements of this billing counter (Staff_Master rows) and the counter's balance.
''' Opened from the POS screens' "Cash Counter" button.
''' </summary>
Public Class CashCounterRecord

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CashCounterRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dt As New DataTable
            Using Sqlcon As New SqlConnection(GblConectionString)
                Sqlcon.Open()
                ' From is today's midnight and To is tomorrow's, so the half-open range takes rows
                ' of any time today.
                Dim cmd As New SqlCommand("select [Sr_No], [P_Date], [Billing_Counter], [Type], [Cr_Dr], [Amount], [Opening_Amount], [Closing_Amount], [Doc_No], [Remark] from [Staff_Master] where [Billing_Counter] = @CounterName and [Company_Code] = @CompanyCode and [P_Date] >= @From and [P_Date] < @To order by [ID]", Sqlcon)
                ' A Nothing counter name is sent as an empty string.
                cmd.Parameters.AddWithValue("@CounterName", If(GblCounterName, String.Empty))
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@From", Date.Now.Date)
                cmd.Parameters.AddWithValue("@To", Date.Now.Date.AddDays(1))
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
                ' The balance is the Closing_Amount of the counter's newest row by ID, from any
                ' date, so it still shows when today has no movement.
                Dim cmd1 As New SqlCommand("select top 1 [Closing_Amount] from [Staff_Master] where [Billing_Counter] = @CounterName and [Company_Code] = @CompanyCode order by [ID] desc", Sqlcon)
                cmd1.Parameters.AddWithValue("@CounterName", If(GblCounterName, String.Empty))
                cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' With no row, ExecuteScalar gives Nothing, and Val(Convert.ToString(...)) turns
                ' that into 0, shown as 0.00.
                Dim balance = cmd1.ExecuteScalar()
                ' Cash In adds the Amounts of rows whose Cr_Dr is exactly "CR", and Cash Out those
                ' marked "DR". For example, CR 500 and 250 with DR 100 show In 750.00 and Out
                ' 100.00. Rows with any other value count in neither.
                lblBalance.Text = "Counter: " & GblCounterName & "     Cash In Rs. " & dt.AsEnumerable.Where(Function(r) Convert.ToString(r("Cr_Dr")) = "CR").Sum(Function(r) Val(Convert.ToString(r("Amount")))).ToString("n2") &
                    "     Cash Out Rs. " & dt.AsEnumerable.Where(Function(r) Convert.ToString(r("Cr_Dr")) = "DR").Sum(Function(r) Val(Convert.ToString(r("Amount")))).ToString("n2") &
                    "     Balance Rs. " & Val(Convert.ToString(balance)).ToString("n2")
            End Using
            GridControl1.DataSource = dt
        Catch ex As Exception
            ' A failure is only appended to the log, and the grid is left without data.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cash Counter Record" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
