' Stand-in for DevExpress (rich edit): DevExpress.XtraRichEdit.RichEditControl with its Document
' (Text, ReplaceAll, InsertText, Range.End) and DevExpress.XtraRichEdit.API.Native.SearchOptions. The control
' is a WinForms RichTextBox; the callers also reach it late-bound, so every member is public.
Namespace DevExpress.XtraRichEdit.API.Native

    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Class DocumentPosition
        Friend Sub New(position As Integer)
            Me.Position = position
        End Sub

        Friend ReadOnly Position As Integer
    End Class

    Public Class DocumentRange
        Friend Sub New([end] As Integer)
            Me.End = New DocumentPosition([end])
        End Sub

        Public ReadOnly Property [End] As DocumentPosition
    End Class

    Public Class Document
        Private ReadOnly _box As RichTextBox

        Friend Sub New(box As RichTextBox)
            _box = box
        End Sub

        Public Property Text As String
            Get
                Return _box.Text
            End Get
            Set(value As String)
                _box.Text = value
            End Set
        End Property

        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(_box.TextLength)
            End Get
        End Property

        ' Replaces every match in place, so the text around keeps its formatting.
        Public Sub ReplaceAll(find As String, replaceWith As String, options As SearchOptions)
            If String.IsNullOrEmpty(find) Then Return
            Dim comparison = If(options.HasFlag(SearchOptions.CaseSensitive), StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim from = 0
            Dim replacement = If(replaceWith, "")
            Do
                Dim text = _box.Text
                Dim i = text.IndexOf(find, from, comparison)
                If i < 0 Then Exit Do
                If options.HasFlag(SearchOptions.WholeWord) AndAlso Not IsWholeWord(text, i, find.Length) Then
                    from = i + 1
                    Continue Do
                End If
                _box.Select(i, find.Length)
                _box.SelectedText = replacement
                from = i + replacement.Length
            Loop While from <= _box.TextLength
        End Sub

        Private Shared Function IsWholeWord(text As String, start As Integer, length As Integer) As Boolean
            Dim first = text(start), last = text(start + length - 1)
            If Char.IsLetterOrDigit(first) AndAlso start > 0 AndAlso Char.IsLetterOrDigit(text(start - 1)) Then Return False
            If Char.IsLetterOrDigit(last) AndAlso start + length < text.Length AndAlso Char.IsLetterOrDigit(text(start + length)) Then Return False
            Return True
        End Function

        Public ReadOnly Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(_box.SelectionStart)
            End Get
        End Property

        Public Sub InsertText(position As DocumentPosition, text As String)
            _box.Select(Math.Min(position.Position, _box.TextLength), 0)
            _box.SelectedText = text
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit

    ''' <summary>
    ''' Only PlainText and Rtf exist here. The library's DocumentFormat also covers formats such as
    ''' OpenXml, Html and Doc.
    ''' </summary>
    Public Enum DocumentFormat
        PlainText
        Rtf
    End Enum

    Public Class RichEditControl
        Inherits RichTextBox

        Public Sub New()
            Document = New DevExpress.XtraRichEdit.API.Native.Document(Me)
        End Sub

        Public ReadOnly Property Document As DevExpress.XtraRichEdit.API.Native.Document

        ' .rtf files load as rich text, other files as plain text.
        Public Sub LoadDocument(fileName As String)
            If IO.Path.GetExtension(fileName).Equals(".rtf", StringComparison.OrdinalIgnoreCase) Then
                LoadFile(fileName, RichTextBoxStreamType.RichText)
            Else
                LoadFile(fileName, RichTextBoxStreamType.PlainText)
            End If
        End Sub

        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            SaveFile(fileName, If(format = DocumentFormat.Rtf, RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText))
        End Sub
    End Class

End Namespace
