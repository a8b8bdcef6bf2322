' Stand-in for DevExpress WinForms (drop-down editors): ComboBoxEdit (drops down Properties.Items; EditValue is
' the picked item or the typed text) and ImageComboBoxEdit (items with a Description shown and a Value kept).
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private fSelectedIndex As Integer = -1
        Private fPicking As Boolean

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return fSelectedIndex
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.ItemValue(Properties.Items(value))
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                If fSelectedIndex < 0 Then Return EditValue
                Return Properties.Items(fSelectedIndex)
            End Get
            Set(value As Object)
                Dim i As Integer = Properties.Items.IndexOf(value)
                If i >= 0 Then SelectedIndex = i Else EditValue = value
            End Set
        End Property

        Public Property SelectedText As String
            Get
                Return TextBox.SelectedText
            End Get
            Set(value As String)
                TextBox.SelectedText = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Dim i As Integer = Properties.IndexOfValue(EditValue)
            If i <> fSelectedIndex Then
                fSelectedIndex = i
                ' A picked item's text is shown selected by the time the handlers look at it.
                If fPicking Then SelectAll()
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            MyBase.OnPropertiesChanged()
            fSelectedIndex = Properties.IndexOfValue(EditValue)
        End Sub

        Protected Friend Overrides ReadOnly Property DisplayText As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
        End Property

        ' Arrow keys step through the items while the list is closed.
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not e.Alt AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Properties.Items.Count > 0 AndAlso Not Properties.ReadOnly Then
                Dim i As Integer = fSelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)
                Pick(Math.Max(0, Math.Min(Properties.Items.Count - 1, i)))
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Friend Overrides Function CreatePopupControl() As Control
            If Properties.Items.Count = 0 Then Return Nothing
            Dim list As New ListBox With {.IntegralHeight = False, .BorderStyle = Windows.Forms.BorderStyle.None}
            If Properties.AppearanceDropDown.Options.UseFont Then list.Font = Properties.AppearanceDropDown.GetFont() Else list.Font = Font
            For Each item As Object In Properties.Items
                list.Items.Add(Properties.ItemText(item))
            Next
            list.SelectedIndex = fSelectedIndex
            Dim rows As Integer = Math.Min(Math.Max(1, Properties.DropDownRows), Properties.Items.Count)
            list.Size = New Size(Width, rows * list.ItemHeight + 4)
            AddHandler list.MouseClick, Sub(s, ev) PickFrom(list)
            AddHandler list.KeyDown, Sub(s, ev)
                                         If ev.KeyCode = Keys.Enter Then
                                             ev.Handled = True
                                             PickFrom(list)
                                         End If
                                     End Sub
            Return list
        End Function

        Private Sub PickFrom(list As ListBox)
            Dim i As Integer = list.SelectedIndex
            ClosePopup()
            If i >= 0 Then Pick(i)
        End Sub

        ' The user picks an item: its text becomes the editor's, all of it selected.
        Private Sub Pick(i As Integer)
            fPicking = True
            Try
                SelectedIndex = i
            Finally
                fPicking = False
            End Try
            SelectAll()
        End Sub
    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return CType(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property

        ' The value is one of the items' values: typed text is not a value.
        Protected Overrides ReadOnly Property LiveTextValue As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Overrides Function ParseText(text As String) As Object
            For Each item As Object In Properties.Items
                If String.Equals(Properties.ItemText(item), text, StringComparison.CurrentCultureIgnoreCase) Then Return Properties.ItemValue(item)
            Next
            Return EditValue
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private ReadOnly fItems As New ComboBoxItemCollection()
        Private fSorted As Boolean

        Public Sub New()
            AddHandler fItems.Changed, AddressOf OnItemsChanged
        End Sub

        Private Sub OnItemsChanged(sender As Object, e As EventArgs)
            If fSorted Then fItems.SortItems(AddressOf ItemText)
            OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return fItems
            End Get
        End Property

        ''' <summary>
        ''' Friend in this stub, so only the stub's own code can change it. DevExpress exposes
        ''' DropDownRows publicly. The default of seven rows is the same.
        ''' </summary>
        Friend Property DropDownRows As Integer = 7

        Public Property Sorted As Boolean
            Get
                Return fSorted
            End Get
            Set(value As Boolean)
                fSorted = value
                If value Then fItems.SortItems(AddressOf ItemText)
            End Set
        End Property

        ' The value an item gives the editor: the item itself, or its Value.
        Friend Overridable Function ItemValue(item As Object) As Object
            If TypeOf item Is ComboBoxItem Then Return CType(item, ComboBoxItem).Value
            Return item
        End Function

        Friend Overridable Function ItemText(item As Object) As String
            If item Is Nothing Then Return ""
            Return item.ToString()
        End Function

        Friend Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return -1
            For i As Integer = 0 To fItems.Count - 1
                Dim v As Object = ItemValue(fItems(i))
                If Object.Equals(v, value) Then Return i
            Next
            For i As Integer = 0 To fItems.Count - 1
                Dim v As Object = ItemValue(fItems(i))
                If v IsNot Nothing AndAlso v.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            Dim i As Integer = IndexOfValue(value)
            If i >= 0 Then Return ItemText(fItems(i))
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.ComboBoxEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox

        ''' <summary>
        ''' GlyphAlignment and SmallImages are only stored in this stub, and nothing draws item
        ''' images. In DevExpress they supply and place the image shown beside each item.
        ''' </summary>
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment
        Public Property SmallImages As Object

        Friend Overrides Function ItemText(item As Object) As String
            If TypeOf item Is DevExpress.XtraEditors.Controls.ImageComboBoxItem Then Return CType(item, DevExpress.XtraEditors.Controls.ImageComboBoxItem).Description
            Return MyBase.ItemText(item)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.ImageComboBoxEdit(Me)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class ComboBoxItem
        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object

        Public Overrides Function ToString() As String
            If Value Is Nothing Then Return ""
            Return Value.ToString()
        End Function
    End Class

    Public Class ImageComboBoxItem
        Inherits ComboBoxItem

        Public Sub New()
        End Sub

        ''' <summary>
        ''' In this stub imageIndex is ignored and the item keeps no image index. A DevExpress
        ''' ImageComboBoxItem stores it to choose the image drawn for that item.
        ''' </summary>
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            MyBase.New(value)
            Me.Description = description
        End Sub

        Public Property Description As String = ""

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ComboBoxItemCollection
        Inherits ObjectModel.Collection(Of Object)

        Friend Event Changed As EventHandler
        Private fUpdating As Boolean

        Public Shadows Function Add(item As Object) As Integer
            MyBase.Add(item)
            Return IndexOf(item)
        End Function

        Public Sub AddRange(items As Object())
            fUpdating = True
            Try
                For Each i As Object In items
                    MyBase.Add(i)
                Next
            Finally
                fUpdating = False
            End Try
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Friend Sub SortItems(textOf As Func(Of Object, String))
            Dim sortedItems As List(Of Object) = Items.OrderBy(textOf, StringComparer.CurrentCultureIgnoreCase).ToList()
            fUpdating = True
            Try
                MyBase.ClearItems()
                For Each i As Object In sortedItems
                    MyBase.InsertItem(Count, i)
                Next
            Finally
                fUpdating = False
            End Try
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Not fUpdating Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Not fUpdating Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Not fUpdating Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Not fUpdating Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
