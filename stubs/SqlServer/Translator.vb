' Stand-in for Microsoft SQL Server: turns the T-SQL of one batch (parsed by ScriptDom) into SQLite text.
' The parse tree gives the places to change; the changes are edits on the batch's own tokens.
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServer

    Public Class Translator
        Inherits TSqlFragmentVisitor

        Public ReadOnly Tokens As IList(Of TSqlParserToken)
        Private ReadOnly _replace As New Dictionary(Of Integer, String)
        Private ReadOnly _after As New Dictionary(Of Integer, String)
        ''' <summary>Tells whether a column name is a text column (from the database's catalog).</summary>
        Private ReadOnly _isTextColumn As Func(Of String, Boolean)
        ''' <summary>Tells whether a variable (lower case, with @) holds text.</summary>
        Private ReadOnly _isTextVariable As Func(Of String, Boolean)

        Private Shared ReadOnly UsDate As New Regex("^(\d{1,2})/(\d{1,2})/(\d{4})$")

        Public Sub New(script As TSqlFragment, isTextColumn As Func(Of String, Boolean), isTextVariable As Func(Of String, Boolean))
            Tokens = script.ScriptTokenStream
            _isTextColumn = isTextColumn
            _isTextVariable = isTextVariable
            TokenPass()
            script.Accept(Me)
        End Sub

        Public Shared Function Parse(sql As String, ByRef errors As IList(Of ParseError)) As TSqlScript
            Dim p As New TSql160Parser(True)
            Return TryCast(p.Parse(New StringReader(sql), errors), TSqlScript)
        End Function

        ''' <summary>The SQLite text of a fragment, with every edit applied.</summary>
        Public Function Text(f As TSqlFragment) As String
            If f Is Nothing Then Return ""
            Return Text(f.FirstTokenIndex, f.LastTokenIndex)
        End Function

        Public Function Text(first As Integer, last As Integer) As String
            Dim sb As New StringBuilder()
            For i = first To last
                Dim r As String = Nothing
                If _replace.TryGetValue(i, r) Then
                    sb.Append(r)
                Else
                    Dim t = Tokens(i)
                    If t.TokenType = TSqlTokenType.SingleLineComment OrElse t.TokenType = TSqlTokenType.MultilineComment Then
                        sb.Append(" ")
                    Else
                        sb.Append(t.Text)
                    End If
                End If
                Dim a As String = Nothing
                If _after.TryGetValue(i, a) Then sb.Append(a)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The plain T-SQL text of a fragment.</summary>
        Public Function Raw(f As TSqlFragment) As String
            Dim sb As New StringBuilder()
            For i = f.FirstTokenIndex To f.LastTokenIndex
                sb.Append(Tokens(i).Text)
            Next
            Return sb.ToString()
        End Function

        Private Sub Replace(i As Integer, s As String)
            _replace(i) = s
        End Sub

        Private Sub Delete(first As Integer, last As Integer)
            For i = first To last
                _replace(i) = ""
            Next
        End Sub

        Private Sub After(i As Integer, s As String)
            Dim a As String = Nothing
            If _after.TryGetValue(i, a) Then _after(i) = a & s Else _after(i) = s
        End Sub

        Private Function NextSignificant(i As Integer) As Integer
            i += 1
            While i < Tokens.Count AndAlso IsBlank(Tokens(i))
                i += 1
            End While
            Return i
        End Function

        Private Function PrevSignificant(i As Integer) As Integer
            i -= 1
            While i >= 0 AndAlso IsBlank(Tokens(i))
                i -= 1
            End While
            Return i
        End Function

        Private Shared Function IsBlank(t As TSqlParserToken) As Boolean
            Return t.TokenType = TSqlTokenType.WhiteSpace OrElse t.TokenType = TSqlTokenType.SingleLineComment OrElse t.TokenType = TSqlTokenType.MultilineComment
        End Function

        Public Shared Function Unbracket(s As String) As String
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then Return s.Substring(1, s.Length - 2).Replace("]]", "]")
            If s.StartsWith("""") AndAlso s.EndsWith("""") Then Return s.Substring(1, s.Length - 2)
            Return s
        End Function

        ''' <summary>A "name" (QUOTED_IDENTIFIER ON).</summary>
        Private Shared Function IsDoubleQuoted(t As TSqlParserToken) As Boolean
            Return t.Text IsNot Nothing AndAlso t.Text.Length >= 2 AndAlso t.Text.StartsWith(ChrW(34)) AndAlso t.Text.EndsWith(ChrW(34))
        End Function

        Private Function IsName(i As Integer, name As String) As Boolean
            If i < 0 OrElse i >= Tokens.Count Then Return False
            Dim t = Tokens(i)
            If t.TokenType <> TSqlTokenType.Identifier AndAlso t.TokenType <> TSqlTokenType.QuotedIdentifier AndAlso Not IsDoubleQuoted(t) Then Return False
            Return String.Equals(Unbracket(t.Text), name, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Edits that need no tree: variables, N'' literals, US dates, dbo. prefixes, catalog views.</summary>
        Private Sub TokenPass()
            For i = 0 To Tokens.Count - 1
                Dim t = Tokens(i)
                Dim tokenType = t.TokenType
                If IsDoubleQuoted(t) Then tokenType = TSqlTokenType.QuotedIdentifier
                Select Case tokenType
                    Case TSqlTokenType.Variable
                        Select Case t.Text.ToLowerInvariant()
                            Case "@@identity" : Replace(i, "last_insert_rowid()")
                            Case "@@rowcount" : Replace(i, "changes()")
                            ' @@VERSION and @@SERVERNAME become fixed strings here rather than the
                            ' running server's own details.
                            Case "@@version" : Replace(i, "'Microsoft SQL Server 2016 (stand-in on SQLite)'")
                            ' @@ERROR and @@TRANCOUNT always read as 0 here, whereas SQL Server
                            ' gives the last statement's error number and the count of open
                            ' transactions.
                            Case "@@error", "@@trancount" : Replace(i, "0")
                            Case "@@servername" : Replace(i, "'SQLSTANDIN'")
                            Case Else : Replace(i, t.Text.ToLowerInvariant())
                        End Select
                    Case TSqlTokenType.UnicodeStringLiteral
                        Replace(i, DateLiteral(t.Text.Substring(1)))
                    Case TSqlTokenType.AsciiStringLiteral
                        Dim d = DateLiteral(t.Text)
                        If d <> t.Text Then Replace(i, d)
                    Case TSqlTokenType.Identifier, TSqlTokenType.QuotedIdentifier
                        Dim dot = NextSignificant(i)
                        If dot < Tokens.Count AndAlso Tokens(dot).TokenType = TSqlTokenType.Dot Then
                            Dim name = Unbracket(t.Text)
                            If name.Equals("dbo", StringComparison.OrdinalIgnoreCase) Then
                                Delete(i, dot)
                                ' a database name before dbo. goes too
                                Dim pd = PrevSignificant(i)
                                If pd >= 0 AndAlso Tokens(pd).TokenType = TSqlTokenType.Dot Then
                                    Dim pn = PrevSignificant(pd)
                                    If pn >= 0 AndAlso (Tokens(pn).TokenType = TSqlTokenType.Identifier OrElse Tokens(pn).TokenType = TSqlTokenType.QuotedIdentifier OrElse IsDoubleQuoted(Tokens(pn))) Then Delete(pn, pd)
                                End If
                            ElseIf name.Equals("sys", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase) Then
                                Dim v = NextSignificant(dot)
                                If v < Tokens.Count Then
                                    Delete(i, dot)
                                    Replace(v, name.ToLowerInvariant() & "_" & Unbracket(Tokens(v).Text).ToLowerInvariant())
                                End If
                            End If
                        End If
                End Select
            Next
        End Sub

        ''' <summary>'MM/dd/yyyy' literals become ISO dates, which is how dates are stored.</summary>
        Private Shared Function DateLiteral(lit As String) As String
            ' Every quoted literal of this shape is rewritten, even where it is stored or compared
            ' as text, whereas SQL Server keeps a string literal as written and reads it as a date
            ' only when converting to a date type; for example, '1/2/2020' becomes '2020-01-02'.
            If lit.Length < 10 OrElse lit.Length > 12 Then Return lit
            Dim m = UsDate.Match(lit.Substring(1, lit.Length - 2))
            If Not m.Success Then Return lit
            Dim mo = CInt(m.Groups(1).Value), dd = CInt(m.Groups(2).Value)
            If mo < 1 OrElse mo > 12 OrElse dd < 1 OrElse dd > 31 Then Return lit
            Return "'" & m.Groups(3).Value & "-" & mo.ToString("00") & "-" & dd.ToString("00") & "'"
        End Function

        ' ---- tree edits ----

        Public Overrides Sub Visit(node As FunctionCall)
            Dim name = node.FunctionName.Value.ToUpperInvariant()
            Dim ni = node.FunctionName.FirstTokenIndex
            Select Case name
                Case "ISNULL" : Replace(ni, "IFNULL")
                Case "SCOPE_IDENTITY" : Replace(ni, "last_insert_rowid")
                Case "SUBSTRING" : Replace(ni, "substr")
                Case "DATEPART", "DATEADD", "DATEDIFF", "DATENAME"
                    If node.Parameters.Count > 0 Then
                        Dim p = node.Parameters(0)
                        Delete(p.FirstTokenIndex, p.LastTokenIndex)
                        Replace(p.FirstTokenIndex, "'" & Raw(p).Trim().ToLowerInvariant() & "'")
                    End If
                    Replace(ni, "tsql_" & name.ToLowerInvariant())
                Case "OBJECT_ID"
                    If node.Parameters.Count > 0 Then
                        Dim arg = Text(node.Parameters(0))
                        Delete(node.FirstTokenIndex, node.LastTokenIndex)
                        ' OBJECT_ID yields SQLite's rowid from sqlite_master and ignores any
                        ' object-type argument, whereas SQL Server returns its own object id and
                        ' filters by that type.
                        Replace(node.FirstTokenIndex, "(SELECT rowid FROM sqlite_master WHERE type IN ('table','view','index') AND name = tsql_objname(" & arg & ") COLLATE NOCASE)")
                    End If
                Case "COL_LENGTH"
                    If node.Parameters.Count > 1 Then
                        Dim t = Text(node.Parameters(0)), c = Text(node.Parameters(1))
                        Delete(node.FirstTokenIndex, node.LastTokenIndex)
                        ' COL_LENGTH yields 1 for any existing column, whereas SQL Server returns
                        ' the column's defined length in bytes.
                        Replace(node.FirstTokenIndex, "(SELECT 1 FROM pragma_table_info(tsql_objname(" & t & ")) WHERE name = tsql_objname(" & c & ") COLLATE NOCASE)")
                    End If
            End Select
        End Sub

        ''' <summary>The inserted and deleted tables that a trigger's statements read.</summary>
        Public ReadOnly RowTables As New List(Of NamedTableReference)

        Public Overrides Sub Visit(node As NamedTableReference)
            Dim n = node.SchemaObject.BaseIdentifier.Value
            If node.SchemaObject.Identifiers.Count = 1 AndAlso (n.Equals("inserted", StringComparison.OrdinalIgnoreCase) OrElse n.Equals("deleted", StringComparison.OrdinalIgnoreCase)) Then RowTables.Add(node)
        End Sub

        ''' <summary>A trigger's inserted or deleted table as the one row of SQLite's row trigger: NEW or OLD.</summary>
        Public Sub RowTable(node As NamedTableReference, columns As IEnumerable(Of String))
            Dim n = node.SchemaObject.BaseIdentifier.Value.ToLowerInvariant()
            Dim row = If(n = "inserted", "NEW.[", "OLD.[")
            Replace(node.SchemaObject.FirstTokenIndex, "(SELECT " & String.Join(", ", columns.Select(Function(c) row & c & "] AS [" & c & "]")) & ")" & If(node.Alias Is Nothing, " AS [" & n & "]", ""))
        End Sub

        Public Overrides Sub Visit(node As LeftFunctionCall)
            Replace(node.FirstTokenIndex, "tsql_left")
        End Sub

        Public Overrides Sub Visit(node As RightFunctionCall)
            Replace(node.FirstTokenIndex, "tsql_right")
        End Sub

        Public Overrides Sub Visit(node As ConvertCall)
            ' CONVERT(type, x[, style]) -> tsql_convert(x, 'type'[, style])
            Dim comma = NextSignificant(node.DataType.LastTokenIndex)
            Delete(node.FirstTokenIndex, comma)
            Replace(node.FirstTokenIndex, "tsql_convert(")
            After(node.Parameter.LastTokenIndex, ", '" & Raw(node.DataType).ToLowerInvariant() & "'")
        End Sub

        Public Overrides Sub Visit(node As TryConvertCall)
            Dim comma = NextSignificant(node.DataType.LastTokenIndex)
            Delete(node.FirstTokenIndex, comma)
            Replace(node.FirstTokenIndex, "tsql_convert(")
            After(node.Parameter.LastTokenIndex, ", '" & Raw(node.DataType).ToLowerInvariant() & "'")
        End Sub

        Public Overrides Sub Visit(node As CastCall)
            ' CAST(x AS type) -> tsql_convert(x, 'type')
            Replace(node.FirstTokenIndex, "tsql_convert")
            Dim asTok = NextSignificant(node.Parameter.LastTokenIndex)
            Delete(asTok, node.DataType.LastTokenIndex)
            Replace(asTok, ", '" & Raw(node.DataType).ToLowerInvariant() & "'")
        End Sub

        Public Overrides Sub Visit(node As QuerySpecification)
            If node.TopRowFilter Is Nothing Then Return
            Dim top = node.TopRowFilter
            Dim limit = Text(top.Expression)
            Delete(top.FirstTokenIndex, top.LastTokenIndex)
            Dim last = node.LastTokenIndex
            If node.OrderByClause IsNot Nothing Then last = Math.Max(last, node.OrderByClause.LastTokenIndex)
            ' TOP ... PERCENT is removed with no LIMIT in its place, so every row comes back,
            ' whereas SQL Server returns only that percentage of the rows.
            If top.Percent Then Return
            After(last, " LIMIT " & limit)
        End Sub

        ''' <summary>
        ''' With TOP deleted, an UPDATE or DELETE changes every matching row, whereas SQL Server
        ''' stops after the given count.
        ''' </summary>
        Public Overrides Sub Visit(node As TopRowFilter)
            ' TOP in UPDATE/DELETE: dropped (those statements here touch one row by key)
            If Not _replace.ContainsKey(node.FirstTokenIndex) Then Delete(node.FirstTokenIndex, node.LastTokenIndex)
        End Sub

        ''' <summary>
        ''' Locking hints such as NOLOCK or UPDLOCK are removed outright and have no effect here,
        ''' unlike in SQL Server.
        ''' </summary>
        Public Overrides Sub Visit(node As TableHint)
            ' WITH (NOLOCK) and friends mean nothing to SQLite
            Dim w = PrevSignificant(node.FirstTokenIndex)
            If w >= 0 AndAlso Tokens(w).TokenType = TSqlTokenType.LeftParenthesis Then
                Dim kw = PrevSignificant(w)
                Dim close = NextSignificant(node.LastTokenIndex)
                If kw >= 0 AndAlso Tokens(kw).TokenType = TSqlTokenType.With AndAlso close < Tokens.Count AndAlso Tokens(close).TokenType = TSqlTokenType.RightParenthesis Then
                    Delete(kw, close)
                    Return
                End If
            End If
            Delete(node.FirstTokenIndex, node.LastTokenIndex)
        End Sub

        Public Overrides Sub Visit(node As BinaryExpression)
            If node.BinaryExpressionType <> BinaryExpressionType.Add Then Return
            Dim op = -1
            For i = node.FirstExpression.LastTokenIndex + 1 To node.SecondExpression.FirstTokenIndex - 1
                If Tokens(i).TokenType = TSqlTokenType.Plus Then op = i : Exit For
            Next
            If op < 0 Then Return
            If IsText(node.FirstExpression) AndAlso IsText(node.SecondExpression) Then
                Replace(op, "||")
            ElseIf Not (IsNumber(node.FirstExpression) AndAlso IsNumber(node.SecondExpression)) Then
                ' the types show only in the values: text + text joins, anything else adds
                After(node.FirstExpression.FirstTokenIndex - 1, " tsql_add(")
                Replace(op, ",")
                After(node.SecondExpression.LastTokenIndex, ")")
            End If
        End Sub

        ''' <summary>Whether an expression has a text type in T-SQL, so that + means concatenation.</summary>
        Public Function IsText(e As ScalarExpression) As Boolean
            If TypeOf e Is StringLiteral Then Return True
            If TypeOf e Is ParenthesisExpression Then Return IsText(DirectCast(e, ParenthesisExpression).Expression)
            If TypeOf e Is BinaryExpression Then
                Dim b = DirectCast(e, BinaryExpression)
                Return b.BinaryExpressionType = BinaryExpressionType.Add AndAlso (IsText(b.FirstExpression) OrElse IsText(b.SecondExpression))
            End If
            If TypeOf e Is ConvertCall Then Return IsTextType(Raw(DirectCast(e, ConvertCall).DataType))
            If TypeOf e Is CastCall Then Return IsTextType(Raw(DirectCast(e, CastCall).DataType))
            If TypeOf e Is LeftFunctionCall OrElse TypeOf e Is RightFunctionCall Then Return True
            If TypeOf e Is ColumnReferenceExpression Then
                Dim c = DirectCast(e, ColumnReferenceExpression)
                If c.MultiPartIdentifier Is Nothing OrElse c.MultiPartIdentifier.Identifiers.Count = 0 Then Return False
                Return _isTextColumn(c.MultiPartIdentifier.Identifiers.Last().Value)
            End If
            If TypeOf e Is VariableReference Then Return _isTextVariable(DirectCast(e, VariableReference).Name.ToLowerInvariant())
            If TypeOf e Is CoalesceExpression Then Return IsText(DirectCast(e, CoalesceExpression).Expressions(0))
            If TypeOf e Is SearchedCaseExpression Then
                Dim c = DirectCast(e, SearchedCaseExpression)
                Return c.WhenClauses.Any(Function(w) IsText(w.ThenExpression)) OrElse (c.ElseExpression IsNot Nothing AndAlso IsText(c.ElseExpression))
            End If
            If TypeOf e Is SimpleCaseExpression Then
                Dim c = DirectCast(e, SimpleCaseExpression)
                Return c.WhenClauses.Any(Function(w) IsText(w.ThenExpression)) OrElse (c.ElseExpression IsNot Nothing AndAlso IsText(c.ElseExpression))
            End If
            If TypeOf e Is FunctionCall Then
                Dim f = DirectCast(e, FunctionCall)
                Select Case f.FunctionName.Value.ToUpperInvariant()
                    Case "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "REPLACE", "DATENAME", "STR", "REPLICATE", "SPACE", "CHAR", "NCHAR", "CONCAT", "FORMAT", "TRIM"
                        Return True
                    Case "ISNULL", "COALESCE"
                        Return f.Parameters.Count > 0 AndAlso IsText(f.Parameters(0))
                End Select
            End If
            Return False
        End Function

        Private Shared Function IsNumber(e As ScalarExpression) As Boolean
            Return TypeOf e Is IntegerLiteral OrElse TypeOf e Is NumericLiteral OrElse TypeOf e Is RealLiteral OrElse TypeOf e Is MoneyLiteral
        End Function

        Public Shared Function IsTextType(t As String) As Boolean
            t = t.ToLowerInvariant()
            Return t.Contains("char") OrElse t.Contains("text") OrElse t.StartsWith("sysname")
        End Function

        ' ---- DDL ----

        ''' <summary>A SQL Server column type as SQLite declares it (the name stays, so results carry the type).</summary>
        Public Function DdlType(dt As DataTypeReference) As String
            Dim name = Unbracket(Raw(dt).Trim())
            Dim p = name.IndexOf("("c)
            Dim baseName = If(p >= 0, name.Substring(0, p), name).Trim().ToLowerInvariant()
            Dim args = If(p >= 0, name.Substring(p), "")
            If args.ToLowerInvariant().Contains("max") Then args = ""
            ' MONEY and SMALLMONEY are both declared as decimal(19,4) here, whereas SQL Server
            ' keeps them as distinct types with their own ranges.
            If baseName = "money" OrElse baseName = "smallmoney" Then baseName = "decimal" : args = "(19,4)"
            Dim r = baseName & args
            If IsTextType(baseName) Then r &= " COLLATE NOCASE"
            Return r
        End Function

        Public Function ColumnDdl(c As ColumnDefinition, Optional withDefault As Boolean = True) As String
            Dim name = "[" & c.ColumnIdentifier.Value & "]"
            ' An IDENTITY column becomes the table's primary key and its seed and increment are
            ' ignored, whereas SQL Server numbers from the given seed by the given increment and
            ' does not make the column a key by itself.
            If c.IdentityOptions IsNot Nothing Then Return name & " INTEGER PRIMARY KEY AUTOINCREMENT"
            Dim sb As New StringBuilder(name)
            If c.DataType IsNot Nothing Then sb.Append(" ").Append(DdlType(c.DataType))
            If withDefault AndAlso c.DefaultConstraint IsNot Nothing Then sb.Append(" DEFAULT (").Append(Text(c.DefaultConstraint.Expression)).Append(")")
            For Each k In c.Constraints
                If TypeOf k Is NullableConstraintDefinition Then
                    sb.Append(If(DirectCast(k, NullableConstraintDefinition).Nullable, " NULL", " NOT NULL"))
                ElseIf TypeOf k Is UniqueConstraintDefinition Then
                    sb.Append(If(DirectCast(k, UniqueConstraintDefinition).IsPrimaryKey, " PRIMARY KEY", " UNIQUE"))
                ElseIf TypeOf k Is CheckConstraintDefinition Then
                    sb.Append(" CHECK (").Append(Text(DirectCast(k, CheckConstraintDefinition).CheckCondition)).Append(")")
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Whether a DEFAULT is a constant (SQLite adds columns only with constant defaults).</summary>
        Public Shared Function IsConstantDefault(c As ColumnDefinition) As Boolean
            If c.DefaultConstraint Is Nothing Then Return True
            Dim e = c.DefaultConstraint.Expression
            While TypeOf e Is ParenthesisExpression
                e = DirectCast(e, ParenthesisExpression).Expression
            End While
            If TypeOf e Is UnaryExpression Then e = DirectCast(e, UnaryExpression).Expression
            Return TypeOf e Is Literal
        End Function

        Public Function CreateTableSql(s As CreateTableStatement) As String
            Dim parts As New List(Of String)
            Dim hasIdentity = False
            For Each c In s.Definition.ColumnDefinitions
                If c.IdentityOptions IsNot Nothing Then hasIdentity = True
                parts.Add(ColumnDdl(c))
            Next
            For Each k In s.Definition.TableConstraints
                Dim u = TryCast(k, UniqueConstraintDefinition)
                If u IsNot Nothing Then
                    ' A table-level PRIMARY KEY is dropped whenever an identity column exists, so
                    ' a key declared on other columns is lost, unlike in SQL Server.
                    If u.IsPrimaryKey AndAlso hasIdentity Then Continue For
                    parts.Add(If(u.IsPrimaryKey, "PRIMARY KEY (", "UNIQUE (") &
                              String.Join(", ", u.Columns.Select(Function(x) "[" & x.Column.MultiPartIdentifier.Identifiers.Last().Value & "]")) & ")")
                End If
            Next
            Return "CREATE TABLE [" & s.SchemaObjectName.BaseIdentifier.Value & "] (" & String.Join(", ", parts) & ")"
        End Function

    End Class

End Namespace
