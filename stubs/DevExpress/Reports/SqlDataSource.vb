' Stand-in for DevExpress (data access): DevExpress.DataAccess.Sql.SqlDataSource and its query model.
' Each query becomes T-SQL that runs through System.Data.SqlClient; the rows land in a DataTable named
' after the query, and the source binds like a DataSet whose tables bear the queries' names.
Imports System.Data.SqlClient
Imports System.Text

Namespace DevExpress.DataAccess

    Public Class DataSourceParameterBase
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
    End Class

End Namespace

Namespace DevExpress.DataAccess.Sql

    ''' <summary>
    ''' DevExpress's AggregationType also has CountDistinct, SumDistinct and AvgDistinct; this stub
    ''' has only the six plain kinds.
    ''' </summary>
    Public Enum AggregationType
        None
        Count
        Sum
        Min
        Max
        Avg
    End Enum

    Public Class QueryParameter
        Inherits DevExpress.DataAccess.DataSourceParameterBase

        Private _valueInfo As String

        ' The designer keeps the default value as text; it becomes the value in the parameter's type.
        Public Property ValueInfo As String
            Get
                Return _valueInfo
            End Get
            Set(value As String)
                _valueInfo = value
                If Me.Value Is Nothing AndAlso value IsNot Nothing Then
                    Try
                        If value = "''" Then
                            Me.Value = ""
                        ElseIf Type Is GetType(Date) Then
                            Me.Value = Date.Parse(value, Globalization.CultureInfo.InvariantCulture)
                        Else
                            Me.Value = Convert.ChangeType(value, Type, Globalization.CultureInfo.InvariantCulture)
                        End If
                    Catch ex As Exception
                        Me.Value = value
                    End Try
                End If
            End Set
        End Property
    End Class

    Public Class Table
        Public Property Name As String
        Public Property MetaSerializable As String
    End Class

    ' What a column, a group or a custom expression stands on.
    Public MustInherit Class SqlExpressionBase
        Public Property Aggregate As AggregationType = AggregationType.None
        Friend MustOverride Function Body() As String
        Friend MustOverride Function DefaultName() As String

        Friend Function ToSql() As String
            Select Case Aggregate
                Case AggregationType.None : Return Body()
                Case AggregationType.Avg : Return "AVG(" & Body() & ")"
                Case Else : Return Aggregate.ToString().ToUpperInvariant() & "(" & Body() & ")"
            End Select
        End Function
    End Class

    Public Class ColumnExpression
        Inherits SqlExpressionBase
        Public Property ColumnName As String
        Public Property Table As Table

        Friend Overrides Function Body() As String
            If Table Is Nothing Then Return SqlText.Quote(ColumnName)
            Return SqlText.Quote(Table.Name) & "." & SqlText.Quote(ColumnName)
        End Function

        Friend Overrides Function DefaultName() As String
            Return ColumnName
        End Function
    End Class

    Public Class CustomExpression
        Inherits SqlExpressionBase
        Public Property Expression As String

        Friend Overrides Function Body() As String
            Return SqlText.FromCriteria(Expression)
        End Function

        Friend Overrides Function DefaultName() As String
            Return "Expression"
        End Function
    End Class

    Public Class Column
        Public Property [Alias] As String
        Public Property Expression As SqlExpressionBase

        Friend Overridable Function ToSql() As String
            Dim name = If(String.IsNullOrEmpty([Alias]), Expression.DefaultName(), [Alias])
            Return Expression.ToSql() & " AS " & SqlText.Quote(name)
        End Function

        Friend Overridable Function ResultName() As String
            Return If(String.IsNullOrEmpty([Alias]), Expression.DefaultName(), [Alias])
        End Function
    End Class

    Public Class AllColumns
        Inherits Column
        Public Property Table As Table

        Friend Overrides Function ToSql() As String
            Return SqlText.Quote(Table.Name) & ".*"
        End Function

        Friend Overrides Function ResultName() As String
            Return Nothing
        End Function
    End Class

    Public Class Group
        Public Property Expression As SqlExpressionBase
    End Class

    Public Class RelationColumnInfo
        Public Property NestedKeyColumn As String
        Public Property ParentKeyColumn As String
    End Class

    Public Class Join
        Public ReadOnly Property KeyColumns As New List(Of RelationColumnInfo)
        Public Property Nested As Table
        Public Property Parent As Table
        Public Property Type As DevExpress.Xpo.DB.JoinType
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
        Public ReadOnly Property Parameters As New List(Of QueryParameter)
        Friend MustOverride Function ToSql() As String
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery
        Public Property Sql As String

        Friend Overrides Function ToSql() As String
            Return Sql
        End Function
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Tables As New List(Of Table)
        Public ReadOnly Property Relations As New List(Of Join)
        Public ReadOnly Property Groups As New List(Of Group)
        Public Property FilterString As String
        Public Property GroupFilterString As String
        Public Property MetaSerializable As String

        Friend Overrides Function ToSql() As String
            Dim sb As New StringBuilder("SELECT ")
            sb.Append(String.Join(", ", Columns.Select(Function(c) c.ToSql())))
            ' The first table is the one no join nests; the joins follow in their order.
            Dim nested = Relations.Select(Function(j) j.Nested).ToList()
            Dim root = Tables.FirstOrDefault(Function(t) Not nested.Contains(t))
            If root Is Nothing AndAlso Tables.Count > 0 Then root = Tables(0)
            sb.Append(" FROM ").Append(SqlText.Quote(root.Name))
            For Each j In Relations
                sb.Append(If(j.Type.ToString().StartsWith("Inner"), " INNER JOIN ", " LEFT OUTER JOIN "))
                sb.Append(SqlText.Quote(j.Nested.Name)).Append(" ON ")
                sb.Append(String.Join(" AND ", j.KeyColumns.Select(Function(k) SqlText.Quote(j.Parent.Name) & "." & SqlText.Quote(k.ParentKeyColumn) & " = " & SqlText.Quote(j.Nested.Name) & "." & SqlText.Quote(k.NestedKeyColumn))))
            Next
            If Not String.IsNullOrWhiteSpace(FilterString) Then sb.Append(" WHERE ").Append(SqlText.FromCriteria(FilterString))
            If Groups.Count > 0 Then sb.Append(" GROUP BY ").Append(String.Join(", ", Groups.Select(Function(g) g.Expression.ToSql())))
            If Not String.IsNullOrWhiteSpace(GroupFilterString) Then sb.Append(" HAVING ").Append(SqlText.FromCriteria(GroupFilterString))
            Return sb.ToString()
        End Function
    End Class

    Public Class SqlQueryCollection
        Inherits System.Collections.ObjectModel.Collection(Of SqlQuery)

        Friend Owner As SqlDataSource

        Public Sub AddRange(queries As SqlQuery())
            For Each q In queries
                Add(q)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As SqlQuery
            Get
                Return Me.FirstOrDefault(Function(q) q.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As SqlQuery)
            MyBase.InsertItem(index, item)
            Owner.TableFor(item)
        End Sub
    End Class

    Public Class SqlConnectionInfo
        Public Property ConnectionString As String
    End Class

    Public Class SqlDataSource
        Inherits Component
        Implements IListSource, ISupportInitialize

        Private ReadOnly _data As New DataSet()

        Public Sub New()
            Queries = New SqlQueryCollection() With {.Owner = Me}
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Name As String
        Public Property ConnectionName As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Connection As New SqlConnectionInfo()
        Public ReadOnly Property Queries As SqlQueryCollection

        ' The table that holds a query's rows; made as soon as the query is added, so that
        ' controls bound before Fill see the rows when Fill brings them.
        Friend Function TableFor(q As SqlQuery) As DataTable
            Dim name = If(q.Name, "Query")
            If _data.Tables.Contains(name) Then Return _data.Tables(name)
            Dim t = _data.Tables.Add(name)
            Dim sel = TryCast(q, SelectQuery)
            If sel IsNot Nothing Then
                For Each c In sel.Columns
                    Dim n = c.ResultName()
                    If n IsNot Nothing AndAlso Not t.Columns.Contains(n) Then t.Columns.Add(n)
                Next
            End If
            Return t
        End Function

        ' The text after "XpoProvider=MSSqlServer;" or, without it, the named connection string: an entry of the
        ' configuration, else the setting the name gives ("Assembly.Settings.Name": that assembly's settings' Name).
        Private Function ConnectionText() As String
            Dim cs = Connection.ConnectionString
            If String.IsNullOrEmpty(cs) AndAlso Not String.IsNullOrEmpty(ConnectionName) Then
                Dim entry = Configuration.ConfigurationManager.ConnectionStrings(ConnectionName)
                If entry IsNot Nothing Then
                    cs = entry.ConnectionString
                ElseIf ConnectionName.Contains(".Settings.") Then
                    Dim owner = ConnectionName.Substring(0, ConnectionName.IndexOf(".Settings."))
                    Dim settings = AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) a.GetName().Name = owner).SelectMany(Function(a) a.GetTypes()).FirstOrDefault(Function(t) GetType(Configuration.ApplicationSettingsBase).IsAssignableFrom(t))
                    Dim instance = TryCast(settings?.GetProperty("Default")?.GetValue(Nothing), Configuration.ApplicationSettingsBase)
                    If instance IsNot Nothing Then cs = CStr(instance(ConnectionName.Substring(ConnectionName.LastIndexOf("."c) + 1)))
                End If
            End If
            If cs Is Nothing Then Return ""
            ' The XpoProvider entry is only stripped here, and Fill always connects through
            ' SqlClient. DevExpress reads that entry to choose the database provider, so a string
            ' naming another provider still goes to SQL Server in this stub.
            Dim parts = cs.Split(";"c).Where(Function(p) Not p.Trim().StartsWith("XpoProvider=", StringComparison.OrdinalIgnoreCase))
            Return String.Join(";", parts)
        End Function

        Public Sub Fill()
            Using con As New SqlConnection(ConnectionText())
                con.Open()
                For Each q In Queries
                    Using cmd As New SqlCommand(q.ToSql(), con)
                        For Each p In q.Parameters
                            cmd.Parameters.AddWithValue("@" & p.Name, If(p.Value, DBNull.Value))
                        Next
                        Dim fresh As New DataTable()
                        Using rd = cmd.ExecuteReader()
                            fresh.Load(rd)
                        End Using
                        Dim t = TableFor(q)
                        t.BeginLoadData()
                        t.Clear()
                        For Each c As DataColumn In fresh.Columns
                            If Not t.Columns.Contains(c.ColumnName) Then
                                t.Columns.Add(c.ColumnName, c.DataType)
                            ElseIf t.Columns(c.ColumnName).DataType IsNot c.DataType AndAlso t.Rows.Count = 0 Then
                                t.Columns(c.ColumnName).DataType = c.DataType
                            End If
                        Next
                        For Each r As DataRow In fresh.Rows
                            Dim nr = t.NewRow()
                            For Each c As DataColumn In fresh.Columns
                                nr(c.ColumnName) = r(c)
                            Next
                            t.Rows.Add(nr)
                        Next
                        t.AcceptChanges()
                        t.EndLoadData()
                    End Using
                Next
            End Using
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return True
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return New QueryViews(_data)
        End Function

        ' The DataSet's views; a member bound before its query is added (the designer binds first) gets its table then.
        Private Class QueryViews
            Inherits DataViewManager
            Implements ITypedList

            Public Sub New(data As DataSet)
                MyBase.New(data)
            End Sub

            Public Function GetItemProperties(listAccessors As PropertyDescriptor()) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
                Dim found = CType(New DataViewManager(DataSet), ITypedList).GetItemProperties(listAccessors)
                If listAccessors IsNot Nothing AndAlso listAccessors.Length > 0 Then Return found
                Return New QueryProperties(DataSet, found)
            End Function

            Public Function GetListName(listAccessors As PropertyDescriptor()) As String Implements ITypedList.GetListName
                Return CType(New DataViewManager(DataSet), ITypedList).GetListName(listAccessors)
            End Function
        End Class

        Private Class QueryProperties
            Inherits PropertyDescriptorCollection

            Private ReadOnly _set As DataSet

            Public Sub New(data As DataSet, found As PropertyDescriptorCollection)
                MyBase.New(found.Cast(Of PropertyDescriptor)().Select(Function(p) CType(New ResultView(p), PropertyDescriptor)).ToArray())
                _set = data
            End Sub

            Public Overrides Function Find(name As String, ignoreCase As Boolean) As PropertyDescriptor
                Dim p = MyBase.Find(name, ignoreCase)
                If p IsNot Nothing OrElse String.IsNullOrEmpty(name) OrElse _set.Tables.Contains(name) Then Return p
                _set.Tables.Add(name)
                Return New ResultView(CType(New DataViewManager(_set), ITypedList).GetItemProperties(Nothing).Find(name, ignoreCase))
            End Function
        End Class

        ' A query's rows are read-only: a grid's DeleteRow leaves them (the list refills on the next Fill).
        Private Class ResultView
            Inherits PropertyDescriptor

            Private ReadOnly _inner As PropertyDescriptor

            Public Sub New(inner As PropertyDescriptor)
                MyBase.New(inner)
                _inner = inner
            End Sub

            Public Overrides Function GetValue(component As Object) As Object
                Dim view = TryCast(_inner.GetValue(component), DataView)
                If view IsNot Nothing Then view.AllowDelete = False
                Return If(view, _inner.GetValue(component))
            End Function

            Public Overrides ReadOnly Property ComponentType As Type
                Get
                    Return _inner.ComponentType
                End Get
            End Property
            Public Overrides ReadOnly Property IsReadOnly As Boolean
                Get
                    Return _inner.IsReadOnly
                End Get
            End Property
            Public Overrides ReadOnly Property PropertyType As Type
                Get
                    Return _inner.PropertyType
                End Get
            End Property
            Public Overrides Function CanResetValue(component As Object) As Boolean
                Return False
            End Function
            Public Overrides Sub ResetValue(component As Object)
            End Sub
            Public Overrides Sub SetValue(component As Object, value As Object)
                _inner.SetValue(component, value)
            End Sub
            Public Overrides Function ShouldSerializeValue(component As Object) As Boolean
                Return False
            End Function
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Turns the criteria text of filters and custom expressions into T-SQL.
    Friend NotInheritable Class SqlText

        Friend Shared Function Quote(name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        Friend Shared Function FromCriteria(text As String) As String
            If text Is Nothing Then Return ""
            Dim sb As New StringBuilder()
            Dim i = 0
            While i < text.Length
                Dim ch = text(i)
                If ch = "'"c Then
                    Dim e = text.IndexOf("'"c, i + 1)
                    While e >= 0 AndAlso e + 1 < text.Length AndAlso text(e + 1) = "'"c
                        e = text.IndexOf("'"c, e + 2)
                    End While
                    If e < 0 Then e = text.Length - 1
                    sb.Append(text, i, e - i + 1)
                    i = e + 1
                ElseIf ch = "["c Then
                    ' [Table.Column] names a column of a table.
                    Dim e = text.IndexOf("]"c, i)
                    Dim path = text.Substring(i + 1, e - i - 1)
                    Dim dot = path.IndexOf("."c)
                    If dot > 0 Then
                        sb.Append(Quote(path.Substring(0, dot))).Append(".").Append(Quote(path.Substring(dot + 1)))
                    Else
                        sb.Append(Quote(path))
                    End If
                    i = e + 1
                ElseIf ch = "?"c Then
                    sb.Append("@")
                    i += 1
                ElseIf Char.IsLetter(ch) Then
                    Dim s = i
                    While i < text.Length AndAlso (Char.IsLetterOrDigit(text(i)) OrElse text(i) = "_"c)
                        i += 1
                    End While
                    Dim word = text.Substring(s, i - s)
                    Dim k = i
                    While k < text.Length AndAlso Char.IsWhiteSpace(text(k))
                        k += 1
                    End While
                    If k < text.Length AndAlso text(k) = "("c AndAlso (s = 0 OrElse text(s - 1) <> "@"c) Then
                        Dim args = SplitArgs(text, k, i)
                        sb.Append(CallToSql(word, args.Select(Function(a) FromCriteria(a)).ToList()))
                    ElseIf String.Equals(word, "null", StringComparison.OrdinalIgnoreCase) Then
                        sb.Append("NULL")
                    Else
                        sb.Append(word)
                    End If
                ElseIf ch = "="c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "="c Then
                    sb.Append("=")
                    i += 2
                Else
                    sb.Append(ch)
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        ' The arguments of the call whose "(" is at open; after is set past its ")".
        Private Shared Function SplitArgs(text As String, open As Integer, ByRef after As Integer) As List(Of String)
            Dim args As New List(Of String)
            Dim depth = 0, start = open + 1, i = open
            Dim inText = False
            While i < text.Length
                Dim ch = text(i)
                If ch = "'"c Then
                    inText = Not inText
                ElseIf Not inText Then
                    If ch = "("c Then
                        depth += 1
                    ElseIf ch = ")"c Then
                        depth -= 1
                        If depth = 0 Then
                            args.Add(text.Substring(start, i - start))
                            after = i + 1
                            Return args
                        End If
                    ElseIf ch = ","c AndAlso depth = 1 Then
                        args.Add(text.Substring(start, i - start))
                        start = i + 1
                    End If
                End If
                i += 1
            End While
            args.Add(text.Substring(start))
            after = text.Length
            Return args
        End Function

        Private Shared Function AsText(value As String) As String
            Return "CAST(" & value & " AS NVARCHAR(4000))"
        End Function

        Private Shared Function CallToSql(name As String, a As List(Of String)) As String
            Select Case name.ToUpperInvariant()
                Case "IIF"
                    Dim sb As New StringBuilder("(CASE")
                    Dim n = 0
                    While n + 1 < a.Count
                        sb.Append(" WHEN ").Append(a(n)).Append(" THEN ").Append(a(n + 1))
                        n += 2
                    End While
                    If n < a.Count Then sb.Append(" ELSE ").Append(a(n))
                    Return sb.Append(" END)").ToString()
                ' The value is matched as text, whatever its type (a number's digits).
                Case "STARTSWITH" : Return "(" & a(0) & " LIKE " & AsText(a(1)) & " + '%')"
                Case "ENDSWITH" : Return "(" & a(0) & " LIKE '%' + " & AsText(a(1)) & ")"
                Case "CONTAINS" : Return "(" & a(0) & " LIKE '%' + " & AsText(a(1)) & " + '%')"
                Case "TOSTR" : Return "CAST(" & a(0) & " AS NVARCHAR(4000))"
                Case "TOINT" : Return "CAST(" & a(0) & " AS INT)"
                Case "TODOUBLE" : Return "CAST(" & a(0) & " AS FLOAT)"
                Case "TODECIMAL" : Return "CAST(" & a(0) & " AS DECIMAL(18,4))"
                Case "ISNULL"
                    If a.Count = 1 Then Return "(" & a(0) & " IS NULL)"
                    Return "ISNULL(" & String.Join(", ", a) & ")"
                Case "LEN" : Return "LEN(" & a(0) & ")"
                ' Criteria functions other than those listed above are passed through under their
                ' own name in upper case, whereas DevExpress translates its criteria functions
                ' into the SQL of the chosen provider.
                Case Else : Return name.ToUpperInvariant() & "(" & String.Join(", ", a) & ")"
            End Select
        End Function
    End Class

End Namespace
