' Stand-in for DevExpress (grid): the criteria language of the grid's filter strings
' (ActiveFilterString, ColumnFilterInfo), unbound column expressions and format rule expressions,
' e.g. "[Tag] = 5", "StartsWith([id], 12)", "[Item Name] LIKE '%tea%'", "Iif([Credit] Is Null, 'a', 'b')".
Namespace DevExpress.XtraGrid

    Friend NotInheritable Class CriteriaNode
        Public Kind As String          ' lit, field, param, op, not, neg, isnull, func, in, between
        Public Value As Object
        Public Name As String
        Public Args As New List(Of CriteriaNode)

        Public Function Eval(getField As Func(Of String, Object)) As Object
            Select Case Kind
                Case "lit" : Return Value
                Case "field" : Return Norm(getField(Name))
                ' A parameter always evaluates to Nothing in this stub, whatever value it is
                ' given, unlike the library, where a parameter carries a value.
                Case "param" : Return Nothing
                Case "not" : Return Not Truth(Args(0).Eval(getField))
                Case "neg"
                    Dim v = Args(0).Eval(getField)
                    If v Is Nothing Then Return Nothing
                    Return -CDec(v)
                Case "isnull"
                    Dim v = Args(0).Eval(getField)
                    Return v Is Nothing OrElse (TypeOf v Is String AndAlso Name = "empty" AndAlso CStr(v) = "")
                Case "in"
                    Dim v = Args(0).Eval(getField)
                    For i = 1 To Args.Count - 1
                        If Compare(v, Args(i).Eval(getField)) = 0 Then Return True
                    Next
                    Return False
                Case "between"
                    Dim v = Args(0).Eval(getField)
                    Return Compare(v, Args(1).Eval(getField)) >= 0 AndAlso Compare(v, Args(2).Eval(getField)) <= 0
                Case "op" : Return EvalOp(getField)
                Case "func" : Return EvalFunc(getField)
            End Select
            Return Nothing
        End Function

        Private Function EvalOp(getField As Func(Of String, Object)) As Object
            Dim op = Name
            If op = "and" Then Return Truth(Args(0).Eval(getField)) AndAlso Truth(Args(1).Eval(getField))
            If op = "or" Then Return Truth(Args(0).Eval(getField)) OrElse Truth(Args(1).Eval(getField))
            Dim a = Args(0).Eval(getField)
            Dim b = Args(1).Eval(getField)
            Select Case op
                Case "=" : Return Compare(a, b) = 0 AndAlso Not (a Is Nothing Xor b Is Nothing)
                Case "<>" : Return Not (Compare(a, b) = 0 AndAlso Not (a Is Nothing Xor b Is Nothing))
                Case "<" : Return a IsNot Nothing AndAlso b IsNot Nothing AndAlso Compare(a, b) < 0
                Case ">" : Return a IsNot Nothing AndAlso b IsNot Nothing AndAlso Compare(a, b) > 0
                Case "<=" : Return a IsNot Nothing AndAlso b IsNot Nothing AndAlso Compare(a, b) <= 0
                Case ">=" : Return a IsNot Nothing AndAlso b IsNot Nothing AndAlso Compare(a, b) >= 0
                Case "like"
                    If a Is Nothing OrElse b Is Nothing Then Return False
                    Dim pattern = "^" & System.Text.RegularExpressions.Regex.Escape(CStr(b)).Replace("%", ".*").Replace("_", ".") & "$"
                    Return System.Text.RegularExpressions.Regex.IsMatch(CStr(a), pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Singleline)
                Case "+"
                    If a Is Nothing OrElse b Is Nothing Then Return Nothing
                    If TypeOf a Is String OrElse TypeOf b Is String Then Return CStr(a) & CStr(b)
                    Return CDec(a) + CDec(b)
                Case "-" : If a Is Nothing OrElse b Is Nothing Then Return Nothing Else Return CDec(a) - CDec(b)
                Case "*" : If a Is Nothing OrElse b Is Nothing Then Return Nothing Else Return CDec(a) * CDec(b)
                Case "/" : If a Is Nothing OrElse b Is Nothing OrElse CDec(b) = 0 Then Return Nothing Else Return CDec(a) / CDec(b)
                Case "%" : If a Is Nothing OrElse b Is Nothing OrElse CDec(b) = 0 Then Return Nothing Else Return CDec(a) Mod CDec(b)
            End Select
            Return Nothing
        End Function

        Private Function EvalFunc(getField As Func(Of String, Object)) As Object
            Dim v As New List(Of Object)
            If Name = "iif" Then
                For i = 0 To Args.Count - 2 Step 2
                    If Truth(Args(i).Eval(getField)) Then Return Args(i + 1).Eval(getField)
                Next
                Return Args(Args.Count - 1).Eval(getField)
            End If
            For Each a In Args
                v.Add(a.Eval(getField))
            Next
            Dim s0 As String = If(v.Count > 0 AndAlso v(0) IsNot Nothing, Convert.ToString(v(0)), Nothing)
            Dim s1 As String = If(v.Count > 1 AndAlso v(1) IsNot Nothing, Convert.ToString(v(1)), Nothing)
            Select Case Name
                Case "startswith" : Return s0 IsNot Nothing AndAlso s1 IsNot Nothing AndAlso s0.StartsWith(s1, StringComparison.OrdinalIgnoreCase)
                Case "endswith" : Return s0 IsNot Nothing AndAlso s1 IsNot Nothing AndAlso s0.EndsWith(s1, StringComparison.OrdinalIgnoreCase)
                Case "contains" : Return s0 IsNot Nothing AndAlso s1 IsNot Nothing AndAlso s0.IndexOf(s1, StringComparison.OrdinalIgnoreCase) >= 0
                Case "isnull" : If v.Count = 1 Then Return v(0) Is Nothing Else Return If(v(0), v(1))
                Case "isnullorempty" : Return String.IsNullOrEmpty(s0)
                Case "toint", "tolong" : If v(0) Is Nothing Then Return Nothing Else Return CLng(Math.Truncate(CDec(v(0))))
                Case "todecimal", "todouble", "tofloat" : If v(0) Is Nothing Then Return Nothing Else Return CDec(v(0))
                Case "tostr" : Return If(s0, "")
                Case "replace" : If s0 Is Nothing Then Return Nothing Else Return s0.Replace(s1, If(v(2) Is Nothing, "", Convert.ToString(v(2))))
                Case "upper" : Return s0?.ToUpper()
                Case "lower" : Return s0?.ToLower()
                Case "trim" : Return s0?.Trim()
                Case "len" : Return If(s0 Is Nothing, 0, s0.Length)
                Case "concat" : Return String.Concat(v.Select(Function(x) Convert.ToString(x)))
                Case "substring" : If s0 Is Nothing Then Return Nothing Else Return If(v.Count > 2, s0.Substring(CInt(v(1)), CInt(v(2))), s0.Substring(CInt(v(1))))
                Case "abs" : If v(0) Is Nothing Then Return Nothing Else Return Math.Abs(CDec(v(0)))
                Case "round" : If v(0) Is Nothing Then Return Nothing Else Return Math.Round(CDec(v(0)), If(v.Count > 1, CInt(v(1)), 0))
                Case "today" : Return DateTime.Today
                Case "now" : Return DateTime.Now
                Case "getdate" : If v(0) Is Nothing Then Return Nothing Else Return CDate(v(0)).Date
            End Select
            Throw New FormatException("Unknown function " & Name)
        End Function

        Friend Shared Function Norm(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Return v
        End Function

        Friend Shared Function Truth(v As Object) As Boolean
            If v Is Nothing Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Try
                Return CBool(v)
            Catch
                Return False
            End Try
        End Function

        Friend Shared Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
                TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is SByte OrElse
                TypeOf v Is UShort OrElse TypeOf v Is UInteger OrElse TypeOf v Is ULong
        End Function

        ''' <summary>Compares two values the way the grid sorts and filters: numbers as numbers, dates as dates, else text without case.</summary>
        Friend Shared Function Compare(a As Object, b As Object) As Integer
            a = Norm(a) : b = Norm(b)
            If a Is Nothing AndAlso b Is Nothing Then Return 0
            If a Is Nothing Then Return -1
            If b Is Nothing Then Return 1
            Dim da, db As Decimal
            If (IsNumber(a) OrElse IsNumber(b)) AndAlso TryDec(a, da) AndAlso TryDec(b, db) Then Return da.CompareTo(db)
            If TypeOf a Is DateTime OrElse TypeOf b Is DateTime Then
                Dim ta, tb As DateTime
                If DateTime.TryParse(Convert.ToString(a), ta) AndAlso DateTime.TryParse(Convert.ToString(b), tb) Then
                    If TypeOf a Is DateTime Then ta = CDate(a)
                    If TypeOf b Is DateTime Then tb = CDate(b)
                    Return ta.CompareTo(tb)
                End If
            End If
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then Return Truth(a).CompareTo(Truth(b))
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function

        Private Shared Function TryDec(v As Object, ByRef d As Decimal) As Boolean
            If IsNumber(v) Then
                Try
                    d = Convert.ToDecimal(v)
                    Return True
                Catch
                    Return False
                End Try
            End If
            Return Decimal.TryParse(Convert.ToString(v), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d)
        End Function
    End Class

    ''' <summary>Parses a criteria text into a tree.</summary>
    Friend NotInheritable Class CriteriaParser
        Private ReadOnly toks As New List(Of String())   ' {kind, text}
        Private pos As Integer

        Public Shared Function Parse(text As String) As CriteriaNode
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            Dim p As New CriteriaParser(text)
            Dim n = p.ParseOr()
            If p.pos < p.toks.Count Then Throw New FormatException("Unexpected '" & p.toks(p.pos)(1) & "' in " & text)
            Return n
        End Function

        ''' <summary>Parses, giving Nothing for a text the parser can't read.</summary>
        Public Shared Function TryParse(text As String) As CriteriaNode
            Try
                Return Parse(text)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Sub New(s As String)
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "["c Then
                    Dim j = s.IndexOf("]"c, i + 1)
                    If j < 0 Then Throw New FormatException("Missing ]")
                    toks.Add({"field", s.Substring(i + 1, j - i - 1)}) : i = j + 1
                ElseIf c = "'"c Then
                    Dim sb As New System.Text.StringBuilder
                    i += 1
                    While i < s.Length
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                sb.Append("'"c) : i += 2 : Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(s(i)) : i += 1
                    End While
                    i += 1
                    toks.Add({"str", sb.ToString()})
                ElseIf c = "#"c Then
                    Dim j = s.IndexOf("#"c, i + 1)
                    toks.Add({"date", s.Substring(i + 1, j - i - 1)}) : i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    ' A type suffix letter after a number is consumed and then dropped, so 1.5m
                    ' and 1.5f give the same value, unlike the library, which uses the suffix to
                    ' choose the literal's type.
                    If j < s.Length AndAlso "mMdDfFlL".IndexOf(s(j)) >= 0 Then
                        toks.Add({"num", s.Substring(i, j - i)}) : i = j + 1
                    Else
                        toks.Add({"num", s.Substring(i, j - i)}) : i = j
                    End If
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "."c)
                        j += 1
                    End While
                    toks.Add({"id", s.Substring(i, j - i)}) : i = j
                ElseIf c = "?"c Then
                    Dim j = i + 1
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    toks.Add({"param", s.Substring(i + 1, j - i - 1)}) : i = j
                Else
                    Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "==" OrElse two = "&&" OrElse two = "||" Then
                        toks.Add({"sym", two}) : i += 2
                    Else
                        toks.Add({"sym", c.ToString()}) : i += 1
                    End If
                End If
            End While
        End Sub

        Private Function Peek(Optional k As Integer = 0) As String()
            If pos + k < toks.Count Then Return toks(pos + k)
            Return {"eof", ""}
        End Function

        Private Function IsWord(t As String(), w As String) As Boolean
            Return t(0) = "id" AndAlso String.Equals(t(1), w, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function IsSym(t As String(), s As String) As Boolean
            Return t(0) = "sym" AndAlso t(1) = s
        End Function

        Private Sub Expect(s As String)
            If Not IsSym(Peek(), s) Then Throw New FormatException("Expected " & s)
            pos += 1
        End Sub

        Private Shared Function Op(name As String, a As CriteriaNode, b As CriteriaNode) As CriteriaNode
            Dim n As New CriteriaNode With {.Kind = "op", .Name = name}
            n.Args.Add(a) : n.Args.Add(b)
            Return n
        End Function

        Private Function ParseOr() As CriteriaNode
            Dim l = ParseAnd()
            While IsWord(Peek(), "or") OrElse IsSym(Peek(), "||")
                pos += 1
                l = Op("or", l, ParseAnd())
            End While
            Return l
        End Function

        Private Function ParseAnd() As CriteriaNode
            Dim l = ParseNot()
            While IsWord(Peek(), "and") OrElse IsSym(Peek(), "&&")
                pos += 1
                l = Op("and", l, ParseNot())
            End While
            Return l
        End Function

        Private Function ParseNot() As CriteriaNode
            If IsWord(Peek(), "not") OrElse IsSym(Peek(), "!") Then
                pos += 1
                Dim n As New CriteriaNode With {.Kind = "not"}
                n.Args.Add(ParseNot())
                Return n
            End If
            Return ParseCompare()
        End Function

        Private Function ParseCompare() As CriteriaNode
            Dim l = ParseAdd()
            Dim t = Peek()
            If t(0) = "sym" AndAlso (t(1) = "=" OrElse t(1) = "==" OrElse t(1) = "<>" OrElse t(1) = "!=" OrElse t(1) = "<" OrElse t(1) = ">" OrElse t(1) = "<=" OrElse t(1) = ">=") Then
                pos += 1
                Dim name = t(1)
                If name = "==" Then name = "="
                If name = "!=" Then name = "<>"
                Return Op(name, l, ParseAdd())
            End If
            If IsWord(t, "like") Then
                pos += 1
                Return Op("like", l, ParseAdd())
            End If
            If IsWord(t, "is") Then
                pos += 1
                Dim negate = False
                If IsWord(Peek(), "not") Then negate = True : pos += 1
                If Not IsWord(Peek(), "null") Then Throw New FormatException("Expected Null")
                pos += 1
                Dim n As New CriteriaNode With {.Kind = "isnull"}
                n.Args.Add(l)
                If Not negate Then Return n
                Dim nn As New CriteriaNode With {.Kind = "not"}
                nn.Args.Add(n)
                Return nn
            End If
            If IsWord(t, "in") Then
                pos += 1
                Dim n As New CriteriaNode With {.Kind = "in"}
                n.Args.Add(l)
                Expect("(")
                Do
                    n.Args.Add(ParseAdd())
                    If IsSym(Peek(), ",") Then pos += 1 Else Exit Do
                Loop
                Expect(")")
                Return n
            End If
            If IsWord(t, "between") Then
                pos += 1
                Dim n As New CriteriaNode With {.Kind = "between"}
                n.Args.Add(l)
                Expect("(")
                n.Args.Add(ParseAdd())
                Expect(",")
                n.Args.Add(ParseAdd())
                Expect(")")
                Return n
            End If
            Return l
        End Function

        Private Function ParseAdd() As CriteriaNode
            Dim l = ParseMul()
            While IsSym(Peek(), "+") OrElse IsSym(Peek(), "-")
                Dim name = Peek()(1)
                pos += 1
                l = Op(name, l, ParseMul())
            End While
            Return l
        End Function

        Private Function ParseMul() As CriteriaNode
            Dim l = ParseUnary()
            While IsSym(Peek(), "*") OrElse IsSym(Peek(), "/") OrElse IsSym(Peek(), "%")
                Dim name = Peek()(1)
                pos += 1
                l = Op(name, l, ParseUnary())
            End While
            Return l
        End Function

        Private Function ParseUnary() As CriteriaNode
            If IsSym(Peek(), "-") Then
                pos += 1
                Dim n As New CriteriaNode With {.Kind = "neg"}
                n.Args.Add(ParseUnary())
                Return n
            End If
            Return ParsePrimary()
        End Function

        Private Function ParsePrimary() As CriteriaNode
            Dim t = Peek()
            pos += 1
            Select Case t(0)
                Case "field" : Return New CriteriaNode With {.Kind = "field", .Name = t(1)}
                Case "str" : Return New CriteriaNode With {.Kind = "lit", .Value = t(1)}
                ' Every number literal becomes a Decimal in this stub, so 5 and 5.0 both evaluate
                ' as Decimal 5, unlike the library, which gives an integer literal Int32 and a
                ' literal with a point Double.
                Case "num" : Return New CriteriaNode With {.Kind = "lit", .Value = Decimal.Parse(t(1), Globalization.CultureInfo.InvariantCulture)}
                Case "date" : Return New CriteriaNode With {.Kind = "lit", .Value = DateTime.Parse(t(1), Globalization.CultureInfo.InvariantCulture)}
                Case "param" : Return New CriteriaNode With {.Kind = "param", .Name = t(1)}
                Case "sym"
                    If t(1) = "(" Then
                        Dim n = ParseOr()
                        Expect(")")
                        Return n
                    End If
                Case "id"
                    Dim w = t(1).ToLowerInvariant()
                    If w = "null" Then Return New CriteriaNode With {.Kind = "lit"}
                    If w = "true" Then Return New CriteriaNode With {.Kind = "lit", .Value = True}
                    If w = "false" Then Return New CriteriaNode With {.Kind = "lit", .Value = False}
                    If IsSym(Peek(), "(") Then
                        pos += 1
                        Dim n As New CriteriaNode With {.Kind = "func", .Name = w}
                        If Not IsSym(Peek(), ")") Then
                            Do
                                n.Args.Add(ParseOr())
                                If IsSym(Peek(), ",") Then pos += 1 Else Exit Do
                            Loop
                        End If
                        Expect(")")
                        Return n
                    End If
                    ' a bare name is a field name (e.g. "Months='May'")
                    Return New CriteriaNode With {.Kind = "field", .Name = t(1)}
            End Select
            Throw New FormatException("Unexpected '" & t(1) & "'")
        End Function
    End Class

End Namespace
