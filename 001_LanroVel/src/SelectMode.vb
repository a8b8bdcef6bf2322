' A startup chooser that picks a working mode and then hands off to sign-in. Each mode button
' stores a one-letter code in the shared ManagementState before creating a Sign_in flyout, which
' is shown modally over this form in message-box style. A Yes result closes this form, and any
' other result exits the whole application.
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Public Class SelectMode

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPos.Click
        ' The letter is set before Sign_in is constructed, so it is already in place while the
        ' dialog exists.
        ManagementState = "P"
        Dim dialog As New FlyoutDialog(Me, New Sign_in())
        dialog.Properties.Style = FlyoutStyle.MessageBox
        If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' No letter is set here, so ManagementState keeps whatever value it already held.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton1.Click
        Dim dialog As New FlyoutDialog(Me, New Sign_in())
        dialog.Properties.Style = FlyoutStyle.MessageBox
        ' Any result other than Yes, including dismissing the flyout, ends the application rather
        ' than returning to this chooser.
        If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub SelectMode_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = "Select One"
        ' With the close box hidden, the buttons are the way out of this form.
        Me.CloseBox = False
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        ' Makes SimpleButton1 the starting keyboard target, so Enter chooses it.
        SimpleButton1.Focus()
        SimpleButton1.Select()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        Application.Exit()
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton4.Click
        ManagementState = "A"
        Dim dialog As New FlyoutDialog(Me, New Sign_in())
        dialog.Properties.Style = FlyoutStyle.MessageBox
        If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKot.Click
        ' Saved so that a failure while building or showing the dialog puts the previous letter
        ' back. Only this handler and btnCaptain_Click restore the letter this way.
        Dim previousState = ManagementState
        Try
            ManagementState = "K"
            Dim dialog As New FlyoutDialog(Me, New Sign_in())
            dialog.Properties.Style = FlyoutStyle.MessageBox
            If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
                Application.Exit()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ' The error is shown and the chooser stays open for another try.
            ManagementState = previousState
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnCaptain_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCaptain.Click
        Dim previousState = ManagementState
        Try
            ManagementState = "C"
            Dim dialog As New FlyoutDialog(Me, New Sign_in())
            dialog.Properties.Style = FlyoutStyle.MessageBox
            If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.Yes Then
                Application.Exit()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ManagementState = previousState
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
