Imports System.IO
Imports Newtonsoft.Json
''' <summary>
''' Checks the typed user name and password against the Login table and, on a match, fills the
''' session globals: the user id, the companies that id may open, the permission JSON and the
''' billing counter name.
''' </summary>
Public Class Sign_in

    Private Sub btnSignIn_Click(sender As Object, e As EventArgs) Handles btnSignIn.Click
        Try
            Dim LoginTableAdapter As New DrateNex_OfficeDataSetTableAdapters.LoginTableAdapter
            ' The password is compared as the Login table stores it.
            Dim login As DrateNex_OfficeDataSet.LoginRow = (From i In LoginTableAdapter.GetData()
                                                           Where Convert.ToString(i("UserName")) = txtUserName.Text And Convert.ToString(i("UserPassword")) = txtPassword.Text
                                                           Select i).FirstOrDefault
            If login Is Nothing Then
                Msg("W:User name or password is wrong.")
                txtPassword.Text = ""
                txtPassword.Focus()
                Exit Sub
            End If

            ' _UserName stores the Login row's id, not the typed name, and the company permissions
            ' below are matched on that id.
            _UserName = login.id

            Dim DB As New DataClasses1DataContext
            ' Clearing first means a second sign-in in the same run does not keep the previous
            ' user's companies; Select_Company later offers only these.
            _availablecompany.Clear()
            For Each com In From i In DB.AllowUserForCompanies Where i.UserName = login.id Select i.Company
                _availablecompany.Add(com)
            Next

            ' A login without stored permissions may open both screens, as frmAllowedAction shows it.
            _globalloginJson = If(JsonConvert.DeserializeObject(Of Login_Json)(Convert.ToString(login("Json"))), New Login_Json)

            ' The counter name is the first line of BillingCounter.txt, as the POS screens read it.
            Dim strPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            ' When running from \bin\x86\Release that part of the path is cut, so the file is
            ' looked for in the project folder; without the file, GblCounterName keeps its earlier
            ' value.
            If File.Exists(strPath & "\BillingCounter.txt") Then
                Using reader As New StreamReader(strPath & "\BillingCounter.txt")
                    GblCounterName = reader.ReadLine()
                End Using
            End If

            ' Yes is set only after the globals above are filled, so an exception leaves the
            ' dialog open with the error shown.
            FindForm().DialogResult = DialogResult.Yes
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sign in " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        FindForm().DialogResult = DialogResult.Cancel
    End Sub

    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the password box signs in exactly as the button does.
            btnSignIn_Click(Nothing, Nothing)
        End If
    End Sub
End Class
