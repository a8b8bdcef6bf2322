''' <summary>
''' Fills the color and theme pickers from getreg under _ProductName when the form opens. The first
''' button writes the pickers' texts back through setreg and closes; the second button closes
''' without saving.
''' </summary>
Public Class OptionsMenu

    Private Sub OptionsMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbColor.EditValue = getreg(_ProductName, "color")
        cmbTheme.EditValue = getreg(_ProductName, "Theme")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Startup reads both values when the program starts.
        setreg(_ProductName, "color", cmbColor.Text)
        setreg(_ProductName, "Theme", cmbTheme.Text)
        Msg("The new look shows at the next start.")
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
