' Stand-in for DevExpress, part 4 (grid): printing a view (WinForms printing: a plain table of the
' visible columns and rows) and exporting it to a spreadsheet (ClosedXML writes the workbook).
Namespace DevExpress.XtraGrid

    Friend Class GridPrinter
        Private ReadOnly _table As List(Of String())
        Private ReadOnly _title As String
        Private _nextRow As Integer

        Public Sub New(table As List(Of String()), title As String)
            _table = table
            _title = title
        End Sub

        Private Function CreateDocument() As Drawing.Printing.PrintDocument
            Dim doc As New Drawing.Printing.PrintDocument() With {.DocumentName = If(String.IsNullOrEmpty(_title), "Grid", _title)}
            AddHandler doc.BeginPrint, Sub() _nextRow = 1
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

        Private Sub PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
            Dim bounds = e.MarginBounds
            If _table.Count = 0 OrElse _table(0).Length = 0 Then Return
            Dim cols = _table(0).Length
            Using font As New Font("Arial", 8), bold As New Font("Arial", 8, FontStyle.Bold)
                ' column widths from the widest text, scaled to the page
                Dim widths(cols - 1) As Single
                For Each r In _table.Take(200)
                    For i = 0 To cols - 1
                        widths(i) = Math.Max(widths(i), e.Graphics.MeasureString(If(r(i), ""), bold).Width + 6)
                    Next
                Next
                Dim total = widths.Sum()
                If total > bounds.Width Then
                    For i = 0 To cols - 1
                        widths(i) = widths(i) * bounds.Width / total
                    Next
                End If
                Dim lineH = font.GetHeight(e.Graphics) + 4
                Dim y As Single = bounds.Top
                Dim drawRow = Sub(cells As String(), f As Font)
                                  Dim x As Single = bounds.Left
                                  For i = 0 To cols - 1
                                      Dim rect As New RectangleF(x, y, widths(i), lineH)
                                      e.Graphics.DrawRectangle(Pens.Gray, rect.X, rect.Y, rect.Width, rect.Height)
                                      e.Graphics.DrawString(If(cells(i), ""), f, Brushes.Black, New RectangleF(rect.X + 2, rect.Y + 2, rect.Width - 4, rect.Height - 2))
                                      x += widths(i)
                                  Next
                                  y += lineH
                              End Sub
                drawRow(_table(0), bold)
                While _nextRow < _table.Count AndAlso y + lineH <= bounds.Bottom
                    drawRow(_table(_nextRow), font)
                    _nextRow += 1
                End While
                e.HasMorePages = _nextRow < _table.Count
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
