' Stand-in for DevExpress WinForms (drop-down editors): DateEdit, a date editor that drops down a calendar;
' its EditValue is a Date (Nothing when empty) and DateTime reads and writes it.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class DateEdit
        Inherits PopupBaseEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property DateTime As Date
            Get
                Return RepositoryItemDateEdit.ToDate(EditValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        ' Text that is no date leaves the value as it was.
        Protected Overrides Function ParseText(text As String) As Object
            Dim v As Object = Properties.ParseEditText(text)
            If v Is Nothing AndAlso text.Trim() <> "" Then Return EditValue
            Return v
        End Function

        ' A typed date becomes the value when the user leaves the editor or presses Enter.
        Protected Overrides ReadOnly Property LiveTextValue As Boolean
            Get
                Return False
            End Get
        End Property

        Friend Overrides Function CreatePopupControl() As Control
            Dim current As Object = EditValue
            Dim cal As New CalendarPanel(If(TypeOf current Is Date, CDate(current), Date.Today)) With {.Font = Font}
            AddHandler cal.DatePicked, Sub(s, ev)
                                           ClosePopup()
                                           Dim picked As Date = cal.SelectedDate
                                           If TypeOf EditValue Is Date Then picked = picked.Add(CDate(EditValue).TimeOfDay)
                                           EditValue = picked
                                           SelectAll()
                                       End Sub
            Return cal
        End Function
    End Class

    ' The drop-down calendar: a month of days (arrows change the month); a click or Enter picks the day.
    Friend Class CalendarPanel
        Inherits Control

        Private fMonth As Date
        Private fSelected As Date
        Private Const HeaderHeight As Integer = 26
        Private Const FooterHeight As Integer = 22

        Friend Event DatePicked As EventHandler

        Friend Sub New(selected As Date)
            fSelected = selected.Date
            fMonth = New Date(selected.Year, selected.Month, 1)
            SetStyle(ControlStyles.Selectable Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = SystemColors.Window
            Size = New Size(231, HeaderHeight + 7 * 22 + FooterHeight)
        End Sub

        Friend ReadOnly Property SelectedDate As Date
            Get
                Return fSelected
            End Get
        End Property

        Private ReadOnly Property CellSize As Size
            Get
                Return New Size(ClientSize.Width \ 7, (ClientSize.Height - HeaderHeight - FooterHeight) \ 7)
            End Get
        End Property

        Private ReadOnly Property FirstShown As Date
            Get
                Dim offset As Integer = (CInt(fMonth.DayOfWeek) - CInt(Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek) + 7) Mod 7
                Return fMonth.AddDays(-offset)
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            Dim cs As Size = CellSize
            Dim header As New Rectangle(0, 0, ClientSize.Width, HeaderHeight)
            g.FillRectangle(SystemBrushes.Highlight, header)
            TextRenderer.DrawText(g, fMonth.ToString("MMMM yyyy"), Font, header, SystemColors.HighlightText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            TextRenderer.DrawText(g, "◄", Font, New Rectangle(0, 0, 28, HeaderHeight), SystemColors.HighlightText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            TextRenderer.DrawText(g, "►", Font, New Rectangle(ClientSize.Width - 28, 0, 28, HeaderHeight), SystemColors.HighlightText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Dim names As String() = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames
            Dim first As Integer = CInt(Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek)
            For c As Integer = 0 To 6
                TextRenderer.DrawText(g, names((first + c) Mod 7), Font, New Rectangle(c * cs.Width, HeaderHeight, cs.Width, cs.Height), SystemColors.GrayText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            Dim d As Date = FirstShown
            For r As Integer = 1 To 6
                For c As Integer = 0 To 6
                    Dim cell As New Rectangle(c * cs.Width, HeaderHeight + r * cs.Height, cs.Width, cs.Height)
                    Dim fore As Color = If(d.Month = fMonth.Month, ForeColor, SystemColors.GrayText)
                    If d = fSelected Then
                        g.FillRectangle(SystemBrushes.Highlight, cell)
                        fore = SystemColors.HighlightText
                    ElseIf d = Date.Today Then
                        g.DrawRectangle(Pens.Red, cell.X, cell.Y, cell.Width - 1, cell.Height - 1)
                    End If
                    TextRenderer.DrawText(g, d.Day.ToString(), Font, cell, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                    d = d.AddDays(1)
                Next
            Next
            TextRenderer.DrawText(g, "Today: " & Date.Today.ToShortDateString(), Font, New Rectangle(0, ClientSize.Height - FooterHeight, ClientSize.Width, FooterHeight), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If e.Y < HeaderHeight Then
                If e.X < 28 Then fMonth = fMonth.AddMonths(-1)
                If e.X > ClientSize.Width - 28 Then fMonth = fMonth.AddMonths(1)
                Invalidate()
                Return
            End If
            If e.Y >= ClientSize.Height - FooterHeight Then
                Pick(Date.Today)
                Return
            End If
            Dim cs As Size = CellSize
            Dim r As Integer = (e.Y - HeaderHeight) \ cs.Height
            Dim c As Integer = e.X \ cs.Width
            If r < 1 OrElse r > 6 OrElse c < 0 OrElse c > 6 Then Return
            Pick(FirstShown.AddDays((r - 1) * 7 + c))
        End Sub

        Private Sub Pick(d As Date)
            fSelected = d
            RaiseEvent DatePicked(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Left, Keys.Right, Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Left : fSelected = fSelected.AddDays(-1)
                Case Keys.Right : fSelected = fSelected.AddDays(1)
                Case Keys.Up : fSelected = fSelected.AddDays(-7)
                Case Keys.Down : fSelected = fSelected.AddDays(7)
                Case Keys.PageUp : fSelected = fSelected.AddMonths(-1)
                Case Keys.PageDown : fSelected = fSelected.AddMonths(1)
                Case Keys.Enter
                    Pick(fSelected)
                    Return
                Case Else
                    Return
            End Select
            fMonth = New Date(fSelected.Year, fSelected.Month, 1)
            Invalidate()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        ''' <summary>
        ''' In this stub nothing reads these settings, and the drop-down calendar has no time part.
        ''' In DevExpress they configure the time editor that the calendar can show.
        ''' </summary>
        Private ReadOnly fCalendarTimeProperties As New RepositoryItemTimeEdit()

        Public ReadOnly Property CalendarTimeProperties As RepositoryItemTimeEdit
            Get
                Return fCalendarTimeProperties
            End Get
        End Property

        Friend Shared Function ToDate(value As Object) As Date
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Date.MinValue
            If TypeOf value Is Date Then Return CDate(value)
            Dim d As Date
            If Date.TryParse(value.ToString(), d) Then Return d
            Return Date.MinValue
        End Function

        ' The format a date is shown in: the display format, else the mask, else the short date.
        Private ReadOnly Property ShownFormat As String
            Get
                If Not String.IsNullOrEmpty(DisplayFormat.FormatString) Then Return DisplayFormat.FormatString
                If Not String.IsNullOrEmpty(Mask.EditMask) Then Return Mask.EditMask
                Return "d"
            End Get
        End Property

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is String AndAlso value.ToString().Trim() = "" Then Return ""
            Return FormatValue(ToDate(value), ShownFormat)
        End Function

        Friend Overrides Function ParseEditText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Dim d As Date
            Dim formats As New List(Of String)
            If Not String.IsNullOrEmpty(EditFormat.FormatString) Then formats.Add(EditFormat.FormatString)
            If Not String.IsNullOrEmpty(Mask.EditMask) Then formats.Add(Mask.EditMask)
            If Not String.IsNullOrEmpty(DisplayFormat.FormatString) Then formats.Add(DisplayFormat.FormatString)
            For Each f As String In formats
                If f.Length > 1 AndAlso Date.TryParseExact(text, f, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Next
            If Date.TryParse(text, d) Then Return d
            Return Nothing
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.DateEdit(Me)
        End Function
    End Class

    ' The settings of the time part of a DateEdit's calendar (CalendarTimeProperties).
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

End Namespace
