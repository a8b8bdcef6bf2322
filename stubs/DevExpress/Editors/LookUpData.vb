' Stand-in for DevExpress WinForms (drop-down editors): reads the rows and fields of a look-up's DataSource
' (a BindingSource, DataTable, DataView, list or LINQ result) through the WinForms binding helpers.
Namespace DevExpress.XtraEditors.Repository

    Friend NotInheritable Class LookUpData

        Private Sub New()
        End Sub

        Friend Shared Function GetList(dataSource As Object) As IList
            If dataSource Is Nothing Then Return New ArrayList()
            Dim l As Object = ListBindingHelper.GetList(dataSource)
            If TypeOf l Is IList Then Return CType(l, IList)
            If TypeOf l Is IEnumerable Then
                Dim a As New ArrayList()
                For Each o As Object In CType(l, IEnumerable)
                    a.Add(o)
                Next
                Return a
            End If
            Return New ArrayList()
        End Function

        Friend Shared Function GetProperties(dataSource As Object) As PropertyDescriptorCollection
            If dataSource Is Nothing Then Return PropertyDescriptorCollection.Empty
            Return ListBindingHelper.GetListItemProperties(dataSource)
        End Function

        ' A field of a row; the row itself when no field is named.
        Friend Shared Function GetValue(props As PropertyDescriptorCollection, row As Object, field As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(field) Then Return row
            Dim pd As PropertyDescriptor = Nothing
            If props IsNot Nothing Then pd = props.Find(field, True)
            If pd Is Nothing Then pd = TypeDescriptor.GetProperties(row).Find(field, True)
            If pd Is Nothing Then Return Nothing
            Try
                Return pd.GetValue(row)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is IndexOutOfRangeException OrElse TypeOf ex Is RowNotInTableException
                Return Nothing
            End Try
        End Function

        ' Keys match when equal, or when they read the same (5 and "5", 5 and 5L).
        Friend Shared Function SameKey(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return False
            If Object.Equals(a, b) Then Return True
            Return String.Equals(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Convert.ToString(b, Globalization.CultureInfo.InvariantCulture), StringComparison.Ordinal)
        End Function

        Friend Shared Function ToText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return value.ToString()
        End Function

        ' The rows of a source whose fields contain the text (case-insensitive), as a source of the same shape:
        ' a DataView over the same table, or a list of the same item type.
        Friend Shared Function Filter(dataSource As Object, text As String) As Object
            If String.IsNullOrEmpty(text) Then Return dataSource
            Dim list As IList = GetList(dataSource)
            Dim props As PropertyDescriptorCollection = GetProperties(dataSource)
            If TypeOf list Is DataView Then
                Dim dv As DataView = CType(list, DataView)
                Dim parts As New List(Of String)
                Dim pattern As String = EscapeLike(text)
                For Each c As DataColumn In dv.Table.Columns
                    If c.DataType Is GetType(Byte()) Then Continue For
                    parts.Add("CONVERT([" & c.ColumnName.Replace("]", "\]") & "], 'System.String') LIKE '*" & pattern & "*'")
                Next
                Dim expr As String = String.Join(" OR ", parts)
                If Not String.IsNullOrEmpty(dv.RowFilter) Then expr = "(" & dv.RowFilter & ") AND (" & expr & ")"
                Return New DataView(dv.Table, expr, dv.Sort, DataViewRowState.CurrentRows)
            End If
            Dim itemType As Type = ListBindingHelper.GetListItemType(dataSource)
            Dim result As IList
            If itemType IsNot Nothing AndAlso itemType IsNot GetType(Object) Then
                result = CType(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(itemType)), IList)
            Else
                result = New ArrayList()
            End If
            For Each row As Object In list
                For Each pd As PropertyDescriptor In props
                    If ToText(GetValue(props, row, pd.Name)).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                        result.Add(row)
                        Exit For
                    End If
                Next
            Next
            Return result
        End Function

        Private Shared Function EscapeLike(text As String) As String
            Dim sb As New Text.StringBuilder()
            For Each ch As Char In text
                Select Case ch
                    Case "*"c, "%"c, "["c, "]"c
                        sb.Append("[").Append(ch).Append("]")
                    Case "'"c
                        sb.Append("''")
                    Case Else
                        sb.Append(ch)
                End Select
            Next
            Return sb.ToString()
        End Function
    End Class

End Namespace
