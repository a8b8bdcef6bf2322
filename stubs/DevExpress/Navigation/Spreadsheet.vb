' Stand-in for DevExpress (spreadsheet): DevExpress.Spreadsheet.Workbook and Worksheet, held in a
' ClosedXML workbook. Worksheets(i) is zero-based; a sheet that is not there yet is added.
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet

    Public Interface Worksheet
        Default ReadOnly Property Cells(reference As String) As Cell
    End Interface

    Public Class Cell
        Private ReadOnly _cell As IXLCell

        Friend Sub New(cell As IXLCell)
            _cell = cell
        End Sub

        ''' <summary>
        ''' Here Value is a plain Object passed to and from ClosedXML. In the library, Cell.Value is
        ''' a CellValue.
        ''' </summary>
        Public Property Value As Object
            Get
                Return _cell.Value
            End Get
            Set(value As Object)
                _cell.Value = value
            End Set
        End Property
    End Class

    Friend Class SheetAdapter
        Implements Worksheet

        Private ReadOnly _sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            _sheet = sheet
        End Sub

        Default Public ReadOnly Property Cells(reference As String) As Cell Implements Worksheet.Cells
            Get
                Return New Cell(_sheet.Cell(reference))
            End Get
        End Property
    End Class

    Public Class WorksheetCollection
        Private ReadOnly _book As XLWorkbook

        Friend Sub New(book As XLWorkbook)
            _book = book
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                While _book.Worksheets.Count <= index
                    _book.Worksheets.Add("Sheet" & (_book.Worksheets.Count + 1))
                End While
                Return New SheetAdapter(_book.Worksheet(index + 1))
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _book.Worksheets.Count
            End Get
        End Property

        Public Function Add() As Worksheet
            Return New SheetAdapter(_book.Worksheets.Add("Sheet" & (_book.Worksheets.Count + 1)))
        End Function
    End Class

    Public Class Workbook

        Private ReadOnly _book As New XLWorkbook()

        Public Sub New()
            _book.Worksheets.Add("Sheet1")
            Worksheets = New WorksheetCollection(_book)
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection
    End Class

End Namespace
