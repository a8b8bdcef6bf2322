' Stand-in for DevExpress (grid): printing a view (WinForms printing: a plain table of the
' visible columns and rows) and exporting it to a spreadsheet (ClosedXML writes the workbook).
Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Prints in Arial, at a size fitted to the page width, as black text in grey boxes. It takes
    ''' neither the view's AppearancePrint settings nor cell colours, which DevExpress printing
    ''' keeps.
    ''' </summary>
    Friend Class GridPrinter
        Private ReadOnly _table As List(Of String())
        Private ReadOnly _title As String
        Private ReadOnly _header As String
        Private ReadOnly _footer As String()
        Private _nextRow As Integer
        Private _footerDone As Boolean
        Private _widths As Single()
        Private _fontSize As Single

        Public Sub New(table As List(Of String()), title As String, Optional header As String = "", Optional footer As String() = Nothing)
            _table = table
            _title = title
            _header = header
            _footer = footer
        End Sub

        Private Function CreateDocument() As Drawing.Printing.PrintDocument
            Dim doc As New Drawing.Printing.PrintDocument() With {.DocumentName = If(String.IsNullOrEmpty(_title), "Grid", _title)}
            AddHandler doc.BeginPrint, Sub()
                                           _nextRow = 1
                                           _footerDone = _footer Is Nothing
                                           _widths = Nothing
                                       End Sub
            AddHandler doc.PrintPage, Sub(s, e)
                                          ' Hundredths of an inch as points scaled by 0.72, as the report printer does: on
                                          ' Mono's printer surface text drawn in Display units is clipped away (its preview
                                          ' pages keep them).
                                          If TypeOf doc.PrintController IsNot Drawing.Printing.PreviewPrintController Then
                                              e.Graphics.PageUnit = GraphicsUnit.Point
                                              e.Graphics.ScaleTransform(0.72F, 0.72F)
                                          End If
                                          PrintPage(s, e)
                                      End Sub
            Return doc
        End Function

        Public Sub Print()
            Using doc = CreateDocument()
                doc.Print()
            End Using
        End Sub

        ' The pages in the preview window reports show, whose button prints them.
        Public Sub ShowPreview()
            Dim pages As New List(Of Image)
            Using doc = CreateDocument()
                Dim preview As New Drawing.Printing.PreviewPrintController()
                doc.PrintController = preview
                doc.Print()
                pages.AddRange(preview.GetPreviewPageInfo().Select(Function(p) p.Image))
            End Using
            DevExpress.XtraReports.UI.ReportPrintTool.ShowPreviewWindow(pages, AddressOf Print)
        End Sub

        ' Column widths from the widest text; on a page too narrow for them a column gives up width down to its widest
        ' word (its text wraps), and the font is made smaller where even the words don't fit: every value prints whole.
        Private Sub LayOut(g As Graphics, width As Single)
            Dim cols = _table(0).Length
            Dim rows As IEnumerable(Of String()) = If(_footer Is Nothing, _table, _table.Concat({_footer}))
            _fontSize = 8
            Dim least(cols - 1) As Single
            Do
                _widths = New Single(cols - 1) {}
                least = New Single(cols - 1) {}
                Using bold As New Font("Arial", _fontSize, FontStyle.Bold)
                    For Each r In rows
                        For i = 0 To cols - 1
                            Dim text = If(r(i), "")
                            _widths(i) = Math.Max(_widths(i), g.MeasureString(text, bold).Width + 6)
                            For Each word In text.Split({" "c, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                                least(i) = Math.Max(least(i), g.MeasureString(word, bold).Width + 6)
                            Next
                        Next
                    Next
                End Using
                If least.Sum() <= width OrElse _fontSize < 3 Then Exit Do
                _fontSize *= width / least.Sum()
            Loop
            If _widths.Sum() > width Then
                ' the room left over goes first to the columns that need the least of it to keep their text on one line
                Dim room = Math.Max(0, width - least.Sum())
                For Each i In Enumerable.Range(0, cols).OrderBy(Function(c) _widths(c) - least(c)).ToArray()
                    Dim give = Math.Min(room, _widths(i) - least(i))
                    room -= give
                    _widths(i) = least(i) + give
                Next
            End If
        End Sub

        Private Sub PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
            Dim bounds = e.MarginBounds
            If _table.Count = 0 OrElse _table(0).Length = 0 Then Return
            Dim cols = _table(0).Length
            If _widths Is Nothing Then LayOut(e.Graphics, bounds.Width)
            Using font As New Font("Arial", _fontSize), bold As New Font("Arial", _fontSize, FontStyle.Bold), big As New Font("Arial", 12, FontStyle.Bold)
                Dim y As Single = bounds.Top
                ' the page header the view sets for printing, on every page
                If Not String.IsNullOrEmpty(_header) Then
                    ' The header is drawn as plain text, so RTF markup in it prints as written,
                    ' where DevExpress renders the RtfPageHeader as rich text.
                    Dim h = e.Graphics.MeasureString(_header, big, bounds.Width).Height
                    e.Graphics.DrawString(_header, big, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, h), New StringFormat With {.Alignment = StringAlignment.Center})
                    y += h + 8
                End If
                ' a row as high as its wrapped text
                Dim heightOf = Function(cells As String(), f As Font) As Single
                                   Dim h = font.GetHeight(e.Graphics)
                                   For i = 0 To cols - 1
                                       h = Math.Max(h, e.Graphics.MeasureString(If(cells(i), ""), f, CInt(Math.Floor(_widths(i) - 4))).Height)
                                   Next
                                   Return h + 4
                               End Function
                Dim drawRow = Sub(cells As String(), f As Font, rowH As Single)
                                  Dim x As Single = bounds.Left
                                  For i = 0 To cols - 1
                                      Dim rect As New RectangleF(x, y, _widths(i), rowH)
                                      e.Graphics.DrawRectangle(Pens.Gray, rect.X, rect.Y, rect.Width, rect.Height)
                                      e.Graphics.DrawString(If(cells(i), ""), f, Brushes.Black, New RectangleF(rect.X + 2, rect.Y + 2, rect.Width - 4, rect.Height - 2))
                                      x += _widths(i)
                                  Next
                                  y += rowH
                              End Sub
                drawRow(_table(0), bold, heightOf(_table(0), bold))
                Dim first = True
                While _nextRow < _table.Count
                    Dim rowH = heightOf(_table(_nextRow), font)
                    If y + rowH > bounds.Bottom AndAlso Not first Then Exit While
                    drawRow(_table(_nextRow), font, rowH)
                    _nextRow += 1
                    first = False
                End While
                ' the footer's totals under the last row
                If _nextRow >= _table.Count AndAlso Not _footerDone Then
                    Dim rowH = heightOf(_footer, bold)
                    If y + rowH <= bounds.Bottom OrElse first Then
                        drawRow(_footer, bold, rowH)
                        _footerDone = True
                    End If
                End If
                e.HasMorePages = _nextRow < _table.Count OrElse Not _footerDone
            End Using
        End Sub
    End Class

    Friend NotInheritable Class GridExporter

        ''' <summary>Writes the view's visible columns and rows to an Excel workbook.</summary>
        Public Shared Sub ExportToExcel(view As DevExpress.XtraGrid.Views.Base.BaseView, filePath As String)
            Dim captions As String() = Nothing
            Dim formats As String() = Nothing
            Dim data = view.GetExportData(captions, formats)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                Dim ws = wb.Worksheets.Add("Sheet1")
                For i = 0 To captions.Length - 1
                    ws.Cell(1, i + 1).Value = captions(i)
                    ws.Cell(1, i + 1).Style.Font.Bold = True
                Next
                For r = 0 To data.Count - 1
                    For i = 0 To captions.Length - 1
                        Dim v = data(r)(i)
                        If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                        Dim cell = ws.Cell(r + 2, i + 1)
                        If TypeOf v Is Byte() OrElse TypeOf v Is Image Then Continue For
                        If DevExpress.XtraGrid.CriteriaNode.IsNumber(v) Then
                            cell.Value = Convert.ToDouble(v)
                        ElseIf TypeOf v Is DateTime Then
                            cell.Value = CDate(v)
                            ' Dates get this fixed format whatever the column's display format,
                            ' and numbers get no format at all, while DevExpress's data-aware
                            ' export carries the column's format into the cell.
                            cell.Style.DateFormat.Format = "dd-MM-yyyy"
                        ElseIf TypeOf v Is Boolean Then
                            cell.Value = CBool(v)
                        Else
                            cell.SetValue(Convert.ToString(v))
                        End If
                    Next
                Next
                If captions.Length > 0 Then ws.Columns(1, captions.Length).AdjustToContents()
                Using fs As New IO.FileStream(filePath, IO.FileMode.Create, IO.FileAccess.Write)
                    wb.SaveAs(fs)
                End Using
            End Using
        End Sub

        Public Shared Sub ExportToCsv(view As DevExpress.XtraGrid.Views.Base.BaseView, filePath As String)
            Dim t = view.GetExportTable()
            Dim sb As New System.Text.StringBuilder()
            For Each r In t
                sb.AppendLine(String.Join(",", r.Select(Function(c) """" & If(c, "").Replace("""", """""") & """")))
            Next
            IO.File.WriteAllText(filePath, sb.ToString())
        End Sub
    End Class

End Namespace
