Imports System.Data.SqlClient

''' <summary>
''' The POS dashboard: today's and this month's sales, today's bills, the sales of the last seven
''' days and the items sold today. DashBoradHandler hosts it; the POS screen shows it on its own
''' window through ShowDialog.
''' </summary>
Public Class DashBoard

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Shows the dashboard in a window of its own until that window is closed.</summary>
    Public Function ShowDialog() As DialogResult
        ' The control is placed inside a new maximized form that does not show in the taskbar.
        ' Each call builds a new form.
        Dim frm As New DevExpress.XtraEditors.XtraForm With {.Text = "Dash Board", .WindowState = FormWindowState.Maximized, .ShowInTaskbar = False}
        ' Fill docking makes the control take the whole client area of the new form.
        Dock = DockStyle.Fill
        frm.Controls.Add(Me)
        ' Returns only after the user closes the window, with that window's result.
        Return frm.ShowDialog()
    End Function

    Private Sub DashBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim week As New DataTable
            Dim items As New DataTable
            Using Sqlcon As New SqlConnection(GblConectionString)
                Sqlcon.Open()
                ' One row per distinct Invoice Date, newest first, holding that date's bill count
                ' and total sales.
                Dim cmd As New SqlCommand("select [Invoice Date], count(*) as Bills, sum([Grand Total]) as Sales from [Sale Invoice] where [Company Code] = @CompanyCode and [Invoice Date] >= @From group by [Invoice Date] order by [Invoice Date] desc", Sqlcon)
                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' Six days before today up to now gives seven dates, today included. The date is
                ' passed as yyyy-MM-dd text.
                cmd.Parameters.AddWithValue("@From", Date.Now.Date.AddDays(-6).ToString("yyyy-MM-dd"))
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(week)
                End Using
                ' Today's invoice lines for this company, totalled per item id.
                Dim cmd1 As New SqlCommand("select l.[Item], sum(l.[Quantity]) as Quantity, sum(l.[Total Amt.]) as Amount from [Sale Invoice Item List] l inner join [Sale Invoice] s on s.[id] = l.[Invoice Code] where s.[Company Code] = @CompanyCode and s.[Invoice Date] = @Today group by l.[Item]", Sqlcon)
                cmd1.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                cmd1.Parameters.AddWithValue("@Today", Date.Now.Date.ToString("yyyy-MM-dd"))
                Using da As New SqlDataAdapter(cmd1)
                    da.Fill(items)
                End Using
                ' The lines keep the item's id; its name comes from the Item table.
                items.Columns.Add("Item Name", GetType(String))
                ' Each item costs one more query on the same open connection to look up its name.
                ' An id that is not found gives an empty name.
                For Each r As DataRow In items.Rows
                    Dim c As New SqlCommand("select [Item Name] from [Item] where [id] = @id", Sqlcon)
                    ' The item value goes through Val before CInt, so text that is not numeric
                    ' looks up id 0.
                    c.Parameters.AddWithValue("@id", CInt(Val(Convert.ToString(r("Item")))))
                    r("Item Name") = Convert.ToString(c.ExecuteScalar())
                Next
                Dim cmd2 As New SqlCommand("select sum([Grand Total]) from [Sale Invoice] where [Company Code] = @CompanyCode and [Invoice Date] >= @From and [Invoice Date] <= @To", Sqlcon)
                cmd2.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                ' The month runs from its 1st day through today, both ends included.
                cmd2.Parameters.AddWithValue("@From", New Date(Date.Now.Year, Date.Now.Month, 1).ToString("yyyy-MM-dd"))
                cmd2.Parameters.AddWithValue("@To", Date.Now.Date.ToString("yyyy-MM-dd"))
                ' With no sales, the sum comes back empty and is shown as 0.00.
                lblMonth.Text = "This Month Rs. " & Val(Convert.ToString(cmd2.ExecuteScalar())).ToString("n2")
            End Using
            ' Today's figures are read from the seven-day table. With no row for today, the labels
            ' show 0.
            Dim today = week.AsEnumerable.Where(Function(r) CDate(r("Invoice Date")).Date = Date.Now.Date).FirstOrDefault
            lblToday.Text = "Today Rs. " & If(today Is Nothing, 0, Val(Convert.ToString(today("Sales")))).ToString("n2")
            lblBills.Text = "Today Bills " & If(today Is Nothing, "0", Convert.ToString(today("Bills")))
            GridControl1.DataSource = week
            ' The name is moved to the first column and the id column is dropped before the table
            ' is bound.
            items.Columns("Item Name").SetOrdinal(0)
            items.Columns.Remove("Item")
            GridControl2.DataSource = items
        Catch ex As Exception
            ' On failure, the error is logged and the grids stay unbound.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Dash Board" & Environment.NewLine & ex.ToString)
        End Try
    End Sub
End Class
