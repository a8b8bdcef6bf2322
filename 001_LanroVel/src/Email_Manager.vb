' Loads the company row matching _CompanyCode so the user can edit its email settings. On save, it
' writes the row back and copies host, display name, password and sender into _EmailHost,
' _EmailDisplayName, _EmailPassword and _From before closing. Ctrl+S saves the same way, and
' Ctrl+X closes without saving. Failures are appended to a log file under the startup path.
Imports System.IO

Public Class Email_Manager
    Private Sub Email_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Me.Validate()

            ' EndEdit commits pending control edits into the row, so Update writes them and the
            ' reads below see the saved values.
            CompanyBindingSource.EndEdit()
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)

            _EmailHost = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailHost"))
            _EmailDisplayName = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailDisplayName"))
            _EmailPassword = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "EmailPassword"))
            _From = Convert.ToString(GetCurrentRowValueViaBinding(CompanyBindingSource, "From"))

            ' If saving throws, Close is skipped and the form stays open.
            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Email_Manager" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub Email_Manager_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.S Then
                ' The handler ignores its sender and arguments, so Nothing is passed for both.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Email Manager MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
