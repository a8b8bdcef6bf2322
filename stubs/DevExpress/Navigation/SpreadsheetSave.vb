' Stand-in for DevExpress (spreadsheet, saving): Workbook.SaveDocument writes the workbook as .xlsx
' (ClosedXML), or its active worksheet as CSV; Worksheets.ActiveWorksheet picks that sheet.
Imports System.Globalization
Imports System.IO
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet

    ''' <summary>
    ''' Only Xlsx and Csv exist here. The library's DocumentFormat also lists formats such as Xls
    ''' and Txt.
    ''' </summary>
    Public Enum DocumentFormat
        Xlsx
        Csv
    End Enum

    Partial Class SheetAdapter
        Friend ReadOnly Property Sheet As IXLWorksheet
            Get
                Return _sheet
            End Get
        End Property
    End Class

    Partial Class WorksheetCollection
        Public Property ActiveWorksheet As Worksheet
            Get
                Return New SheetAdapter(If(_book.Worksheets.FirstOrDefault(Function(s) s.TabActive), _book.Worksheet(1)))
            End Get
            Set(value As Worksheet)
                For Each s In _book.Worksheets
                    s.TabActive = False
                Next
                DirectCast(value, SheetAdapter).Sheet.TabActive = True
            End Set
        End Property
    End Class

    Partial Class Workbook
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            Using s = File.Create(fileName)
                SaveDocument(s, format)
            End Using
        End Sub

        Public Sub SaveDocument(stream As Stream, format As DocumentFormat)
            If format = DocumentFormat.Xlsx Then
                _book.SaveAs(stream)
                Return
            End If
            Dim used = DirectCast(Worksheets.ActiveWorksheet, SheetAdapter).Sheet.RangeUsed()
            Using w As New StreamWriter(stream, New System.Text.UTF8Encoding(False), 4096, True)
                If used Is Nothing Then Return
                For Each row In used.Rows()
                    w.WriteLine(String.Join(",", row.Cells().Select(Function(c) CsvField(Convert.ToString(c.Value, CultureInfo.InvariantCulture)))))
                Next
            End Using
        End Sub

        Private Shared Function CsvField(s As String) As String
            If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function
    End Class

End Namespace
