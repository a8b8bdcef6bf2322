Public Class frmTurnOver
    ''' <summary>
    ''' Asks for the turnover figures the GSTR-1 return carries (gt and cur_gt) before the JSON is
    ''' written. OK answers Yes, so the caller goes on to the JSON.
    ''' </summary>
    Private Sub frmTurnOver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SpinEdit1.Value = CDec(_CompanyAnualTurnOver)
        SpinEdit2.Value = CDec(_companyQuartlyTurnOver)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        _CompanyAnualTurnOver = CDbl(SpinEdit1.Value)
        _companyQuartlyTurnOver = CDbl(SpinEdit2.Value)
        Me.DialogResult = DialogResult.Yes
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.DialogResult = DialogResult.No
    End Sub
End Class
