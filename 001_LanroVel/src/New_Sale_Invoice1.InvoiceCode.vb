' Builds the next sale invoice code from a counter kept on the current company row, and shows or
' hides two layout items depending on the advance selection.
Imports LanroVel.GlobalModule

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Function GETCODE() As Object
        Dim code As String
        Dim lastNumber As Integer
        Dim zeroFormat As New System.Text.StringBuilder

        Dim i As Integer

        ' One zero per unit of _InvoiceLength makes a custom numeric format that left-pads the
        ' number to that width; longer numbers are not cut.
        For i = 1 To _InvoiceLength
            zeroFormat.Append("0")
        Next

        ' Val turns a blank or non-numeric stored value into 0, so numbering then starts at 1.
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        ' The incremented counter is written back before the code is built, so every call uses up
        ' a number; for example, length 4 and a stored 41 give the prefix followed by 0042.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)
        code = _NewSalePrefix & String.Format("{0:" & zeroFormat.ToString & "}", lastNumber + 1)
        Return code
    End Function

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' The two items are shown only when the value is "TSC".
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
End Class
