''' <summary>
''' Lists the message templates written in SMS_WorkShop and Email_WorkShop and shows the
''' picked one's text.
''' </summary>
Public Class frmTemplates

    Private Sub frmTemplates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The folder names are relative, so they resolve against the current working directory; a
        ' missing folder is skipped rather than throwing.
        For Each folder As String In {"SMS", "EMAIL"}
            If IO.Directory.Exists(folder) Then
                For Each f As String In IO.Directory.GetFiles(folder, "*.rtf")
                    ' Each item is the relative path folder\name.rtf, which LoadDocument later
                    ' opens as it stands.
                    ListBoxControl1.Items.Add(folder & "\" & IO.Path.GetFileName(f))
                Next
            End If
        Next
    End Sub

    Private Sub ListBoxControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxControl1.SelectedIndexChanged
        If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
        RichEditControl1.LoadDocument(ListBoxControl1.SelectedItem.ToString)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub
End Class
