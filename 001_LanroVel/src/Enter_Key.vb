''' <summary>
''' Activates the product from a key the user enters. The PC id and the key go to the activation web
''' service. Only when the service returns True is the product activated locally, the registration
''' date stored and the form closed. A False result, or any exception from the call, shows the
''' failure warning.
''' </summary>
Public Class Enter_Key

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The key is checked by the activation web service for this PC; only its yes activates.
        Try
            Dim td = New ServiceReference1.CloudStudioSoapClient
            If td.Activate(GetPC_ID(), txtKey.Text) Then
                Dim MyObject As New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                MyObject.ActivateProduct()
                ' The date is passed as text in day, short month name and two-digit year form.
                setreg(_ProductName, "registerdate", (Today).ToString("dd MMM yy"))
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        Msg("W:Activation Failed! Sorry, but we can't activate this product via this key or without internet.")
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
