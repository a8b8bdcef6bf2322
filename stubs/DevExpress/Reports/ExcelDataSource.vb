' Stand-in for DevExpress (data access): DevExpress.DataAccess.Excel.ExcelDataSource. Fill reads the rows of
' the named worksheet of a real .xlsx file (ClosedXML); the first row holds the field names. It binds like a table.
Imports ClosedXML.Excel

Namespace DevExpress.DataAccess.Excel

    Public Class FieldInfo
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Selected As Boolean = True
    End Class

    Public Class FieldInfoCollection
        Inherits List(Of FieldInfo)

        Public Overloads Sub AddRange(items As FieldInfo())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class ExcelWorksheetSettings
        Public Sub New()
        End Sub
        Public Sub New(worksheetName As String)
            Me.WorksheetName = worksheetName
        End Sub
        Public Property WorksheetName As String
        Public Property CellRange As String
    End Class

    Public Class ExcelSourceOptions
        Public Sub New()
        End Sub
        Public Sub New(importSettings As ExcelWorksheetSettings)
            Me.ImportSettings = importSettings
        End Sub
        Public Property ImportSettings As ExcelWorksheetSettings
        Public Property UseFirstRowAsHeader As Boolean = True
        Public Property SkipEmptyRows As Boolean = True
    End Class

    Public Class ExcelDataSource
        Inherits Component
        Implements IListSource

        Private ReadOnly _table As New DataTable("Sheet")

        Public Property Name As String
        Public Property FileName As String
        Public Property ResultSchemaSerializable As String
        Public Property SourceOptions As New ExcelSourceOptions(New ExcelWorksheetSettings())
        Public ReadOnly Property Schema As New FieldInfoCollection()

        Public Sub Fill()
            ' Only workbooks ClosedXML can open (.xlsx-style files) are read here, unlike
            ' DevExpress's ExcelDataSource, which also reads .xls and .csv files.
            Using book As New XLWorkbook(FileName)
                Dim settings = SourceOptions.ImportSettings
                Dim sheet = If(settings IsNot Nothing AndAlso Not String.IsNullOrEmpty(settings.WorksheetName) AndAlso book.Worksheets.Contains(settings.WorksheetName),
                               book.Worksheet(settings.WorksheetName), book.Worksheet(1))
                Dim used = If(settings IsNot Nothing AndAlso Not String.IsNullOrEmpty(settings.CellRange), sheet.Range(settings.CellRange), sheet.RangeUsed())
                _table.BeginLoadData()
                _table.Rows.Clear()
                For Each f In Schema
                    If Not _table.Columns.Contains(f.Name) Then _table.Columns.Add(f.Name, If(f.Type, GetType(String)))
                Next
                If used IsNot Nothing Then
                    Dim rows = used.Rows().ToList()
                    Dim names As New List(Of String)
                    Dim first = 0
                    If SourceOptions.UseFirstRowAsHeader AndAlso rows.Count > 0 Then
                        For Each c In rows(0).Cells()
                            names.Add(c.GetString())
                        Next
                        first = 1
                    Else
                        For n = 1 To used.ColumnCount()
                            names.Add("Column" & n)
                        Next
                    End If
                    For Each n In names
                        If n <> "" AndAlso Not _table.Columns.Contains(n) Then _table.Columns.Add(n, GetType(String))
                    Next
                    For i = first To rows.Count - 1
                        If SourceOptions.SkipEmptyRows AndAlso rows(i).IsEmpty() Then Continue For
                        Dim dr = _table.NewRow()
                        For k = 0 To names.Count - 1
                            If names(k) = "" Then Continue For
                            Dim cell = rows(i).Cell(k + 1)
                            If cell.IsEmpty() Then Continue For
                            Dim col = _table.Columns(names(k))
                            Try
                                dr(col) = If(col.DataType Is GetType(String), cell.GetString(), Convert.ChangeType(cell.Value, col.DataType))
                            Catch ex As FormatException
                                dr(col) = DBNull.Value
                            Catch ex As InvalidCastException
                                dr(col) = DBNull.Value
                            End Try
                        Next
                        _table.Rows.Add(dr)
                    Next
                End If
                _table.AcceptChanges()
                _table.EndLoadData()
            End Using
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return _table.DefaultView
        End Function
    End Class

End Namespace
