' Hides one of two overlay panels on button clicks and keeps both panels centred on the form
' whenever it is resized, placing each slightly above the true centre.
Partial Public Class FrmSaleRecord_Print
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Try
            PnlPaymentOption.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Try
            Panel2.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmSaleRecord_Print_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        PnlPaymentOption.Left = (Me.Size.Width / 2) - (PnlPaymentOption.Size.Width / 2)
        ' Centres on the form's outer size, then lifts the panel 20 pixels; for example, a
        ' 600-high form and a 200-high panel give 300 - 100 - 20 = 180.
        PnlPaymentOption.Top = (Me.Size.Height / 2) - (PnlPaymentOption.Size.Height / 2) - 20

        Panel2.Left = (Me.Size.Width / 2) - (Panel2.Size.Width / 2)
        Panel2.Top = (Me.Size.Height / 2) - (Panel2.Size.Height / 2) - 20
    End Sub
End Class
