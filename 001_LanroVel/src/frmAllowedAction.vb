' Lets the user choose which actions a login may perform, stored as JSON with Expenses and Receipt
' values in the Login table's Json column. When the lookup value changes, the current row's JSON
' sets the two-item checked list. Saving reads the check states back, writes them into that row
' and updates the database. Ctrl+S saves and Ctrl+X closes.
Imports DevExpress.XtraSplashScreen
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Newtonsoft.Json
Public Class frmAllowedAction

    Private Sub frmAllowedAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)

        LookUpEdit1.ItemIndex = 0

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            Dim LoginJson As New Login_Json

            ' Item order matters: index 0 is Expenses and index 1 is Receipt, the same order the
            ' lookup handler uses. Check states are stored as their integer values.
            LoginJson.Expenses = CInt(CheckedListBoxControl1.Items(0).CheckState)
            LoginJson.Receipt = CInt(CheckedListBoxControl1.Items(1).CheckState)

            SetCurrentRowValueViaBinding(LoginBindingSource, "Json", JsonConvert.SerializeObject(LoginJson))

            ' Commits the pending edit so that the adapter's Update sees the changed row.
            LoginBindingSource.EndEdit()

            LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)

        Catch ex As Exception
            ErrorMessage(ex)
        Finally

        End Try
        ' This runs after a successful save and after a reported error alike, so a failed save
        ' still closes the form.
        Me.Close()
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try

            Dim LoginJson As Login_Json = JsonConvert.DeserializeObject(Of Login_Json)(GetCurrentRowValueViaBinding(LoginBindingSource, "Json"))

            CheckedListBoxControl1.Items(0).CheckState = LoginJson.Expenses
            CheckedListBoxControl1.Items(1).CheckState = LoginJson.Receipt

        Catch ex As Exception
            ' If reading or applying the JSON fails for any reason, both actions are allowed by
            ' default.
            CheckedListBoxControl1.Items(0).CheckState = CheckState.Checked
            CheckedListBoxControl1.Items(1).CheckState = CheckState.Checked
        End Try
    End Sub

    Private Sub frmAllowedAction_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then

                Me.Close()

            ElseIf e.Control AndAlso e.KeyCode = Keys.S Then

                ' Reuses the save handler, which also closes the form.
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Allow Action MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

End Class
