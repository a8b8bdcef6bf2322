' Sets up the item form's binding for the requested mode and provides two equality helpers. A new
' row is added and given default AskWeight, Type and Status values; delete removes the current
' row; edit disables CheckEdit3, relabels the form and loads the HSN table and the item filtered
' by EditRecordID. ArraysEqual compares byte arrays and AreSameImage compares two images pixel by
' pixel.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Partial Public Class Add_New_Item
    Inherits DevExpress.XtraEditors.XtraForm

    Dim flyout As New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Flyout
    Public Sub New(ByVal Mode As Mode, ByVal What As Integer)
        ' This call is required by the designer.
        ' Add any initialization after the InitializeComponent() call.
        formMode = Mode
        InitializeComponent()
        Select Case Mode
            Case Mode.NewRow
                ' AddNew makes the new row current, so the following SetCurrentRowValueViaBinding
                ' calls write into it.
                ItemBindingSource.AddNew()
                TypeTextEdit.SelectedIndex = What
                Call SetCurrentRowValueViaBinding(ItemBindingSource, "AskWeight", True)
                ' Any What other than 0 or 1 still sets the combo index but leaves Type unset.
                If What = 0 Then
                    Call SetCurrentRowValueViaBinding(ItemBindingSource, "Type", "Goods") '0 For Goods 1 For Services
                ElseIf What = 1 Then
                    Call SetCurrentRowValueViaBinding(ItemBindingSource, "Type", "Service") '0 For Goods 1 For Services
                End If
                Call SetCurrentRowValueViaBinding(ItemBindingSource, "Status", True)
            Case Mode.DeleteRow
                ItemBindingSource.RemoveCurrent()
            Case Mode.EditRow
                Me.CheckEdit3.Enabled = False
                LabelControl1.Text = "Edit Product"
                HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
                ItemTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Item, EditRecordID)

        End Select
    End Sub


    Public Shared Function ArraysEqual(ByVal first As Byte(), ByVal second As Byte()) As Boolean
        ' The same reference, including both Nothing, counts as equal; after that lengths are
        ' checked, then bytes, stopping at the first difference, so {1,2} and {1,3} fail at index
        ' 1.
        If first Is second Then
            Return True
        End If
        If first Is Nothing OrElse second Is Nothing Then
            Return False
        End If
        If first.Length <> second.Length Then
            Return False
        End If

        Dim i As Integer
        For i = 0 To first.Length - 1
            If first(i) <> second(i) Then
                Return False
            End If
        Next i

        Return True
    End Function

    Public Function AreSameImage(ByVal I1 As Image, ByVal I2 As Image) As Boolean
        Dim Bm1, Bm2 As Bitmap
        Dim X, Y As Integer
        Bm1 = CType(I1, Bitmap)
        Bm2 = CType(I2, Bitmap)
        If Bm1 IsNot Nothing AndAlso Bm2 IsNot Nothing AndAlso (Bm1.Width <> Bm2.Width OrElse Bm1.Height <> Bm2.Height) Then
            Return False
        End If
        ' The size check makes Bm1.Width and Bm2.Height span the same grid; a 2×3 image costs six
        ' pairs of GetPixel calls.
        For X = 0 To Bm1.Width - 1
            For Y = 0 To Bm2.Height - 1
                If (Bm1.GetPixel(X, Y) <> Bm2.GetPixel(X, Y)) Then
                    Return False
                End If
            Next
        Next
        Return True
    End Function



End Class
