' Stand-in for DevExpress (grid): conditional formatting of grid cells (GridFormatRule and the
' FormatConditionRule* rules). Expression, value, date and duplicate rules colour the matching cells;
' data bars and icon sets are kept as settings.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum FormatConditionComparisonType
        Greater
        GreaterOrEqual
    End Enum

    Public Enum FormatConditionValueType
        Automatic
        Number
        Percent
    End Enum

    Public Enum FormatConditionUniqueDuplicateType
        Unique
        Duplicate
    End Enum

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public Class FormatConditionIconSetIcon
        Public Property PredefinedName As String = ""
        Public Property Value As Decimal
        Public Property ValueComparison As FormatConditionComparisonType
    End Class

    Public Class FormatConditionIconSet
        Public Property CategoryName As String = ""
        Public Property Name As String = ""
        Public Property ValueType As FormatConditionValueType
        Public ReadOnly Property Icons As New List(Of FormatConditionIconSetIcon)
    End Class

    Public MustInherit Class FormatConditionRuleBase
        ''' <summary>True when the cell (row handle in the view) meets the rule.</summary>
        Friend MustOverride Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean

        ''' <summary>The colours and font style the rule gives a matching cell.</summary>
        Friend Overridable Sub Apply(style As DataGridViewCellStyle, baseFont As Font)
        End Sub

        ''' <summary>Applies a predefined look such as "Red Bold Text" or "Green Fill".</summary>
        Friend Shared Sub ApplyPredefined(name As String, style As DataGridViewCellStyle, baseFont As Font)
            If String.IsNullOrEmpty(name) Then Return
            Dim words = name.Split(" "c)
            ' The look comes from the words of the name in this stub: the first word is read as a
            ' known colour, "Fill" sets a lightened back colour, otherwise the colour becomes the
            ' fore colour, and "Bold" or "Italic" sets the font style. For example, "Green Fill"
            ' gives a light green back colour. This is unlike the library, which looks the name up
            ' among its own predefined appearances.
            Dim c = Color.FromName(words(0))
            If Not c.IsKnownColor Then c = Color.Empty
            If name.IndexOf("Fill", StringComparison.OrdinalIgnoreCase) >= 0 Then
                If Not c.IsEmpty Then style.BackColor = ControlPaint.LightLight(c)
            ElseIf Not c.IsEmpty Then
                style.ForeColor = c
            End If
            If name.IndexOf("Bold", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso baseFont IsNot Nothing Then style.Font = New Font(If(style.Font, baseFont), FontStyle.Bold)
            If name.IndexOf("Italic", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso baseFont IsNot Nothing Then style.Font = New Font(If(style.Font, baseFont), FontStyle.Italic)
        End Sub

        Friend Shared Sub ApplyAppearance(a As AppearanceObject, style As DataGridViewCellStyle)
            If a Is Nothing Then Return
            If Not a.BackColor.IsEmpty Then style.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then style.ForeColor = a.ForeColor
            If a.Font IsNot Nothing Then style.Font = a.Font
        End Sub
    End Class

    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase

        Public Property PredefinedName As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject()

        Friend Overrides Sub Apply(style As DataGridViewCellStyle, baseFont As Font)
            ApplyPredefined(PredefinedName, style, baseFont)
            ApplyAppearance(Appearance, style)
        End Sub
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleAppearanceBase

        Private _expression As String = ""
        Private _node As DevExpress.XtraGrid.CriteriaNode

        Public Property Expression As String
            Get
                Return _expression
            End Get
            Set(value As String)
                _expression = If(value, "")
                _node = DevExpress.XtraGrid.CriteriaParser.TryParse(_expression)
            End Set
        End Property

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            If _node Is Nothing Then Return False
            Try
                Return DevExpress.XtraGrid.CriteriaNode.Truth(_node.Eval(Function(f) view.GetRowCellValue(rowHandle, f)))
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase

        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            If column Is Nothing Then Return False
            Dim v = view.GetRowCellValue(rowHandle, column)
            If DevExpress.XtraGrid.CriteriaNode.Norm(v) Is Nothing Then Return False
            Dim c1 = DevExpress.XtraGrid.CriteriaNode.Compare(v, Value1)
            Select Case Condition
                Case FormatCondition.Equal : Return c1 = 0
                Case FormatCondition.NotEqual : Return c1 <> 0
                Case FormatCondition.Less : Return c1 < 0
                Case FormatCondition.LessOrEqual : Return c1 <= 0
                Case FormatCondition.Greater : Return c1 > 0
                Case FormatCondition.GreaterOrEqual : Return c1 >= 0
                Case FormatCondition.Between : Return c1 >= 0 AndAlso DevExpress.XtraGrid.CriteriaNode.Compare(v, Value2) <= 0
                Case FormatCondition.NotBetween : Return c1 < 0 OrElse DevExpress.XtraGrid.CriteriaNode.Compare(v, Value2) > 0
                Case FormatCondition.Expression
                    Dim n = DevExpress.XtraGrid.CriteriaParser.TryParse(Expression)
                    Return n IsNot Nothing AndAlso DevExpress.XtraGrid.CriteriaNode.Truth(n.Eval(Function(f) view.GetRowCellValue(rowHandle, f)))
            End Select
            Return False
        End Function
    End Class

    Public Class FormatConditionRuleDateOccuring
        Inherits FormatConditionRuleAppearanceBase

        Public Property DateType As FilterDateType

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            If column Is Nothing Then Return False
            Dim v = DevExpress.XtraGrid.CriteriaNode.Norm(view.GetRowCellValue(rowHandle, column))
            If Not TypeOf v Is DateTime Then Return False
            Dim d = CDate(v).Date
            Dim today = DateTime.Today
            ' Matching here looks only for the words Today, Yesterday, Tomorrow, Earlier and
            ' Beyond in the enum value's name. Earlier means before yesterday and Beyond means
            ' after tomorrow, so a period whose name holds one of those words takes that meaning,
            ' and other periods match nothing, unlike the library, which checks each period's own
            ' date range.
            Dim kinds = DateType.ToString()
            If kinds.Contains("Today") AndAlso d = today Then Return True
            If kinds.Contains("Yesterday") AndAlso d = today.AddDays(-1) Then Return True
            If kinds.Contains("Tomorrow") AndAlso d = today.AddDays(1) Then Return True
            If kinds.Contains("Earlier") AndAlso d < today.AddDays(-1) Then Return True
            If kinds.Contains("Beyond") AndAlso d > today.AddDays(1) Then Return True
            Return False
        End Function
    End Class

    Public Class FormatConditionRuleUniqueDuplicate
        Inherits FormatConditionRuleAppearanceBase

        Public Property FormatType As FormatConditionUniqueDuplicateType

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            If column Is Nothing Then Return False
            Dim v = view.GetRowCellValue(rowHandle, column)
            Dim n = 0
            For h = 0 To view.RowCount - 1
                If DevExpress.XtraGrid.CriteriaNode.Compare(view.GetRowCellValue(h, column), v) = 0 Then n += 1
            Next
            Return If(FormatType = FormatConditionUniqueDuplicateType.Duplicate, n > 1, n = 1)
        End Function
    End Class

    ''' <summary>A data bar rule: kept as a setting, the stand-in draws no bars.</summary>
    Public Class FormatConditionRuleDataBar
        Inherits FormatConditionRuleBase

        Public Property PredefinedName As String = ""

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            Return False
        End Function
    End Class

    ''' <summary>An icon set rule: kept as a setting, the stand-in draws no icons.</summary>
    Public Class FormatConditionRuleIconSet
        Inherits FormatConditionRuleBase

        Public Property IconSet As FormatConditionIconSet

        Friend Overrides Function Matches(view As DevExpress.XtraGrid.Views.Base.ColumnView, column As DevExpress.XtraGrid.Columns.GridColumn, rowHandle As Integer) As Boolean
            Return False
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Property ColumnApplyTo As DevExpress.XtraGrid.Columns.GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property StopIfTrue As Boolean
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property Tag As Object
    End Class

    Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)
    End Class

End Namespace
