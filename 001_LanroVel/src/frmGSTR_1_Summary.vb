Imports System.Data.SqlClient
Public Class frmGSTR_1_Summary
    ''' <summary>
    ''' Month text and year from the caller. Both are used in the title and as query parameters.
    ''' </summary>
    Dim XMonth As String
    Dim XYear As Integer
    ''' <summary>
    ''' The month's sale invoices by GSTR-1 section: B2B where the buyer has a GST Tin, B2CL where
    ''' the taxable value exceeds 250000, B2CS otherwise.
    ''' </summary>
    Public Sub New(ByVal XMonthi As String, ByVal XYeari As Integer)
        XMonth = XMonthi
        XYear = XYeari
        InitializeComponent()
    End Sub

    Private Sub frmGSTR_1_Summary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LabelControl1.Text = "GSTR-1 Summary - " & XMonth & " " & XYear.ToString
            ' The CASE branches are tested in order, so an invoice with a GST Tin is B2B at any
            ' value. Without a Tin, a taxable value of 300000 gives B2CL, while exactly 250000
            ' gives B2CS because the test is strictly greater. A NULL Tin counts as empty.
            Dim Section As String = "CASE WHEN ISNULL([GST Tin], '') <> '' THEN 'B2B' WHEN ISNULL([Total Taxable], 0) > 250000 THEN 'B2CL' ELSE 'B2CS' END"
            ' GROUP BY repeats the whole CASE expression instead of the alias. ORDER BY 1 sorts by
            ' section text: B2B, B2CL, B2CS. A section with no invoices returns no row, and ISNULL
            ' makes null amounts add as 0.
            Dim Sql As String = "SELECT " & Section & " AS [Section], COUNT(*) AS [No. of Invoices], SUM(ISNULL([Total Taxable], 0)) AS [Taxable Value], " &
                "SUM(ISNULL([Total IGST], 0)) AS [IGST], SUM(ISNULL([Total CGST], 0)) AS [CGST], SUM(ISNULL([Total SGST], 0)) AS [SGST], " &
                "SUM(ISNULL([Total CESS], 0)) AS [CESS], SUM(ISNULL([Grand Total], 0)) AS [Invoice Value] " &
                "FROM [Sale Invoice] WHERE [Company Code] = @Company AND [Month] = @Month AND [Year] = @Year GROUP BY " & Section & " ORDER BY 1"
            Dim Table As New DataTable()
            Using Con As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
                Using Cmd As New SqlCommand(Sql, Con)
                    Cmd.Parameters.AddWithValue("@Company", _CompanyCode)
                    ' The month is matched as the text passed in, so it must be written the same
                    ' way as the stored [Month] values.
                    Cmd.Parameters.AddWithValue("@Month", XMonth)
                    Cmd.Parameters.AddWithValue("@Year", XYear)
                    Using Adapter As New SqlDataAdapter(Cmd)
                        Adapter.Fill(Table)
                    End Using
                End Using
            End Using
            GridControl1.DataSource = Table
        Catch ex As Exception
            ' On failure the grid is left unbound.
            ErrorMessage(ex)
        End Try
    End Sub
End Class
