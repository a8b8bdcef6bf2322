' Stand-in for DevExpress WinForms (basic editors): RadioGroup, one radio button per Properties.Items entry;
' EditValue is the checked item's Value, SelectedIndex its position.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class RadioGroup
        Inherits BaseEdit

        Private fPanel As Panel
        Private fUpdating As Boolean
        Private fSelectedIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Friend Sub New(item As RepositoryItem)
            MyBase.New(item)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup()
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            fPanel = New Panel()
            AddHandler fPanel.Resize, AddressOf PanelResize
            Return fPanel
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return CType(MyBase.Properties, RepositoryItemRadioGroup)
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
                    EditValue = Properties.Items(value).Value
                End If
            End Set
        End Property

        Protected Friend Overrides ReadOnly Property DisplayText As String
            Get
                If fSelectedIndex < 0 Then Return ""
                Return Properties.Items(fSelectedIndex).Description
            End Get
        End Property

        ' The text of the chosen item's value (the code compares it with the values, e.g. RadiIsPaid.Text = 1).
        Public Overrides Property Text As String
            Get
                If fSelectedIndex < 0 Then Return ""
                Return Convert.ToString(Properties.Items(fSelectedIndex).Value)
            End Get
            Set(value As String)
                For i As Integer = 0 To Properties.Items.Count - 1
                    If Properties.Items(i).Description = value Then
                        SelectedIndex = i
                        Return
                    End If
                Next
            End Set
        End Property

        Private Function IndexOfValue(value As Object) As Integer
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim v As Object = Properties.Items(i).Value
                If Object.Equals(v, value) Then Return i
                If v IsNot Nothing AndAlso value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso v.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function

        Protected Overrides Sub UpdateInner()
            Dim index As Integer = IndexOfValue(EditValue)
            fUpdating = True
            Try
                For Each rb As RadioButton In fPanel.Controls
                    rb.Checked = (CInt(rb.Tag) = index)
                Next
            Finally
                fUpdating = False
            End Try
            SetSelectedIndex(index)
        End Sub

        Private Sub SetSelectedIndex(index As Integer)
            If index = fSelectedIndex Then Return
            fSelectedIndex = index
            ' The value the designer code gives the editor is no change.
            If Not Properties.IsLoading Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub RadioCheckedChanged(sender As Object, e As EventArgs)
            Dim rb As RadioButton = CType(sender, RadioButton)
            If fUpdating OrElse Not rb.Checked Then Return
            Dim index As Integer = CInt(rb.Tag)
            SetEditValueFromInner(Properties.Items(index).Value)
            SetSelectedIndex(index)
        End Sub

        Protected Overrides Sub OnPropertiesChanged()
            BuildButtons()
            MyBase.OnPropertiesChanged()
        End Sub

        Private Sub BuildButtons()
            fPanel.SuspendLayout()
            For Each c As Control In fPanel.Controls
                c.Dispose()
            Next
            fPanel.Controls.Clear()
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim rb As New RadioButton With {.Text = Properties.Items(i).Description, .Tag = i, .AutoSize = False,
                                                .Enabled = Properties.Items(i).Enabled, .AutoCheck = Not Properties.ReadOnly}
                AddHandler rb.CheckedChanged, AddressOf RadioCheckedChanged
                HookInner(rb)
                fPanel.Controls.Add(rb)
            Next
            LayoutButtons()
            fPanel.ResumeLayout()
        End Sub

        Private Sub PanelResize(sender As Object, e As EventArgs)
            LayoutButtons()
        End Sub

        ' Column layout: the items share the width equally in Properties.Columns columns or, where that is 0, in
        ' as few columns as the items need when the height takes as many rows of text as fit;
        ' flow layout: each item as wide as its text.
        Private Sub LayoutButtons()
            Dim n As Integer = fPanel.Controls.Count
            If n = 0 Then Return
            Dim fit As Integer = Math.Max(1, fPanel.ClientSize.Height \ (fPanel.Controls(0).Font.Height + 4))
            Dim cols As Integer = If(Properties.Columns > 0, Math.Min(Properties.Columns, n), CInt(Math.Ceiling(n / Math.Min(n, fit))))
            Dim rows As Integer = CInt(Math.Ceiling(n / cols))
            Dim w As Integer = Math.Max(1, fPanel.ClientSize.Width \ cols)
            Dim h As Integer = Math.Max(1, fPanel.ClientSize.Height \ rows)
            Dim x As Integer = 0
            For i As Integer = 0 To n - 1
                Dim rb As Control = fPanel.Controls(i)
                If Properties.ItemsLayout = RadioGroupItemsLayout.Flow Then
                    rb.Width = TextRenderer.MeasureText(rb.Text, rb.Font).Width + 24
                    rb.Height = fPanel.ClientSize.Height
                    rb.Location = New Point(x, 0)
                    x += rb.Width
                Else
                    rb.Bounds = New Rectangle((i Mod cols) * w, (i \ cols) * h, w, h)
                End If
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        ''' <summary>
        ''' Replacing an item through the indexer raises no Changed in this stub, because SetItem is
        ''' not overridden, so the radio buttons keep showing the old item until another change
        ''' rebuilds them.
        ''' </summary>
        Private ReadOnly fItems As New RadioGroupItemCollection()
        Private fColumns As Integer
        Private fItemsLayout As DevExpress.XtraEditors.RadioGroupItemsLayout

        Public Sub New()
            AddHandler fItems.Changed, AddressOf OnItemsChanged
        End Sub

        Private Sub OnItemsChanged(sender As Object, e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return fItems
            End Get
        End Property

        ''' <summary>
        ''' This value is only stored here, since LayoutButtons never reads it, so each radio button
        ''' keeps its default alignment; DevExpress aligns the items by this setting.
        ''' </summary>
        Public Property ItemHorzAlignment As DevExpress.XtraEditors.RadioItemHorzAlignment

        ''' <summary>
        ''' Columns is Friend in this stub, so code outside the assembly cannot set it, unlike
        ''' DevExpress, where RepositoryItemRadioGroup.Columns is public.
        ''' </summary>
        Friend Property Columns As Integer
            Get
                Return fColumns
            End Get
            Set(value As Integer)
                fColumns = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ItemsLayout As DevExpress.XtraEditors.RadioGroupItemsLayout
            Get
                Return fItemsLayout
            End Get
            Set(value As DevExpress.XtraEditors.RadioGroupItemsLayout)
                fItemsLayout = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Overrides Function GetDisplayText(value As Object) As String
            For Each item As RadioGroupItem In fItems
                If Object.Equals(item.Value, value) Then Return item.Description
            Next
            Return MyBase.GetDisplayText(value)
        End Function

        Public Overrides Function CreateEditor() As DevExpress.XtraEditors.BaseEdit
            Return New DevExpress.XtraEditors.RadioGroup(Me)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String = ""
        ''' <summary>
        ''' Enabled is Friend in this stub, unlike DevExpress, where RadioGroupItem.Enabled is
        ''' public and can be set from any code.
        ''' </summary>
        Friend Property Enabled As Boolean = True
    End Class

    Public Class RadioGroupItemCollection
        Inherits ObjectModel.Collection(Of RadioGroupItem)

        Friend Event Changed As EventHandler

        Public Sub AddRange(newItems As RadioGroupItem())
            For Each i As RadioGroupItem In newItems
                Items.Add(i)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
