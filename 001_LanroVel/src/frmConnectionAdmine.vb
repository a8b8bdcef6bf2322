Imports System.Data.SqlClient
Public Class frmConnectionAdmine

    ''' <summary>
    ''' Tests the entered server and login and, if the connection opens, stores the connection
    ''' string globally and in settings. Every exit path pairs WaitStart with a WaitStop, and each
    ''' failure re-enables SimpleButton2 so the user can retry.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        WaitStart()
        Dim serverName As String = ButtonEdit1.Text

        ' A single dot means the local server, so the ping is skipped for it; any other text must
        ' answer a ping first.
        If ButtonEdit1.Text <> "." Then
            Try
                ' Both a False result and an error raised by the ping end the attempt before any
                ' connection string is built.
                If My.Computer.Network.Ping(serverName) Then
                    Me.SimpleButton1.Image = My.Resources.Resources.QuickStylesSetAsDefault
                Else
                    Me.SimpleButton1.Image = My.Resources.Resources.Exclamation_Mark_11px
                    Msg("We can't find the master PC")
                    SimpleButton2.Enabled = True
                    WaitStop()
                    Exit Sub
                End If
            Catch ex As Exception
                Msg("Exception while pinging..")
                ErrorMessage(ex)
                SimpleButton2.Enabled = True
                WaitStop()
                Exit Sub
            End Try
        End If

        Try

            ' The local server uses Windows authentication; a remote one gets a SQL login from
            ' TextEdit1 and TextEdit2 through the builder, which quotes the values as needed.
            If ButtonEdit1.Text = "." Then
                My.Settings.Item("DrateNex_OfficeConnectionString") = String.Format("Data Source={0};Initial Catalog=DrateNex Office;Trusted_Connection=True", ".")
            Else
                Dim csb As New SqlConnectionStringBuilder With {.DataSource = serverName, .InitialCatalog = "DrateNex Office", .PersistSecurityInfo = True, .UserID = TextEdit1.Text, .Password = TextEdit2.Text}
                My.Settings.Item("DrateNex_OfficeConnectionString") = csb.ConnectionString
            End If

            Using conn As New System.Data.SqlClient.SqlConnection
                ' The setting is written before this test and read back here; it is written to
                ' disk only by the Save on the success path.
                conn.ConnectionString = My.Settings.Item("DrateNex_OfficeConnectionString")
                conn.Open()
                If conn.State = ConnectionState.Open Then
                    ' GblConectionString changes only after Open succeeds, so a failed attempt
                    ' leaves the earlier global value in place.
                    GblConectionString = My.Settings.Item("DrateNex_OfficeConnectionString")
                    WaitStop()
                    ' When the remember box is ticked, the address and login are kept so that Load
                    ' can reconnect without input next time.
                    If CheckEdit1.Checked = True Then
                        My.Settings.ip = ButtonEdit1.Text
                        My.Settings.uname = TextEdit1.Text
                        My.Settings.password = TextEdit2.Text
                        My.Settings.rea = True
                    Else
                        My.Settings.ip = ""
                        My.Settings.rea = False
                    End If
                    My.Settings.Save()
                    ' Setting DialogResult to Yes reports success to whatever code showed the
                    ' form.
                    DialogResult = System.Windows.Forms.DialogResult.Yes
                    Exit Sub
                Else
                    SeparatorControl1.LineColor = Color.Red
                    Msg("Failed to connect database")
                    SimpleButton2.Enabled = True
                    conn.Close()
                End If
            End Using
        Catch ex As Exception
            SeparatorControl1.LineColor = Color.Red
            SimpleButton2.Enabled = True
            Msg("Failed to connect database while connecting")
            ErrorMessage(ex)
        End Try
        ' Only failure paths reach this line; the success path has already stopped the wait
        ' indicator and returned.
        WaitStop()
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub frmConnectionAdmine_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Connect To Master"

        ' With a remembered choice, the fields are refilled and the connect handler runs at once;
        ' it is passed Nothing for sender and event args, which it never reads.
        If My.Settings.rea = True Then
            ButtonEdit1.Text = My.Settings.ip
            TextEdit1.Text = My.Settings.uname
            TextEdit2.Text = My.Settings.password
            CheckEdit1.Checked = True
            SimpleButton2_Click(Nothing, Nothing)

        End If
    End Sub

    ''' <summary>
    ''' Copies the remember choice into values written through setreg, using the field contents at
    ''' the moment of the toggle; unticking writes "0" and blanks. Load ticking the box also runs
    ''' this handler when that changes its state.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            setreg(_ProductName, "setadminestartupsave", "1")
            setreg(_ProductName, "setadminestartupsaveip", ButtonEdit1.Text)
            setreg(_ProductName, "setadminestartupsaveusername", TextEdit1.Text)
            setreg(_ProductName, "setadminestartupsavepassword", TextEdit2.Text)
        Else
            setreg(_ProductName, "setadminestartupsave", "0")
            setreg(_ProductName, "setadminestartupsaveip", "")
            setreg(_ProductName, "setadminestartupsaveusername", "")
            setreg(_ProductName, "setadminestartupsavepassword", "")
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
