' Stand-in for DevExpress (reports): DevExpress.XtraReports.UI.XtraReport, its bands and controls, and
' DevExpress.XtraReports.IReport. A report binds its controls to the rows of its data and lays their text out
' plainly, band after band and page after page; the pages go to PDF (PDFsharp), PNG, CSV, HTML or the printer.
' Units are hundredths of an inch.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace DevExpress.XtraReports

    ''' <summary>
    ''' Builds and exports a report without DevExpress. CreateDocument gets the data rows from the
    ''' data source and keeps them, with the current row and the page number, in a ReportContext. It
    ''' prints the bands top to bottom and starts a new page when a band would run past the page
    ''' footer. Each band hands its controls the ReportContext, and they add positioned PageItem
    ''' records to the current page's list. The page footers are added last, once the page count is
    ''' known. Every export first makes sure Pages exists, then draws or writes those item lists.
    ''' </summary>
    Public Interface IReport
        Sub CreateDocument(buildPagesInBackground As Boolean)
    End Interface

End Namespace

Namespace DevExpress.XtraPrinting

    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Inherits Component
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
    End Class

    Public Class ParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Default Public Overloads ReadOnly Property Item(name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property

        Public Sub AddRange(items As Parameter())
            For Each p In items
                Add(p)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    Public Class ExpressionBinding
        Public Sub New()
        End Sub
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
        Public Sub New(propertyName As String, expression As String)
            Me.New("BeforePrint", propertyName, expression)
        End Sub
        Public Property EventName As String = "BeforePrint"
        Public Property PropertyName As String
        Public Property Expression As String
    End Class

    Public Class ExpressionBindingCollection
        Inherits List(Of ExpressionBinding)
    End Class

    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, Optional formatString As String = Nothing)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub

        Public Overloads Sub Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Add(New XRBinding(propertyName, dataSource, dataMember, formatString))
        End Sub
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)
    End Class

    Public Class XRControl
        Inherits Component

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property TextAlignment As DevExpress.XtraPrinting.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Public Property TextFormatString As String
        Public Property LocationF As PointF
        Public Property SizeF As SizeF = New SizeF(100, 23)
        Public ReadOnly Property Controls As New XRControlCollection()
        Public ReadOnly Property ExpressionBindings As New ExpressionBindingCollection()
        Public ReadOnly Property DataBindings As New XRBindingCollection()

        Public Property BoundsF As RectangleF
            Get
                Return New RectangleF(LocationF, SizeF)
            End Get
            Set(value As RectangleF)
                LocationF = value.Location
                SizeF = value.Size
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        ' Lays the control out at the origin given, for the current row.
        Friend Overridable Sub Render(ctx As ReportContext, origin As PointF, items As List(Of PageItem))
            If Not Visible Then Return
            Dim r As New RectangleF(origin.X + LocationF.X, origin.Y + LocationF.Y, SizeF.Width, SizeF.Height)
            Dim text = ctx.BoundText(Me)
            If text IsNot Nothing Then items.Add(New PageItem With {.Kind = PageItemKind.Text, .Bounds = r, .Text = text, .Font = ctx.FontOf(Me), .Color = ForeColor, .Back = BackColor, .Align = TextAlignment})
            For Each c In Controls
                c.Render(ctx, r.Location, items)
            Next
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineWidth As Single = 1
        Public Property LineDirection As LineDirection = LineDirection.Horizontal

        Friend Overrides Sub Render(ctx As ReportContext, origin As PointF, items As List(Of PageItem))
            If Not Visible Then Return
            Dim r As New RectangleF(origin.X + LocationF.X, origin.Y + LocationF.Y, SizeF.Width, SizeF.Height)
            items.Add(New PageItem With {.Kind = PageItemKind.Line, .Bounds = r, .Color = ForeColor, .Width = LineWidth, .Vertical = LineDirection = LineDirection.Vertical})
        End Sub
    End Class

    Public Enum LineDirection
        Horizontal
        Vertical
    End Enum

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property ImageUrl As String

        Friend Overrides Sub Render(ctx As ReportContext, origin As PointF, items As List(Of PageItem))
            If Not Visible Then Return
            Dim r As New RectangleF(origin.X + LocationF.X, origin.Y + LocationF.Y, SizeF.Width, SizeF.Height)
            Dim img = Image
            Dim v = ctx.BoundValue(Me, "ImageSource")
            If v Is Nothing Then v = ctx.BoundValue(Me, "Image")
            If TypeOf v Is Image Then
                img = v
            ElseIf TypeOf v Is Byte() Then
                img = Drawing.Image.FromStream(New MemoryStream(DirectCast(v, Byte())))
            ElseIf TypeOf v Is String AndAlso File.Exists(v) Then
                img = Drawing.Image.FromFile(v)
            End If
            ' ImageUrl is used only when it names a local file that exists; DevExpress also loads
            ' the picture from a web address.
            If img Is Nothing AndAlso Not String.IsNullOrEmpty(ImageUrl) AndAlso File.Exists(ImageUrl) Then img = Drawing.Image.FromFile(ImageUrl)
            If img IsNot Nothing Then items.Add(New PageItem With {.Kind = PageItemKind.Picture, .Bounds = r, .Image = img})
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As New XRTableCellCollection()
    End Class

    Public Class XRTableCellCollection
        Inherits List(Of XRTableCell)
    End Class

    Public Class XRTableRowCollection
        Inherits List(Of XRTableRow)
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As New XRTableRowCollection()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Rows share the height by weight, cells share each row's width by weight.
        Friend Overrides Sub Render(ctx As ReportContext, origin As PointF, items As List(Of PageItem))
            If Not Visible Then Return
            Dim top = origin.Y + LocationF.Y
            Dim rowWeights = Rows.Sum(Function(r) r.Weight)
            For Each row In Rows
                Dim h = CSng(SizeF.Height * row.Weight / If(rowWeights = 0, 1, rowWeights))
                Dim left = origin.X + LocationF.X
                Dim cellWeights = row.Cells.Sum(Function(c) c.Weight)
                For Each cell In row.Cells
                    Dim w = CSng(SizeF.Width * cell.Weight / If(cellWeights = 0, 1, cellWeights))
                    If cell.Font Is Nothing Then cell.Font = If(row.Font, Font)
                    cell.LocationF = New PointF(0, 0)
                    cell.SizeF = New SizeF(w, h)
                    cell.Render(ctx, New PointF(left, top), items)
                    left += w
                Next
                top += h
            Next
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Sub New()
            SizeF = New SizeF(0, 100)
        End Sub

        ' A band shows its controls only.
        Friend Overrides Sub Render(ctx As ReportContext, origin As PointF, items As List(Of PageItem))
            If Not Visible Then Return
            For Each c In Controls
                c.Render(ctx, origin, items)
            Next
        End Sub
    End Class

    Public Class DetailBand
        Inherits Band
    End Class
    Public Class ReportHeaderBand
        Inherits Band
    End Class
    Public Class ReportFooterBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class PageFooterBand
        Inherits Band
    End Class
    Public Class GroupHeaderBand
        Inherits Band
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class
    Public Class TopMarginBand
        Inherits Band
    End Class
    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits List(Of Band)

        Public Sub AddRange(items As Band())
            MyBase.AddRange(items)
        End Sub
    End Class

    Friend Enum PageItemKind
        Text
        Line
        Picture
    End Enum

    ' One thing laid out on a page; Row tells which band print it belongs to (CSV and HTML lines).
    Friend Class PageItem
        Public Kind As PageItemKind
        Public Bounds As RectangleF
        Public Text As String
        Public Font As Font
        Public Color As Color
        Public Back As Color = Color.Transparent
        Public Align As DevExpress.XtraPrinting.TextAlignment
        Public Image As Image
        Public Width As Single = 1
        Public Vertical As Boolean
        Public Row As Integer
    End Class

    ' The data row being printed and the rows of the whole report, for bound text and totals.
    Friend Class ReportContext
        Public Report As XtraReport
        Public Rows As IList = New List(Of Object)()
        Public Current As Object
        Public PageNumber As Integer
        Public PageCount As Integer

        Function FontOf(c As XRControl) As Font
            Return If(c.Font, If(Report.Font, New Font("Arial", 9.75F)))
        End Function

        Function FieldValue(row As Object, name As String) As Object
            If row Is Nothing OrElse name Is Nothing Then Return Nothing
            If name.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) Then
                Dim p = Report.Parameters(name.Substring(11))
                Return If(p Is Nothing, Nothing, p.Value)
            End If
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(name) Then Return drv(name)
                Dim dot = name.LastIndexOf("."c)
                If dot >= 0 AndAlso drv.Row.Table.Columns.Contains(name.Substring(dot + 1)) Then Return drv(name.Substring(dot + 1))
                Return Nothing
            End If
            Dim dr = TryCast(row, DataRow)
            If dr IsNot Nothing Then Return If(dr.Table.Columns.Contains(name), dr(name), Nothing)
            Dim pd = TypeDescriptor.GetProperties(row).Find(name, True)
            Return If(pd Is Nothing, Nothing, pd.GetValue(row))
        End Function

        Function BoundValue(c As XRControl, propertyName As String) As Object
            For Each b In c.ExpressionBindings
                If String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then Return Evaluate(b.Expression)
            Next
            For Each b In c.DataBindings
                If String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then
                    Dim v = FieldValue(Current, b.DataMember)
                    If v IsNot Nothing AndAlso Not String.IsNullOrEmpty(b.FormatString) Then Return String.Format(b.FormatString, v)
                    Return v
                End If
            Next
            Return Nothing
        End Function

        ' The text a control shows: its bound Text, else its own Text.
        Function BoundText(c As XRControl) As String
            Dim bound = c.ExpressionBindings.Any(Function(b) String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase)) OrElse c.DataBindings.Any(Function(b) String.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase))
            If Not bound Then Return c.Text
            Dim v = BoundValue(c, "Text")
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If Not String.IsNullOrEmpty(c.TextFormatString) Then Return String.Format(c.TextFormatString, v)
            Return Convert.ToString(v)
        End Function

        ' Expressions: terms joined by +: [Field], [Parameters.Name], 'text', numbers, Sum/Count/Avg/Min/Max([Field]),
        ' sumSum([Field]) and the like, FormatString('{0:..}', term), [PageNumber], [PageCount].
        Function Evaluate(expression As String) As Object
            If String.IsNullOrWhiteSpace(expression) Then Return Nothing
            Dim terms = SplitTop(expression.Trim(), "+"c)
            Dim values = terms.Select(Function(t) Term(t.Trim())).ToList()
            If values.Count = 1 Then Return values(0)
            If values.All(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) AndAlso Not TypeOf v Is String) Then
                Return values.Sum(Function(v) Convert.ToDecimal(v))
            End If
            Return String.Concat(values.Select(Function(v) If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))))
        End Function

        Private Function Term(t As String) As Object
            If t.StartsWith("(") AndAlso t.EndsWith(")") Then Return Evaluate(t.Substring(1, t.Length - 2))
            If t.StartsWith("'") AndAlso t.EndsWith("'") AndAlso t.Length >= 2 Then Return t.Substring(1, t.Length - 2).Replace("''", "'")
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                Dim name = t.Substring(1, t.Length - 2)
                If name = "PageNumber" Then Return PageNumber
                If name = "PageCount" Then Return PageCount
                Return FieldValue(Current, name)
            End If
            Dim d As Decimal
            If Decimal.TryParse(t, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            Dim open = t.IndexOf("("c)
            If open > 0 AndAlso t.EndsWith(")") Then
                Dim fn = t.Substring(0, open).Trim().ToLowerInvariant()
                Dim args = SplitTop(t.Substring(open + 1, t.Length - open - 2), ","c)
                If fn = "formatstring" Then
                    Return String.Format(Convert.ToString(Term(args(0).Trim())), args.Skip(1).Select(Function(a) Evaluate(a)).ToArray())
                End If
                If fn.StartsWith("sum") AndAlso fn.Length > 3 Then fn = fn.Substring(3)
                Dim inner = args(0).Trim()
                Dim saved = Current
                Dim vals As New List(Of Decimal)
                For Each r In Rows
                    Current = r
                    Dim v = Evaluate(inner)
                    If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then vals.Add(Convert.ToDecimal(v))
                Next
                Current = saved
                Select Case fn
                    Case "sum" : Return vals.Sum()
                    Case "count" : Return Rows.Count
                    Case "avg" : Return If(vals.Count = 0, 0D, vals.Average())
                    Case "min" : Return If(vals.Count = 0, 0D, vals.Min())
                    Case "max" : Return If(vals.Count = 0, 0D, vals.Max())
                End Select
            End If
            Return t
        End Function

        Private Shared Function SplitTop(s As String, sep As Char) As List(Of String)
            Dim parts As New List(Of String)
            Dim depth = 0, start = 0
            Dim inText = False
            For i = 0 To s.Length - 1
                Dim ch = s(i)
                If ch = "'"c Then
                    inText = Not inText
                ElseIf Not inText Then
                    If ch = "("c OrElse ch = "["c Then
                        depth += 1
                    ElseIf ch = ")"c OrElse ch = "]"c Then
                        depth -= 1
                    ElseIf ch = sep AndAlso depth = 0 Then
                        parts.Add(s.Substring(start, i - start))
                        start = i + 1
                    End If
                End If
            Next
            parts.Add(s.Substring(start))
            Return parts
        End Function
    End Class

    Public Class XtraReport
        Inherits Component
        Implements DevExpress.XtraReports.IReport, ISupportInitialize

        Public Property Name As String
        Public Property Tag As Object
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FilterString As String
        Public Property Font As Font
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public ReadOnly Property Bands As New BandCollection()
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection()

        Friend Pages As List(Of List(Of PageItem))

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Reads a layout written in the plain XML format of ReportLayout.
        Public Shared Function FromFile(path As String, loadState As Boolean) As XtraReport
            ' The loadState argument is ignored here.
            Return ReportLayout.Read(path)
        End Function

        Private Function DataRows() As IList
            Dim src = DataSource
            If src Is Nothing Then Return New List(Of Object)() From {Nothing}
            Dim sql = TryCast(src, DevExpress.DataAccess.Sql.SqlDataSource)
            If sql IsNot Nothing Then sql.Fill()
            Dim excel = TryCast(src, DevExpress.DataAccess.Excel.ExcelDataSource)
            If excel IsNot Nothing Then excel.Fill()
            Dim member = DataMember
            If String.IsNullOrEmpty(member) AndAlso sql IsNot Nothing AndAlso sql.Queries.Count > 0 Then member = sql.Queries(0).Name
            Dim list = ListBindingHelper.GetList(src, member)
            Dim view As DataView = TryCast(list, DataView)
            If view Is Nothing AndAlso TypeOf list Is DataTable Then view = DirectCast(list, DataTable).DefaultView
            If view IsNot Nothing Then
                view = New DataView(view.Table)
                ' FilterString is applied as a DataView RowFilter, and only when the source yields
                ' a DataTable or DataView; any other list prints unfiltered. DevExpress applies
                ' its own criteria-language filter to every kind of source.
                If Not String.IsNullOrWhiteSpace(FilterString) Then view.RowFilter = FilterString
                Return view
            End If
            Dim result As New List(Of Object)
            If TypeOf list Is IEnumerable Then
                For Each o In DirectCast(list, IEnumerable)
                    result.Add(o)
                Next
            Else
                result.Add(list)
            End If
            Return result
        End Function

        Private Function BandOf(Of T As Band)() As T
            Return Bands.OfType(Of T)().FirstOrDefault()
        End Function

        Public Sub CreateDocument(buildPagesInBackground As Boolean) Implements DevExpress.XtraReports.IReport.CreateDocument
            ' The buildPagesInBackground argument is ignored: the pages are always built at once
            ' on the calling thread, while DevExpress builds them in the background when it is
            ' true.
            Dim ctx As New ReportContext With {.Report = Me, .Rows = DataRows()}
            Dim w = If(Landscape, PageHeight, PageWidth), h = If(Landscape, PageWidth, PageHeight)
            Dim laid As New List(Of List(Of PageItem))
            ' Only the first band of each kind is printed. The group header and footer each print
            ' once, around all rows, with no grouping. TopMarginBand and BottomMarginBand are
            ' never printed, whereas DevExpress prints margin bands and allows several group
            ' bands.
            Dim pageHeader = BandOf(Of PageHeaderBand)(), pageFooter = BandOf(Of PageFooterBand)()
            Dim footerHeight = If(pageFooter Is Nothing, 0, pageFooter.HeightF)
            Dim bottom = h - Margins.Bottom - footerHeight
            Dim page As List(Of PageItem) = Nothing
            Dim y As Single = 0
            Dim printNo = 0
            Dim pageFooters As New List(Of Tuple(Of List(Of PageItem), Object))
            Dim firstRow = If(ctx.Rows.Count > 0, ctx.Rows(0), Nothing)
            Dim lastRow = If(ctx.Rows.Count > 0, ctx.Rows(ctx.Rows.Count - 1), Nothing)

            Dim printPageHeader = Sub()
                                      If pageHeader IsNot Nothing AndAlso pageHeader.Visible Then
                                          ctx.PageNumber = laid.Count
                                          printNo += 1
                                          Dim items As New List(Of PageItem)
                                          pageHeader.Render(ctx, New PointF(Margins.Left, y), items)
                                          items.ForEach(Sub(i) i.Row = printNo)
                                          page.AddRange(items)
                                          y += pageHeader.HeightF
                                      End If
                                  End Sub
            ' The first page takes its page header under the report header.
            Dim newPage = Sub()
                              page = New List(Of PageItem)
                              laid.Add(page)
                              y = Margins.Top
                              pageFooters.Add(Tuple.Create(page, ctx.Current))
                              If laid.Count > 1 Then printPageHeader()
                          End Sub
            Dim print = Sub(b As Band)
                            If b Is Nothing OrElse Not b.Visible Then Return
                            If page Is Nothing OrElse (y + b.HeightF > bottom AndAlso y > Margins.Top + If(pageHeader Is Nothing, 0, pageHeader.HeightF)) Then newPage()
                            printNo += 1
                            ctx.PageNumber = laid.Count
                            Dim items As New List(Of PageItem)
                            b.Render(ctx, New PointF(Margins.Left, y), items)
                            items.ForEach(Sub(i) i.Row = printNo)
                            page.AddRange(items)
                            ' Each band moves the next one down by its set HeightF and never grows
                            ' to fit its text, unlike DevExpress, where controls that can grow
                            ' stretch their band.
                            y += b.HeightF
                        End Sub

            ctx.Current = firstRow
            newPage()
            print(BandOf(Of ReportHeaderBand)())
            printPageHeader()
            print(BandOf(Of GroupHeaderBand)())
            Dim detail = BandOf(Of DetailBand)()
            For Each r In ctx.Rows
                ctx.Current = r
                print(detail)
            Next
            ctx.Current = lastRow
            print(BandOf(Of GroupFooterBand)())
            print(BandOf(Of ReportFooterBand)())
            ctx.PageCount = laid.Count
            If pageFooter IsNot Nothing AndAlso pageFooter.Visible Then
                For n = 0 To pageFooters.Count - 1
                    ctx.PageNumber = n + 1
                    ctx.Current = If(pageFooters(n).Item2, lastRow)
                    Dim items As New List(Of PageItem)
                    pageFooter.Render(ctx, New PointF(Margins.Left, bottom), items)
                    printNo += 1
                    items.ForEach(Sub(i) i.Row = printNo)
                    pageFooters(n).Item1.AddRange(items)
                Next
            End If
            Pages = laid
        End Sub

        Friend Function PageSize() As Size
            Return If(Landscape, New Size(PageHeight, PageWidth), New Size(PageWidth, PageHeight))
        End Function

        Private Sub EnsureDocument()
            If Pages Is Nothing Then CreateDocument(False)
        End Sub

        ' Draws one page on a GDI+ surface whose unit is a hundredth of an inch.
        Friend Shared Sub DrawPage(g As Graphics, items As List(Of PageItem))
            For Each it In items
                Select Case it.Kind
                    Case PageItemKind.Text
                        If it.Back.A > 0 Then
                            Using b As New SolidBrush(it.Back)
                                g.FillRectangle(b, it.Bounds)
                            End Using
                        End If
                        Using b As New SolidBrush(it.Color), f = Format(it.Align)
                            g.DrawString(it.Text, it.Font, b, it.Bounds, f)
                        End Using
                    Case PageItemKind.Line
                        Using p As New Pen(it.Color, it.Width)
                            If it.Vertical Then
                                Dim x = it.Bounds.Left + it.Bounds.Width / 2
                                g.DrawLine(p, x, it.Bounds.Top, x, it.Bounds.Bottom)
                            Else
                                Dim yy = it.Bounds.Top + it.Bounds.Height / 2
                                g.DrawLine(p, it.Bounds.Left, yy, it.Bounds.Right, yy)
                            End If
                        End Using
                    Case PageItemKind.Picture
                        g.DrawImage(it.Image, it.Bounds)
                End Select
            Next
        End Sub

        Private Shared Function Format(a As DevExpress.XtraPrinting.TextAlignment) As StringFormat
            Dim f As New StringFormat()
            Dim n = CInt(a)
            f.LineAlignment = CType(n \ 3, StringAlignment)
            f.Alignment = CType(n Mod 3, StringAlignment)
            Return f
        End Function

        ' Every page (or the one page given) one under the other, at 96 pixels an inch.
        Friend Function RenderImage(Optional onlyPage As Integer = -1) As Bitmap
            EnsureDocument()
            Dim sz = PageSize()
            Dim scale = 0.96F
            Dim first = If(onlyPage < 0, 0, onlyPage), last = If(onlyPage < 0, Pages.Count - 1, onlyPage)
            Dim bmp As New Bitmap(CInt(sz.Width * scale), Math.Max(1, CInt(sz.Height * scale * (last - first + 1))))
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.PageUnit = GraphicsUnit.Pixel
                For n = first To last
                    Dim state = g.Save()
                    g.ScaleTransform(scale, scale)
                    g.TranslateTransform(0, sz.Height * (n - first))
                    DrawPage(g, Pages(n))
                    g.Restore(state)
                Next
            End Using
            Return bmp
        End Function

        Friend ReadOnly Property PageCount As Integer
            Get
                EnsureDocument()
                Return Pages.Count
            End Get
        End Property

        Public Sub ExportToImage(path As String)
            Using bmp = RenderImage()
                bmp.Save(path, Imaging.ImageFormat.Png)
            End Using
        End Sub

        Public Sub ExportToImage(stream As Stream)
            Using bmp = RenderImage()
                bmp.Save(stream, Imaging.ImageFormat.Png)
            End Using
        End Sub

        Public Sub ExportToPdf(path As String)
            Using fs = File.Create(path)
                ExportToPdf(fs)
            End Using
        End Sub

        Public Sub ExportToPdf(stream As Stream)
            EnsureDocument()
            PdfExport.Write(Me, stream)
        End Sub

        ' The text of each band print, one line each.
        Private Function Lines() As List(Of List(Of PageItem))
            EnsureDocument()
            Return Pages.SelectMany(Function(p) p).Where(Function(i) i.Kind = PageItemKind.Text).GroupBy(Function(i) i.Row).
                SelectMany(Function(g) g.GroupBy(Function(i) Math.Round(i.Bounds.Top)).Select(Function(l) l.OrderBy(Function(i) i.Bounds.Left).ToList())).ToList()
        End Function

        Public Sub ExportToCsv(path As String)
            File.WriteAllText(path, CsvText(), Encoding.UTF8)
        End Sub

        Public Sub ExportToCsv(stream As Stream)
            Dim bytes = Encoding.UTF8.GetBytes(CsvText())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Private Function CsvText() As String
            Dim sb As New StringBuilder()
            For Each l In Lines()
                sb.AppendLine(String.Join(",", l.Select(Function(i) If(i.Text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0, """" & i.Text.Replace("""", """""") & """", i.Text))))
            Next
            Return sb.ToString()
        End Function

        Public Sub ExportToHtml(path As String)
            File.WriteAllText(path, HtmlText(), Encoding.UTF8)
        End Sub

        Public Sub ExportToHtml(stream As Stream)
            Dim bytes = Encoding.UTF8.GetBytes(HtmlText())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Private Function HtmlText() As String
            EnsureDocument()
            Dim sz = PageSize()
            Dim sb As New StringBuilder("<!DOCTYPE html>" & vbCrLf & "<html><head><meta charset=""utf-8""><title>")
            sb.Append(Net.WebUtility.HtmlEncode(If(Name, ""))).Append("</title></head><body>").AppendLine()
            For Each p In Pages
                sb.AppendFormat("<div style=""position:relative;width:{0}px;height:{1}px;border-bottom:1px solid #ccc"">", CInt(sz.Width * 0.96), CInt(sz.Height * 0.96)).AppendLine()
                For Each i In p
                    Dim pos = String.Format(Globalization.CultureInfo.InvariantCulture, "position:absolute;left:{0:0}px;top:{1:0}px;width:{2:0}px;height:{3:0}px", i.Bounds.Left * 0.96, i.Bounds.Top * 0.96, i.Bounds.Width * 0.96, Math.Max(1, i.Bounds.Height * 0.96))
                    Select Case i.Kind
                        Case PageItemKind.Text
                            sb.AppendFormat(Globalization.CultureInfo.InvariantCulture, "<div style=""{0};font-family:'{1}';font-size:{2}pt;{3}text-align:{4};overflow:hidden"">{5}</div>", pos, i.Font.FontFamily.Name, i.Font.SizeInPoints, If(i.Font.Bold, "font-weight:bold;", ""), {"left", "center", "right"}(CInt(i.Align) Mod 3), Net.WebUtility.HtmlEncode(i.Text).Replace(vbLf, "<br>")).AppendLine()
                        Case PageItemKind.Line
                            sb.AppendFormat("<div style=""{0};border-{1}:1px solid black;height:0""></div>", pos.Replace("height", "x-height"), If(i.Vertical, "left", "top")).AppendLine()
                        Case PageItemKind.Picture
                            Using ms As New MemoryStream()
                                i.Image.Save(ms, Imaging.ImageFormat.Png)
                                sb.AppendFormat("<img style=""{0}"" src=""data:image/png;base64,{1}"">", pos, Convert.ToBase64String(ms.ToArray())).AppendLine()
                            End Using
                    End Select
                Next
                sb.AppendLine("</div>")
            Next
            Return sb.Append("</body></html>").ToString()
        End Function

        ' Prints the pages through WinForms printing.
        Friend Function MakePrintDocument(printerName As String) As PrintDocument
            EnsureDocument()
            Dim doc As New PrintDocument()
            If Not String.IsNullOrEmpty(printerName) Then doc.PrinterSettings.PrinterName = printerName
            doc.DocumentName = If(Name, "Report")
            Dim sz = PageSize()
            doc.DefaultPageSettings.PaperSize = New PaperSize("Report", sz.Width, sz.Height)
            doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
            doc.OriginAtMargins = False
            Dim n = 0
            AddHandler doc.BeginPrint, Sub() n = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          ' Hundredths of an inch as points scaled by 0.72: on Mono's printer surface text
                                          ' drawn in Display units is misplaced and clipped away.
                                          e.Graphics.PageUnit = GraphicsUnit.Point
                                          e.Graphics.ScaleTransform(0.72F, 0.72F)
                                          If n < Pages.Count Then DrawPage(e.Graphics, Pages(n))
                                          n += 1
                                          e.HasMorePages = n < Pages.Count
                                      End Sub
            Return doc
        End Function
    End Class

End Namespace
