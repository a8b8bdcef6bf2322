''' <summary>
''' Responds to clicks on its buttons, closing itself when SimpleButton12 is clicked.
''' </summary>
Public Class OrderList

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        Me.Close()
    End Sub

    Private Sub RepUnPark_Click(sender As Object, e As EventArgs) Handles RepUnPark.Click

    End Sub
End Class
