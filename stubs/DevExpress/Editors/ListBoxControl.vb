' Stand-in for DevExpress WinForms (simple controls): ListBoxControl (a ListBox whose items carry a delete
' context button) and CheckedListBoxControl with its CheckedListBoxItem items.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Derives here from the WinForms ListBox, unlike DevExpress, whose ListBoxControl is not a
    ''' ListBox.
    ''' </summary>
    Public Class ListBoxControl
        Inherits ListBox

        Private Const ContextButtonWidth As Integer = 20
        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()

        Public Event ContextButtonClick As EventHandler(Of DevExpress.Utils.ContextItemClickEventArgs)

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
            ItemHeight = Font.Height + 4
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        ''' <summary>
        ''' Every item here gets a fixed 20-pixel "×" button at its right edge, unlike DevExpress,
        ''' where items show only the context buttons added to the control's ContextButtons
        ''' collection.
        ''' </summary>
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim textRect As New Rectangle(e.Bounds.X + 2, e.Bounds.Y, e.Bounds.Width - ContextButtonWidth - 4, e.Bounds.Height)
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, textRect, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                Dim btnRect As New Rectangle(e.Bounds.Right - ContextButtonWidth, e.Bounds.Y, ContextButtonWidth, e.Bounds.Height)
                TextRenderer.DrawText(e.Graphics, "×", e.Font, btnRect, e.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
        End Sub

        ' A click on an item's context button selects the item and raises ContextButtonClick.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim index As Integer = IndexFromPoint(e.Location)
            If index >= 0 AndAlso e.Button = MouseButtons.Left AndAlso e.X >= ClientSize.Width - ContextButtonWidth Then
                SelectedIndex = index
                ' The event's context item is Nothing in this stub, unlike DevExpress, which
                ' passes the context button that was clicked.
                RaiseEvent ContextButtonClick(Me, New DevExpress.Utils.ContextItemClickEventArgs(Nothing, Items(index)))
            End If
        End Sub

        ' Without a data source the selected value is the selected item.
        Public Shadows Property SelectedValue As Object
            Get
                If DataSource Is Nothing Then Return SelectedItem
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                If DataSource Is Nothing Then
                    SelectedItem = value
                Else
                    MyBase.SelectedValue = value
                End If
            End Set
        End Property
    End Class

    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fItems As CheckedListBoxItemCollection

        Public Sub New()
            CheckOnClick = True
            fItems = New CheckedListBoxItemCollection(Me)
            AddHandler fAppearance.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(sender As Object, e As EventArgs)
            fAppearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearance
            End Get
        End Property

        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return fItems
            End Get
        End Property

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Protected Overrides Sub OnItemCheck(ice As ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            Dim item As CheckedListBoxItem = TryCast(MyBase.Items(ice.Index), CheckedListBoxItem)
            If item IsNot Nothing Then item.SetCheckStateQuiet(ice.NewValue)
        End Sub

        Friend Sub ShowCheckState(item As CheckedListBoxItem)
            Dim i As Integer = MyBase.Items.IndexOf(item)
            If i >= 0 AndAlso GetItemCheckState(i) <> item.CheckState Then SetItemCheckState(i, item.CheckState)
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, unlike DevExpress, where they hold back
        ''' updates while the designer sets properties.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListBoxItemCollection
        Private ReadOnly fOwner As CheckedListBoxControl

        Friend Sub New(owner As CheckedListBoxControl)
            fOwner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return CType(fOwner.BaseItems(index), CheckedListBoxItem)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return fOwner.BaseItems.Count
            End Get
        End Property

        Public Sub Add(item As CheckedListBoxItem)
            item.Owner = fOwner
            fOwner.BaseItems.Add(item, item.CheckState)
        End Sub

        Public Sub AddRange(items As CheckedListBoxItem())
            For Each i As CheckedListBoxItem In items
                Add(i)
            Next
        End Sub

        Public Sub Clear()
            fOwner.BaseItems.Clear()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class CheckedListBoxItem
        Private fCheckState As CheckState

        Friend Owner As DevExpress.XtraEditors.CheckedListBoxControl

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.Value = value
            Me.Description = description
            fCheckState = checkState
        End Sub

        Public Property Value As Object
        Public Property Description As String

        Public Property CheckState As CheckState
            Get
                Return fCheckState
            End Get
            Set(value As CheckState)
                fCheckState = value
                If Owner IsNot Nothing Then Owner.ShowCheckState(Me)
            End Set
        End Property

        Friend Sub SetCheckStateQuiet(value As CheckState)
            fCheckState = value
        End Sub

        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            If Value Is Nothing Then Return ""
            Return Value.ToString()
        End Function
    End Class

End Namespace
