Imports DevExpress.XtraEditors
Partial Public Class frmNew_Expenses
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' All three values come from the popup view's focused row, not from a lookup by EditValue.
    ''' They are correct only while the focused row is the invoice just picked. Picking an invoice
    ''' overwrites any amount, vendor or business typed in by hand.
    ''' </summary>
    Private Sub AllPurchasesGridLookUpEdit_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllPurchasesGridLookUpEdit.EditValueChanged
        ' GrandTotal is copied as it stands into the amount, with no rounding or sign check.
        AmountSpinEdit.EditValue = Me.AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colGrandTotal)
        TextEdit1.Text = Me.AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colVendorName)
        ' LayoutControlItem1 is made visible only while the business value is assigned. The next
        ' step always sets it back to Never, so it ends hidden after every invoice selection,
        ' whatever its state was before.
        LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ' The invoice's Business_id becomes the edit value of GridLookUpEdit1, so that lookup
        ' shows the business linked to the chosen purchase.
        GridLookUpEdit1.EditValue = Me.AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colBusiness_id)
        LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    End Sub

    ''' <summary>
    ''' Grid styling runs on the UI thread first, and only then does the background load start, so
    ''' the views are configured before any data can arrive.
    ''' </summary>
    Private Sub frmNew_Expenses_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Each grid view gets its own GridDesign preset, so the popup grids can differ in header
        ' and layout.
        GridMajorProperty(Me.GridLookUpEdit1View, True, GridDesign.Advanced, True)
        GridMajorProperty(Me.GridView1, True, GridDesign.SimpleWithHeader, True)
        ' Task.Run runs LoadLookups on a thread-pool thread, so any control LoadLookups touches has to be reached
        ' through Invoke or BeginInvoke. Nothing waits on t, so the form shows before LoadLookups finishes,
        ' and an exception thrown inside LoadLookups never reaches this handler.
        Dim t As System.Threading.Tasks.Task = System.Threading.Tasks.Task.Run(New System.Action(AddressOf LoadLookups))

    End Sub

End Class
