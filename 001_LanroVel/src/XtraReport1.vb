Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

''' <summary>
''' The POS cash receipt printed by PosReceipt: one Receipt row, found by its receipt number.
''' </summary>
Public Class XtraReport1
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' The layout is built in code. The constructor reads the receipt row and the company row, then
    ''' stacks every line into one ReportHeaderBand, with y tracking the next free position. id is
    ''' matched against the receipt number, not against a row id.
    ''' </summary>
    Public Sub New(id As String)
        PageWidth = 300
        PageHeight = 1100
        Margins = New System.Drawing.Printing.Margins(5, 5, 5, 5)
        Font = New Font("Arial", 9.0!)

        Dim rec As DataRow = Nothing
        Dim company As DataRow = Nothing
        Using cn As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
            cn.Open()
            Dim dt As New DataTable
            ' The left join keeps the receipt even when no Business row matches. In that case
            ' Customer is DBNull and prints as an empty "Received from".
            Dim cmd As New SqlCommand("select r.*, b.[Business Name] as [Customer] from [Receipt] r left join [Business] b on b.[id] = r.[Business Name] where r.[Receipt Number] = @no and r.[Company Code] = @company", cn)
            cmd.Parameters.AddWithValue("@no", id)
            cmd.Parameters.AddWithValue("@company", _CompanyCode)
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            ' Only the first matching row is used. If nothing matches, rec stays Nothing, and the
            ' report holds only the company lines, the RECEIPT title and a rule.
            If dt.Rows.Count > 0 Then rec = dt.Rows(0)
            Dim dc As New DataTable
            Dim cmd2 As New SqlCommand("select * from [Company] where [id] = @id", cn)
            cmd2.Parameters.AddWithValue("@id", _CompanyCode)
            Using da As New SqlDataAdapter(cmd2)
                da.Fill(dc)
            End Using
            ' When no Company row matches _CompanyCode, the name and address lines are skipped.
            If dc.Rows.Count > 0 Then company = dc.Rows(0)
        End Using

        ' This is the usable line width, 300 - 5 - 5 = 290. Every line spans it.
        Dim w As Single = PageWidth - Margins.Left - Margins.Right
        Dim header As New ReportHeaderBand
        Dim y As Single = 0
        If company IsNot Nothing Then
            ' Each helper's return value becomes the y of the next call, so lines stack in call
            ' order. Moving a call moves its line on the printout.
            y = POS_Sale_Report.AddLine(header, Convert.ToString(company("CompanyName")), y, w, New Font("Arial", 11.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
            y = POS_Sale_Report.AddLine(header, Convert.ToString(company("CompanyAddress")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        End If
        y = POS_Sale_Report.AddLine(header, "RECEIPT", y, w, New Font("Arial", 10.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        y = POS_Sale_Report.AddRule(header, y, w)
        If rec IsNot Nothing Then
            y = POS_Sale_Report.AddTotal(header, "Receipt No", Convert.ToString(rec("Receipt Number")), y, w)
            ' A DBNull date prints blank instead of reaching CDate.
            y = POS_Sale_Report.AddTotal(header, "Date", If(IsDBNull(rec("Date")), "", CDate(rec("Date")).ToString("dd-MM-yyyy")), y, w)
            y = POS_Sale_Report.AddTotal(header, "Received from", Convert.ToString(rec("Customer")), y, w)
            y = POS_Sale_Report.AddTotal(header, "Payment", Convert.ToString(rec("Payment Method")), y, w)
            ' Convert.ToString turns a DBNull note into "", so the note line is added only when
            ' there is real text.
            If Convert.ToString(rec("Note")) <> "" Then y = POS_Sale_Report.AddLine(header, Convert.ToString(rec("Note")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
            y = POS_Sale_Report.AddRule(header, y, w)
            ' Val turns a blank or DBNull amount into 0, which prints "Amount: Rs. 0.00". An
            ' amount of 1500 prints as "1,500.00".
            y = POS_Sale_Report.AddLine(header, "Amount: Rs. " & Format(Val(Convert.ToString(rec("Amount"))), "n2"), y, w, New Font("Arial", 11.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        End If
        ' The band height is set to the final y, so the band ends just below its last line.
        header.HeightF = y
        Bands.Add(header)
    End Sub

End Class
