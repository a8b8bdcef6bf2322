' Stand-in for DevExpress (reports): reads the report layouts (.repx) for XtraReport.FromFile.
' The layouts are plain XML, in hundredths of an inch:
'   <Report Name="" DataMember="query name" PageWidth="850" PageHeight="1100" Margins="left,right,top,bottom" Landscape="false" Font="Arial,9.75">
'     <Parameter Name="" Type="System.Int32" Value="" />
'     <SqlDataSource ConnectionName="LanroVel.Settings.DrateNex_OfficeConnectionString" ConnectionString="(optional)">
'       <Query Name="query name" Sql="SELECT ... WHERE [x] = @p"><Parameter Name="p" Type="System.Int32" Value="0" /></Query>
'     </SqlDataSource>
'     <Band Kind="ReportHeader|PageHeader|GroupHeader|Detail|GroupFooter|ReportFooter|PageFooter" Height="100">
'       <Label Name="" Bounds="x,y,width,height" Text="" Expression="[Field] or Sum([Field]) ..." Format="{0:n2}"
'              Font="Arial,9.75,Bold" Align="MiddleLeft" ForeColor="Black" BackColor="" />
'       <Line Bounds="x,y,width,height" Width="1" Vertical="false" />
'       <Picture Bounds="x,y,width,height" File="path" Expression="[Logo]" />
'       <Table Bounds="x,y,width,height" Font=""><Row Weight="1"><Cell Weight="1" Text="" Expression="" Align="" Font="" /></Row></Table>
'     </Band>
'   </Report>
' A query parameter whose Value is "?Name" takes the value of the report parameter Name.
Imports System.Globalization
Imports System.Xml.Linq

Namespace DevExpress.XtraReports.UI

    Friend NotInheritable Class ReportLayout

        Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

        ''' <summary>
        ''' Only the element layout in the header above is understood. A layout saved by the
        ''' DevExpress designer keeps its bands and controls under Bands and Items elements, which
        ''' the Band loop below does not find, so such a file loads here with no bands, unlike
        ''' XtraReport.FromFile.
        ''' </summary>
        Friend Shared Function Read(path As String) As XtraReport
            Dim root = XDocument.Load(path).Root
            Dim rep As New XtraReport()
            rep.Name = Attr(root, "Name", IO.Path.GetFileNameWithoutExtension(path))
            rep.DataMember = Attr(root, "DataMember", Nothing)
            rep.PageWidth = CInt(Attr(root, "PageWidth", "850"))
            rep.PageHeight = CInt(Attr(root, "PageHeight", "1100"))
            rep.Landscape = Boolean.Parse(Attr(root, "Landscape", "false"))
            Dim m = Numbers(Attr(root, "Margins", "100,100,100,100"))
            rep.Margins = New Drawing.Printing.Margins(CInt(m(0)), CInt(m(1)), CInt(m(2)), CInt(m(3)))
            If root.Attribute("Font") IsNot Nothing Then rep.Font = ParseFont(root.Attribute("Font").Value)
            For Each p In root.Elements("Parameter")
                Dim t = ParseType(Attr(p, "Type", "System.String"))
                rep.Parameters.Add(New DevExpress.XtraReports.Parameters.Parameter With {.Name = Attr(p, "Name", ""), .Type = t, .Value = ParseValue(Attr(p, "Value", Nothing), t)})
            Next
            Dim src = root.Element("SqlDataSource")
            If src IsNot Nothing Then
                Dim ds As New DevExpress.DataAccess.Sql.SqlDataSource()
                ds.ConnectionName = Attr(src, "ConnectionName", Nothing)
                ds.Connection.ConnectionString = Attr(src, "ConnectionString", Nothing)
                For Each q In src.Elements("Query")
                    Dim query As New DevExpress.DataAccess.Sql.CustomSqlQuery With {.Name = Attr(q, "Name", "Query"), .Sql = Attr(q, "Sql", q.Value)}
                    For Each p In q.Elements("Parameter")
                        Dim t = ParseType(Attr(p, "Type", "System.String"))
                        Dim v = Attr(p, "Value", Nothing)
                        Dim qp As New DevExpress.DataAccess.Sql.QueryParameter With {.Name = Attr(p, "Name", ""), .Type = t}
                        If v IsNot Nothing AndAlso v.StartsWith("?") Then
                            Dim rp = rep.Parameters(v.Substring(1))
                            qp.Value = If(rp Is Nothing, Nothing, rp.Value)
                        Else
                            qp.Value = ParseValue(v, t)
                        End If
                        query.Parameters.Add(qp)
                    Next
                    ds.Queries.Add(query)
                Next
                rep.DataSource = ds
            End If
            For Each b In root.Elements("Band")
                Dim band As Band
                Select Case Attr(b, "Kind", "Detail")
                    Case "ReportHeader" : band = New ReportHeaderBand()
                    Case "PageHeader" : band = New PageHeaderBand()
                    Case "GroupHeader" : band = New GroupHeaderBand()
                    Case "GroupFooter" : band = New GroupFooterBand()
                    Case "ReportFooter" : band = New ReportFooterBand()
                    Case "PageFooter" : band = New PageFooterBand()
                    Case Else : band = New DetailBand()
                End Select
                band.HeightF = Single.Parse(Attr(b, "Height", "100"), Inv)
                For Each c In b.Elements()
                    band.Controls.Add(ReadControl(c))
                Next
                rep.Bands.Add(band)
            Next
            Return rep
        End Function

        Private Shared Function ReadControl(e As XElement) As XRControl
            Dim c As XRControl
            Select Case e.Name.LocalName
                Case "Line"
                    c = New XRLine With {.LineWidth = Single.Parse(Attr(e, "Width", "1"), Inv), .LineDirection = If(Boolean.Parse(Attr(e, "Vertical", "false")), LineDirection.Vertical, LineDirection.Horizontal)}
                Case "Picture"
                    Dim pic As New XRPictureBox With {.ImageUrl = Attr(e, "File", Nothing)}
                    If e.Attribute("Expression") IsNot Nothing Then pic.ExpressionBindings.Add(New ExpressionBinding("Image", e.Attribute("Expression").Value))
                    c = pic
                Case "Table"
                    Dim table As New XRTable()
                    For Each r In e.Elements("Row")
                        Dim row As New XRTableRow With {.Weight = Double.Parse(Attr(r, "Weight", "1"), Inv)}
                        If r.Attribute("Font") IsNot Nothing Then row.Font = ParseFont(r.Attribute("Font").Value)
                        For Each ce In r.Elements("Cell")
                            Dim cell As New XRTableCell With {.Weight = Double.Parse(Attr(ce, "Weight", "1"), Inv)}
                            ReadText(cell, ce)
                            row.Cells.Add(cell)
                        Next
                        table.Rows.Add(row)
                    Next
                    c = table
                Case Else
                    c = New XRLabel()
            End Select
            If TypeOf c Is XRLabel OrElse TypeOf c Is XRTable Then ReadText(c, e)
            c.Name = Attr(e, "Name", Nothing)
            Dim b = Numbers(Attr(e, "Bounds", "0,0,100,23"))
            c.BoundsF = New RectangleF(b(0), b(1), b(2), b(3))
            If e.Attribute("ForeColor") IsNot Nothing Then c.ForeColor = ColorTranslator.FromHtml(e.Attribute("ForeColor").Value)
            Return c
        End Function

        Private Shared Sub ReadText(c As XRControl, e As XElement)
            c.Text = Attr(e, "Text", "")
            If e.Attribute("Expression") IsNot Nothing Then c.ExpressionBindings.Add(New ExpressionBinding("Text", e.Attribute("Expression").Value))
            c.TextFormatString = Attr(e, "Format", Nothing)
            If e.Attribute("Font") IsNot Nothing Then c.Font = ParseFont(e.Attribute("Font").Value)
            If e.Attribute("Align") IsNot Nothing Then c.TextAlignment = CType([Enum].Parse(GetType(DevExpress.XtraPrinting.TextAlignment), e.Attribute("Align").Value), DevExpress.XtraPrinting.TextAlignment)
            If e.Attribute("BackColor") IsNot Nothing AndAlso e.Attribute("BackColor").Value <> "" Then c.BackColor = ColorTranslator.FromHtml(e.Attribute("BackColor").Value)
        End Sub

        Private Shared Function Attr(e As XElement, name As String, fallback As String) As String
            Dim a = e.Attribute(name)
            Return If(a Is Nothing, fallback, a.Value)
        End Function

        Private Shared Function Numbers(text As String) As Single()
            Return text.Split(","c).Select(Function(s) Single.Parse(s.Trim(), Inv)).ToArray()
        End Function

        Private Shared Function ParseFont(text As String) As Font
            Dim parts = text.Split(","c).Select(Function(s) s.Trim()).ToArray()
            Dim style = FontStyle.Regular
            For i = 2 To parts.Length - 1
                style = style Or CType([Enum].Parse(GetType(FontStyle), parts(i)), FontStyle)
            Next
            Return New Font(parts(0), If(parts.Length > 1, Single.Parse(parts(1), Inv), 9.75F), style)
        End Function

        Private Shared Function ParseType(name As String) As Type
            Return If(Type.GetType(name), GetType(String))
        End Function

        Private Shared Function ParseValue(text As String, t As Type) As Object
            If text Is Nothing Then Return Nothing
            If t Is GetType(Date) Then Return Date.Parse(text, Inv)
            Return Convert.ChangeType(text, t, Inv)
        End Function

    End Class

End Namespace
