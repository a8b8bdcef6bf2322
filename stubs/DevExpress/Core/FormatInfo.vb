' Stand-in for DevExpress (Core): DevExpress.Utils.FormatInfo, the display/edit format that
' editors and grid columns hold (FormatType + FormatString).
Namespace DevExpress.Utils

    ''' <summary>
    ''' Only FormatType and FormatString are kept; DevExpress's FormatInfo also accepts a custom
    ''' IFormatProvider through its Format property, which this stub does not have.
    ''' </summary>
    Public Class FormatInfo
        Public Event Changed As EventHandler

        Private _formatType As FormatType = FormatType.None
        Private _formatString As String = ""

        Public Property FormatType As FormatType
            Get
                Return _formatType
            End Get
            Set(value As FormatType)
                _formatType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The value as text: FormatString as a .NET format ("n2", "{0:d}", "dd/MM/yyyy").</summary>
        Public Function GetDisplayText(ByVal val As Object) As String
            If val Is Nothing OrElse TypeOf val Is DBNull Then Return ""
            If _formatType = FormatType.None OrElse _formatString = "" Then Return val.ToString()
            Dim v As Object = val
            If _formatType = FormatType.Numeric AndAlso TypeOf v Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(v), d) Then v = d
            ElseIf _formatType = FormatType.DateTime AndAlso TypeOf v Is String Then
                Dim dt As DateTime
                If DateTime.TryParse(CStr(v), dt) Then v = dt
            End If
            Try
                If _formatString.Contains("{") Then Return String.Format(_formatString, v)
                Return String.Format("{0:" & _formatString & "}", v)
            Catch ex As FormatException
                Return val.ToString()
            End Try
        End Function
    End Class

End Namespace
