''' <summary>
''' Picks the sales man of a bill line from this company's SalesMan_Master; the caller reads
''' cmbSales.EditValue (the Salesman_ID) when the FlyoutDialog closes with OK.
''' </summary>
Public Class Salesman_Select

    Public Sub New()
        InitializeComponent()
        Dim Adapter As New DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
        Dim Table As New DrateNex_OfficeDataSet.SalesMan_MasterDataTable
        Adapter.Fill(Table, _CompanyCode)
        cmbSales.Properties.DataSource = Table
        cmbSales.Properties.DisplayMember = "Saleman_Name"
        cmbSales.Properties.ValueMember = "Salesman_ID"
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If cmbSales.EditValue Is Nothing OrElse Convert.ToString(cmbSales.EditValue) = "" Then
            Msg("Select a sales man")
            Exit Sub
        End If
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = DialogResult.Cancel
    End Sub
End Class
