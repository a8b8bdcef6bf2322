Imports System.Data.SqlClient

''' <summary>
''' The cash counters day by day: for each date and counter, the opening amount, the cash taken in
''' and paid out, and the closing amount, from the Staff_Master rows.
''' </summary>
Public Class DailyCashCounterReport

    Public Sub New()
        InitializeComponent()
        ' Both dates start at today, so the first load shows only today.
        DateEdit1.EditValue = Date.Now.Date
        DateEdit2.EditValue = Date.Now.Date
    End Sub

    Private Sub DailyCashCounterReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loading runs the same query as the button, using the two default dates.
        SimpleButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim rows As New DataTable
            Using Sqlcon As New SqlConnection(GblConectionString)
                Sqlcon.Open()
                Dim cmd As New SqlCommand("select [ID], [P_Date], [Billing_Counter], [Cr_Dr], [Amount], [Opening_Amount], [Closing_Amount] from [Staff_Master] where [Company_Code] = @CompanyCode and [P_Date] >= @From and [P_Date] < @To order by [ID]", Sqlcon)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd.Parameters.AddWithValue("@From", CDate(DateEdit1.EditValue).Date)
                ' One day is added to the end date so that the whole end date is included. For
                ' example, the 1st to the 3rd queries from the 1st 00:00 up to, but not including,
                ' the 4th 00:00.
                cmd.Parameters.AddWithValue("@To", CDate(DateEdit2.EditValue).Date.AddDays(1))
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(rows)
                End Using
            End Using
            Dim dt As New DataTable
            dt.Columns.Add("Date", GetType(Date))
            dt.Columns.Add("Billing Counter", GetType(String))
            dt.Columns.Add("Opening", GetType(Double))
            dt.Columns.Add("Cash In", GetType(Double))
            dt.Columns.Add("Cash Out", GetType(Double))
            dt.Columns.Add("Closing", GetType(Double))
            ' Rows are grouped by calendar date and counter, then sorted by date and then by
            ' counter. Each group keeps the rows' ID order.
            Dim days = From r In rows.AsEnumerable Group r By d = CDate(r("P_Date")).Date, c = Convert.ToString(r("Billing_Counter")) Into g = Group Order By d, c
            For Each day In days
                ' Opening comes from the group's first row and Closing from its last row. Example:
                ' ID 5 (opening 1000, CR 200, closing 1200) and ID 9 (opening 1200, DR 50, closing
                ' 1150) give 1000, 200, 50 and 1150.
                dt.Rows.Add(day.d, day.c, Val(Convert.ToString(day.g.First()("Opening_Amount"))),
                            day.g.Where(Function(r) Convert.ToString(r("Cr_Dr")) = "CR").Sum(Function(r) Val(Convert.ToString(r("Amount")))),
                            day.g.Where(Function(r) Convert.ToString(r("Cr_Dr")) = "DR").Sum(Function(r) Val(Convert.ToString(r("Amount")))),
                            Val(Convert.ToString(day.g.Last()("Closing_Amount"))))
            Next
            GridControl1.DataSource = dt
        Catch ex As Exception
            ' On failure, the error is only logged and the grid keeps its previous data.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Daily Cash Counter Report" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
