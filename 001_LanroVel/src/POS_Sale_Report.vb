Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

''' <summary>
''' The POS bill: the company heading, the sale's lines and its totals, read from the database for
''' one [Sale Invoice].id. frmPOSMain.Reporting and FrmSaleRecord_Print pick the template by the
''' "regposwiprint" setting; the templates below differ only in what they show.
''' </summary>
Public Class POS_Sale_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' When False, the GSTIN line and the tax lines are hidden, and the Amount column binds
    ''' [withoutGSTTotal] in place of [Total Amt.].
    ''' </summary>
    Protected ShowGst As Boolean = True
    ''' <summary>
    ''' Controls the "You saved" line under the grand total.
    ''' </summary>
    Protected ShowSaving As Boolean = True
    ''' <summary>When above 0, the tax lines show this rate split in halves as CGST and SGST.</summary>
    Protected FixedGst As Double = 0

    ''' <summary>
    ''' Must be set before Build runs, since every query reads it.
    ''' </summary>
    Dim InvoiceId As Integer

    ''' <summary>
    ''' All parts are shown, and the tax lines come from the invoice's stored totals.
    ''' </summary>
    Public Sub New(id As Integer)
        InvoiceId = id
        Build()
    End Sub

    ''' <summary>
    ''' The templates call this constructor. The flags are assigned before Build because Build reads
    ''' them while it lays out the bands.
    ''' </summary>
    Protected Sub New(id As Integer, gst As Boolean, saving As Boolean, Optional fixedGstPercent As Double = 0)
        InvoiceId = id
        ShowGst = gst
        ShowSaving = saving
        FixedGst = fixedGstPercent
        Build()
    End Sub

    ''' <summary>
    ''' The invoice head, its lines and the company row are read on one connection, then the bands
    ''' are laid out top-down. y is the running offset that each helper returns.
    ''' </summary>
    Sub Build()
        PageWidth = 300
        PageHeight = 1100
        Margins = New System.Drawing.Printing.Margins(5, 5, 5, 5)
        Font = New Font("Arial", 8.0!)

        Dim head As DataRow = Nothing
        Dim lines As New DataTable
        Dim company As DataRow = Nothing
        Using cn As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
            cn.Open()
            Dim dt As New DataTable
            Dim cmd As New SqlCommand("select * from [Sale Invoice] where [id] = @id", cn)
            cmd.Parameters.AddWithValue("@id", InvoiceId)
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            ' With no invoice row, head stays Nothing: the bill-number block and all the totals
            ' are skipped, but the company heading and closing lines still print.
            If dt.Rows.Count > 0 Then head = dt.Rows(0)

            Dim cmd2 As New SqlCommand("select * from [Sale Invoice Item List] where [Invoice Code] = @id order by [id]", cn)
            cmd2.Parameters.AddWithValue("@id", InvoiceId)
            Using da As New SqlDataAdapter(cmd2)
                da.Fill(lines)
            End Using

            Dim dc As New DataTable
            Dim cmd3 As New SqlCommand("select * from [Company] where [id] = @id", cn)
            ' Uses the invoice's own Company Code, or the current _CompanyCode when the invoice is
            ' missing or its code is null.
            cmd3.Parameters.AddWithValue("@id", If(head Is Nothing OrElse IsDBNull(head("Company Code")), _CompanyCode, head("Company Code")))
            Using da As New SqlDataAdapter(cmd3)
                da.Fill(dc)
            End Using
            If dc.Rows.Count > 0 Then company = dc.Rows(0)

            ' The lines keep the item's id; its name comes from the Item table.
            lines.Columns.Add("Item Name", GetType(String))
            ' This runs one lookup per line. A missing or null name falls back to the stored Item
            ' value.
            For Each r As DataRow In lines.Rows
                Dim c As New SqlCommand("select [Item Name] from [Item] where [id] = @id", cn)
                c.Parameters.AddWithValue("@id", CInt(Val(Convert.ToString(r("Item")))))
                Dim n = c.ExecuteScalar()
                r("Item Name") = If(n Is Nothing OrElse IsDBNull(n), Convert.ToString(r("Item")), Convert.ToString(n))
            Next
        End Using

        DataSource = lines

        Dim w As Single = PageWidth - Margins.Left - Margins.Right
        Dim header As New ReportHeaderBand
        Dim y As Single = 0
        ' Without a company row the header begins straight at the first rule.
        If company IsNot Nothing Then
            y = AddLine(header, Convert.ToString(company("CompanyName")), y, w, New Font("Arial", 11.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
            y = AddLine(header, Convert.ToString(company("CompanyAddress")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
            If Convert.ToString(company("Phone")) <> "" Then y = AddLine(header, "Phone: " & Convert.ToString(company("Phone")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
            If ShowGst AndAlso Convert.ToString(company("Company GST-Tin")) <> "" Then y = AddLine(header, "GSTIN: " & Convert.ToString(company("Company GST-Tin")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        End If
        y = AddRule(header, y, w)
        If head IsNot Nothing Then
            y = AddLine(header, "Bill No: " & Convert.ToString(head("Invoice ID")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
            ' The date comes from the invoice but the time is the moment of printing. A null
            ' Invoice Date leaves only the time.
            y = AddLine(header, "Date: " & If(IsDBNull(head("Invoice Date")), "", CDate(head("Invoice Date")).ToString("dd-MM-yyyy")) & "   " & Date.Now.ToString("hh:mm tt"), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
            If Convert.ToString(head("OrderType")) <> "" Then y = AddLine(header, "Order: " & Convert.ToString(head("OrderType")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
            If Convert.ToString(head("Counter_Name")) <> "" Then y = AddLine(header, "Counter: " & Convert.ToString(head("Counter_Name")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        End If
        y = AddRule(header, y, w)
        ' With w = 290, the columns are Item 0–133.4, Qty 133.4–174, Rate 174–226.2 and Amount
        ' 226.2–290, which meet edge to edge.
        AddCell(header, "Item", 0, y, w * 0.46!, True)
        AddCell(header, "Qty", w * 0.46!, y, w * 0.14!, True, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        AddCell(header, "Rate", w * 0.6!, y, w * 0.18!, True, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        AddCell(header, "Amount", w * 0.78!, y, w * 0.22!, True, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        ' AddCell does not advance y, so the caption row's 16 points are added here.
        y += 16
        y = AddRule(header, y, w)
        header.HeightF = y

        Dim detail As New DetailBand
        AddField(detail, "[Item Name]", 0, w * 0.46!, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        AddField(detail, "[Quantity]", w * 0.46!, w * 0.14!, "{0:0.###}", DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        ' The rate column is always the pre-tax rate, whatever ShowGst is; only the Amount column
        ' switches.
        AddField(detail, "[WithoutGSTRate_New]", w * 0.6!, w * 0.18!, "{0:n2}", DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        AddField(detail, If(ShowGst, "[Total Amt.]", "[withoutGSTTotal]"), w * 0.78!, w * 0.22!, "{0:n2}", DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        detail.HeightF = 16

        Dim footer As New ReportFooterBand
        y = AddRule(footer, 0, w)
        If head IsNot Nothing Then
            ' Quantities go through Val, so null or text values count as 0. For example, lines of
            ' 2, 1 and 0.5 print "3 / 3.5".
            y = AddTotal(footer, "Items / Qty", lines.Rows.Count & " / " & Format(lines.AsEnumerable.Sum(Function(r) Val(Convert.ToString(r("Quantity")))), "0.###"), y, w)
            ' Two discount fields are added together, and the line appears only when the sum is
            ' nonzero, including when it is negative.
            Dim discount = Val(Convert.ToString(head("OverAllDiscount"))) + Val(Convert.ToString(head("Total Discount")))
            If discount <> 0 Then y = AddTotal(footer, "Discount", Format(discount, "n2"), y, w)
            If ShowGst Then
                y = AddTotal(footer, "Taxable", Format(Val(Convert.ToString(head("Total Taxable"))), "n2"), y, w)
                If FixedGst > 0 Then
                    ' The tax is worked out from Total Taxable, not from the stored tax fields.
                    ' For example, taxable 1000 at 5 gives 1000 × 5 / 200 = 25 for each half,
                    ' shown as "CGST 2.5%" and "SGST 2.5%".
                    Dim half = Val(Convert.ToString(head("Total Taxable"))) * FixedGst / 200
                    y = AddTotal(footer, "CGST " & FixedGst / 2 & "%", Format(half, "n2"), y, w)
                    y = AddTotal(footer, "SGST " & FixedGst / 2 & "%", Format(half, "n2"), y, w)
                Else
                    ' Each stored tax total prints only when it is nonzero.
                    If Val(Convert.ToString(head("Total CGST"))) <> 0 Then y = AddTotal(footer, "CGST", Format(Val(Convert.ToString(head("Total CGST"))), "n2"), y, w)
                    If Val(Convert.ToString(head("Total SGST"))) <> 0 Then y = AddTotal(footer, "SGST", Format(Val(Convert.ToString(head("Total SGST"))), "n2"), y, w)
                    If Val(Convert.ToString(head("Total IGST"))) <> 0 Then y = AddTotal(footer, "IGST", Format(Val(Convert.ToString(head("Total IGST"))), "n2"), y, w)
                    If Val(Convert.ToString(head("Total CESS"))) <> 0 Then y = AddTotal(footer, "CESS", Format(Val(Convert.ToString(head("Total CESS"))), "n2"), y, w)
                End If
            End If
            y = AddRule(footer, y, w)
            ' POSfinalpayment wins when it is nonzero; otherwise the Grand Total is printed.
            Dim grand = If(Val(Convert.ToString(head("POSfinalpayment"))) <> 0, Val(Convert.ToString(head("POSfinalpayment"))), Val(Convert.ToString(head("Grand Total"))))
            y = AddLine(footer, "Total: Rs. " & Format(grand, "n2"), y, w, New Font("Arial", 11.0!, FontStyle.Bold), DevExpress.XtraPrinting.TextAlignment.MiddleRight)
            If ShowSaving Then
                ' Adds up GSTDiscount across the lines, and only a positive sum is printed.
                Dim saving = lines.AsEnumerable.Sum(Function(r) Val(Convert.ToString(r("GSTDiscount"))))
                If saving > 0 Then y = AddLine(footer, "You saved Rs. " & Format(saving, "n2"), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
            End If
        End If
        ' The company's extra line and the thanks print even when head is missing.
        If company IsNot Nothing AndAlso Convert.ToString(company("ExtraLine")) <> "" Then y = AddLine(footer, Convert.ToString(company("ExtraLine")), y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        y = AddLine(footer, "Thank you, visit again", y, w, Nothing, DevExpress.XtraPrinting.TextAlignment.MiddleCenter)
        footer.HeightF = y

        Bands.AddRange(New Band() {header, detail, footer})
    End Sub

    Friend Shared Function AddLine(band As Band, text As String, y As Single, w As Single, f As Font, align As DevExpress.XtraPrinting.TextAlignment) As Single
        ' A line is 15 high with the report font and 20 high when a font is given; the next free y
        ' is returned.
        Dim l As New XRLabel With {.Text = text, .Font = f, .TextAlignment = align, .LocationF = New PointF(0, y), .SizeF = New SizeF(w, If(f Is Nothing, 15, 20))}
        band.Controls.Add(l)
        Return y + l.SizeF.Height
    End Function

    Friend Shared Function AddRule(band As Band, y As Single, w As Single) As Single
        band.Controls.Add(New XRLine With {.LocationF = New PointF(0, y + 2), .SizeF = New SizeF(w, 2)})
        Return y + 6
    End Function

    Friend Shared Sub AddCell(band As Band, text As String, x As Single, y As Single, w As Single, bold As Boolean, Optional align As DevExpress.XtraPrinting.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft)
        ' Every cell is 16 high. Bold uses 8-point Arial bold; otherwise the band's font applies.
        band.Controls.Add(New XRLabel With {.Text = text, .Font = If(bold, New Font("Arial", 8.0!, FontStyle.Bold), Nothing), .TextAlignment = align, .LocationF = New PointF(x, y), .SizeF = New SizeF(w, 16)})
    End Sub

    Friend Shared Sub AddField(band As Band, expression As String, x As Single, w As Single, format As String, align As DevExpress.XtraPrinting.TextAlignment)
        ' The field sits at y 0 of its band, so a detail band holds one row of them. Text comes
        ' from the expression when printing, and format is applied through TextFormatString.
        Dim l As New XRLabel With {.TextAlignment = align, .LocationF = New PointF(x, 0), .SizeF = New SizeF(w, 16), .TextFormatString = format}
        l.ExpressionBindings.Add(New ExpressionBinding("BeforePrint", "Text", expression))
        band.Controls.Add(l)
    End Sub

    Friend Shared Function AddTotal(band As Band, caption As String, value As String, y As Single, w As Single) As Single
        ' The caption takes the left 60%, and the value is right-aligned in the remaining 40%;
        ' then y moves down one 16-point row.
        AddCell(band, caption, 0, y, w * 0.6!, False)
        AddCell(band, value, w * 0.6!, y, w * 0.4!, False, DevExpress.XtraPrinting.TextAlignment.MiddleRight)
        Return y + 16
    End Function

End Class

''' <summary>Template "0": the bill without the tax lines.</summary>
Public Class POS_Sale_Report_without_GST
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        ' Passes (False, True), the same as POS_Sale_Report_without_GST_templete2 and
        ' POS_Sale_Report_without_GST_New, so those three print alike.
        MyBase.New(id, False, True)
    End Sub
End Class

''' <summary>Template "2": without the tax lines.</summary>
Public Class POS_Sale_Report_without_GST_templete2
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        MyBase.New(id, False, True)
    End Sub
End Class

''' <summary>Template "3": without the tax lines and without the saving line.</summary>
Public Class POS_Sale_Report_without_GST1
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        MyBase.New(id, False, False)
    End Sub
End Class

''' <summary>Template "4": without the tax lines.</summary>
Public Class POS_Sale_Report_without_GST_New
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        MyBase.New(id, False, True)
    End Sub
End Class

''' <summary>Template "5": with the tax lines, without the saving line.</summary>
Public Class POS_Sale_Report_withoutSaving_gst1
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        MyBase.New(id, True, False)
    End Sub
End Class

''' <summary>Template "6": the tax shown as 5% GST (2.5% CGST and 2.5% SGST) on the taxable value.</summary>
Public Class POS_SaleReport_with_5Pergst
    Inherits POS_Sale_Report
    Public Sub New(id As Integer)
        ' Passing 5 makes the footer compute the CGST and SGST halves from the taxable value
        ' instead of printing the stored tax totals.
        MyBase.New(id, True, True, 5)
    End Sub
End Class
