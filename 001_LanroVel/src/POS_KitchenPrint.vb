Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

''' <summary>
''' The kitchen order ticket (KOT): the parked order's lines of one KOT number, for the kitchen
''' printer. id is the parked order's number (Park [Invoice ID], the lines' [Invoice Code]).
''' </summary>
Public Class POS_KitchenPrint
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the whole ticket inside the constructor: it reads the KOT's lines and the order head
    ''' on one open connection, fills in item names, then lays out the header, detail and footer
    ''' bands, so the report can print as soon as it is constructed.
    ''' </summary>
    Public Sub New(id As String, Kot_NO As Integer)
        PageWidth = 300
        PageHeight = 1100
        Margins = New System.Drawing.Printing.Margins(5, 5, 5, 5)
        Font = New Font("Arial", 9.0!)

        Dim lines As New DataTable
        Dim head As DataRow = Nothing
        Using cn As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("select * from [Park_List] where [Invoice Code] = @id and [Kot_No] = @kot and [Company Code] = @company order by [id]", cn)
            ' id arrives as text and Val keeps only its leading number, so "12" and "12x" both
            ' query 12, and text that does not start with a digit queries 0.
            cmd.Parameters.AddWithValue("@id", CInt(Val(id)))
            cmd.Parameters.AddWithValue("@kot", Kot_NO)
            cmd.Parameters.AddWithValue("@company", _CompanyCode)
            Using da As New SqlDataAdapter(cmd)
                da.Fill(lines)
            End Using
            Dim dt As New DataTable
            Dim cmd2 As New SqlCommand("select p.[OrderType], t.[Table_Name] from [Park] p left join [Table_Master] t on t.[Table_ID] = p.[Table_ID] where p.[Invoice ID] = @id and p.[Company Code] = @company", cn)
            cmd2.Parameters.AddWithValue("@id", id)
            cmd2.Parameters.AddWithValue("@company", _CompanyCode)
            Using da As New SqlDataAdapter(cmd2)
                da.Fill(dt)
            End Using
            ' With no Park row for the order, head stays Nothing and the header leaves out the
            ' order-type and table line.
            If dt.Rows.Count > 0 Then head = dt.Rows(0)
            ' The column is added after Fill so that each line can carry the name that the detail
            ' band's [Item Name] field binds to.
            lines.Columns.Add("Item Name", GetType(String))
            For Each r As DataRow In lines.Rows
                ' This runs one query per line. A missing or null name falls back to the stored
                ' Item value, so the line never prints blank for lack of a name.
                Dim c As New SqlCommand("select [Item Name] from [Item] where [id] = @id", cn)
                c.Parameters.AddWithValue("@id", CInt(Val(Convert.ToString(r("Item")))))
                Dim n = c.ExecuteScalar()
                r("Item Name") = If(n Is Nothing OrElse IsDBNull(n), Convert.ToString(r("Item")), Convert.ToString(n))
            Next
        End Using
        DataSource = lines

        ' The printable width is 300 − 5 − 5 = 290, and every x and width below is a share of it.
        Dim w As Single = PageWidth - Margins.Left - Margins.Right
        Dim header As New ReportHeaderBand
        Dim y As Single = POS_Sale_Report.AddLine(header, "KOT No: " & Kot_NO, 0, w, New Font("Arial", 12.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        y = POS_Sale_Report.AddLine(header, "Order: " & id & "   " & Date.Now.ToString("dd-MM-yyyy hh:mm tt"), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        If head IsNot Nothing Then
            ' The left join leaves Table_Name empty when the order has no table or no matching
            ' row, and then only the order type prints.
            y = POS_Sale_Report.AddLine(header, Convert.ToString(head("OrderType")) & If(Convert.ToString(head("Table_Name")) <> "", "   Table: " & Convert.ToString(head("Table_Name")), ""), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        End If
        y = POS_Sale_Report.AddRule(header, y, w)
        ' With w = 290, Item spans 0–174, Qty spans 174–208.8 and Remark spans 220.4–290; the
        ' 72–76% gap stays blank.
        POS_Sale_Report.AddCell(header, "Item", 0, y, w * 0.6!, True)
        POS_Sale_Report.AddCell(header, "Qty", w * 0.6!, y, w * 0.12!, True, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        POS_Sale_Report.AddCell(header, "Remark", w * 0.76!, y, w * 0.24!, True)
        ' AddCell does not move y, so the 16-point caption height is added before the rule.
        y = POS_Sale_Report.AddRule(header, y + 16, w)
        ' The band is exactly as tall as the content placed in it.
        header.HeightF = y

        Dim detail As New DetailBand
        POS_Sale_Report.AddField(detail, "[Item Name]", 0, w * 0.6!, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        POS_Sale_Report.AddField(detail, "[Quantity]", w * 0.6!, w * 0.12!, "{0:0.###}", DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        POS_Sale_Report.AddField(detail, "[Remark]", w * 0.76!, w * 0.24!, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        ' This matches the 16-point height that AddField gives each field.
        detail.HeightF = 16

        Dim footer As New ReportFooterBand
        y = POS_Sale_Report.AddRule(footer, 0, w)
        ' This counts the KOT's lines, not the sum of their quantities.
        y = POS_Sale_Report.AddLine(footer, "Items: " & lines.Rows.Count, y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        footer.HeightF = y

        Bands.AddRange(New Band() {header, detail, footer})
    End Sub

End Class
