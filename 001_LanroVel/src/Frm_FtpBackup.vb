Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Net
Imports System.IO
Public Class Frm_FtpBackup
    ''' <summary>
    ''' Id (FId) of the FTP record loaded by picking a URL in the combo. A value of 0 means no
    ''' record is loaded, and the Update statement uses this value in its WHERE clause.
    ''' </summary>
    Dim G_URL As Integer = 0
    ''' <summary>
    ''' Removing "\bin\x86\Release" turns a build output path into the folder above it. When the
    ''' program runs from any other folder, the path is left unchanged.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Connection string read once when the form is created, then used by FillUrl, the save handler
    ''' and the URL lookup.
    ''' </summary>
    Dim con As String = GblConectionString
    Private Sub Email_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillUrl()

    End Sub

    ''' <summary>
    ''' A nonzero id opens the form for uploading a backup and hides the save controls. Zero opens
    ''' it for editing FTP settings and hides the upload button.
    ''' </summary>
    Public Sub New(ByVal id As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If id <> 0 Then
            chkSaveInfo.Visible = False
            BtnSave.Visible = False
        Else
            btnUpload.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads every stored FTP URL into the combo. Only column 1 (FTP_Url) is shown, so a record
    ''' is later found again by its URL text, not by its id.
    ''' </summary>
    Sub FillUrl()
        Try
            Dim DT As New DataTable
            Using Cnn As New SqlConnection(con)
            Cnn.Open()
            Dim Cmd As New SqlCommand("SELECT [FId],[FTP_Url] FROM [dbo].[FTP]", Cnn)
            Using da As New SqlDataAdapter(Cmd)
                da.Fill(DT)
            End Using
            End Using
            ' Clearing first stops the URLs from doubling each time clear() reloads the list.
            cmbFtp_URL.Properties.Items.Clear()
            For Each dr As DataRow In DT.Rows
                cmbFtp_URL.Properties.Items.Add(dr(1))
            Next

        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the form to insert mode: G_URL goes back to 0 and the button caption back to "Save",
    ''' which BtnSave_Click reads to choose INSERT over UPDATE.
    ''' </summary>
    Sub clear()
        Try
            cmbFtp_URL.Text = ""
            txt_Password.Text = ""
            txt_Username.Text = ""
            chkSaveInfo.Checked = False
            G_URL = 0
            FillUrl()
            BtnSave.Text = "Save"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Gathers one message line per empty field and shows them together in one box. Ret_Val is
    ''' still True only at the first empty field, so focus lands on the topmost missing entry.
    ''' </summary>
    Private Function Validation() As Boolean
        Try
            Dim Ret_Val As Boolean = True
            Dim message As String = ""
            If Convert.ToString(cmbFtp_URL.Text) = "" Then
                message = message & "Please Enter Ftp URL...." & vbNewLine
                cmbFtp_URL.Focus()
                Ret_Val = False
            End If
            If Convert.ToString(txt_Username.Text) = "" Then
                message = message & "Please Enter User Name...." & vbNewLine
                If Ret_Val Then txt_Username.Focus()
                Ret_Val = False
            End If
            If Convert.ToString(txt_Password.Text) = "" Then
                message = message & "Please Enter Password..." & vbNewLine
                If Ret_Val Then txt_Password.Focus()
                Ret_Val = False
            End If
            If Ret_Val = False Then MessageBox.Show(message)
            Return Ret_Val
        Catch ex As Exception
        End Try

    End Function
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
        Try
            If Not Validation() Then Return
            Using Cnn As New SqlConnection(con)
            Dim save As Integer
            If chkSaveInfo.Checked Then save = 1 Else save = 0
            ' The caption "Update" is set when a stored URL was picked, so it decides between
            ' updating record G_URL and inserting a new one.
            If BtnSave.Text = "Update" Then
                ' Nothing is written when the save box is unchecked, yet clear() below still runs
                ' and resets the form.
                If save = 1 Then
                    Cnn.Open()
                    Dim com As New SqlClient.SqlCommand("UPDATE [dbo].[FTP] SET [FTP_Url] = @FTP_Url,[FTP_User_name] = @FTP_User_name,[FTP_Password] =@FTP_Password,[IS_Allow] = " & save & " WHERE [FId] = " & G_URL & "", Cnn)
                    com.Parameters.AddWithValue("@FTP_Url", cmbFtp_URL.Text)
                    com.Parameters.AddWithValue("@FTP_User_name", txt_Username.Text)
                    com.Parameters.AddWithValue("@FTP_Password", txt_Password.Text)
                    com.ExecuteNonQuery()
                    MsgBox("This Record Update SuccessFull !!")
                End If
            Else
                If save = 1 Then

                    Cnn.Open()
                    Dim dtFtp As New DataTable()
                    Using da As New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand("SELECT [FId],[FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow],[IS_Cref] FROM [dbo].[FTP]", Cnn))
                        da.Fill(dtFtp)
                    End Using
                    'For Duplicate Url
                    For Each dr As DataRow In dtFtp.Rows
                        ' Each stored URL is compared to the typed text as whole strings, so a URL
                        ' that differs only by a trailing slash counts as new.
                        If Convert.ToString(dr(1)) = Convert.ToString(cmbFtp_URL.Text) Then
                            MsgBox("Dublicate Url Not Insert!!")
                            Exit Sub
                        End If
                    Next
                    Dim com As New SqlClient.SqlCommand("INSERT INTO [dbo].[FTP] ([FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow]) VALUES (@FTP_Url,@FTP_User_name,@FTP_Password," & save & ")", Cnn)
                    com.Parameters.AddWithValue("@FTP_Url", cmbFtp_URL.Text)
                    com.Parameters.AddWithValue("@FTP_User_name", txt_Username.Text)
                    com.Parameters.AddWithValue("@FTP_Password", txt_Password.Text)
                    com.ExecuteNonQuery()
                    MsgBox("This Record Insert SuccessFull !!")
                End If
            End If
            ' Resetting and reloading the combo afterwards shows the new or changed URL in the
            ' list.
            clear()
            Cnn.Close()
            End Using
        Catch ex As Exception
            Dim ErrFile As String = Application.StartupPath + "\\Setting\\" + "log.txt"
            ' The log entry keeps the stack trace only from its last lowercase "c" onward.
            Dim ErrMsg As String = Environment.NewLine + "Ftp " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            File.AppendAllText(ErrFile, ErrMsg)
            ErrorMessage(ex)
        End Try

    End Sub
    Private Sub cmbFtp_URL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFtp_URL.SelectedIndexChanged
        Try
            ' SelectedIndex is -1 when the text is typed rather than chosen, so only a picked
            ' entry loads stored details.
            If cmbFtp_URL.SelectedIndex >= 0 Then
                Using Cnn As New SqlConnection(con)
                Cnn.Open()
                Dim DT As New DataTable

                Dim Cmd As New SqlCommand("SELECT [FId],[FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow],[IS_Cref] FROM [dbo].[FTP] WHERE FTP_Url=@FTP_Url ", Cnn)
                Cmd.Parameters.AddWithValue("@FTP_Url", cmbFtp_URL.Text)
                Using da As New SqlDataAdapter(Cmd)
                    da.Fill(DT)
                End Using
                ' The text fields, the check box and G_URL are filled only when exactly one row
                ' has this URL, but the caption turns to "Update" whatever the row count.
                If DT.Rows.Count = 1 Then
                    txt_Password.Text = Convert.ToString(DT.Rows(0)(3))
                    txt_Username.Text = Convert.ToString(DT.Rows(0)(2))
                    If Convert.ToBoolean(DT.Rows(0)(4)) Then
                        chkSaveInfo.Checked = True
                    Else
                        chkSaveInfo.Checked = False
                    End If

                    G_URL = CInt(Convert.ToString(DT.Rows(0)(0)))
                End If
                BtnSave.Text = "Update"
                End Using
            End If
        Catch ex As Exception
            Dim ErrFile As String = Application.StartupPath + "\\Setting\\" + "log.txt"
            Dim ErrMsg As String = Environment.NewLine + "Ftp " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            File.AppendAllText(ErrFile, ErrMsg)
            ErrorMessage(ex)
        End Try


    End Sub

    Private Sub btnUpload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpload.Click
        Try
            If Not Validation() Then Return
            ' The three texts are copied into an array for the worker because DoWork runs on
            ' another thread and reads them from e.Argument instead of from the controls.
            BackgroundWorker1.RunWorkerAsync(New String() {cmbFtp_URL.Text, txt_Username.Text, txt_Password.Text})
            ' The loading panel stays over the form until RunWorkerCompleted hides it.
            PnlLoading.Visible = True
            PnlLoading.BringToFront()
        Catch ex As Exception
            Dim ErrFile As String = Application.StartupPath + "\\Setting\\" + "log.txt"
            Dim ErrMsg As String = Environment.NewLine + " FTP Upload  " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            File.AppendAllText(ErrFile, ErrMsg)
            ErrorMessage(ex)
        End Try


    End Sub
    ''' <summary>
    ''' Set in DoWork: FileName is the remote name and filetoupload the local path of the same
    ''' backup file.
    ''' </summary>
    Dim FileName As String
    Dim filetoupload As String
    Private connectionString As String = ""
    Private conn As New SqlConnection()
    Private comm As New SqlCommand()
    ''' <summary>
    ''' Makes a full SQL Server backup into a local Temp file, then sends that file to the FTP
    ''' server. There is no Catch here, so any failure ends the work and reaches RunWorkerCompleted
    ''' as e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim appFolder As String
        Try
            appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
            connectionString = GblConectionString
            conn = New SqlConnection(connectionString)
            'saving file in temprary folder
            FileName = Date.Now.ToString("dd_MM_yyyy_HHmmss") + ".bak"
            filetoupload = Application.StartupPath + "\\Temp\\" + FileName
            ' The program ships no Temp folder: it is made on first use.
            Directory.CreateDirectory(Application.StartupPath + "\\Temp")
            conn.Open()
            ' The database is named by its .mdf file path under the DATA folder, and that path is
            ' passed as a parameter together with the target disk path.
            comm = New SqlCommand("BACKUP DATABASE @DbName TO DISK = @Disk", conn)
            comm.Parameters.AddWithValue("@DbName", appFolder & "\DATA\Restaurant_POS.mdf")
            comm.Parameters.AddWithValue("@Disk", filetoupload)
            comm.ExecuteNonQuery()
            conn.Close()
            ' The argument is the URL, user name and password array built in btnUpload_Click, in
            ' that order.
            Dim args As String() = CType(e.Argument, String())
            Using wc As New System.Net.WebClient()
                wc.Credentials = New System.Net.NetworkCredential(args(1), args(2))
                ' The remote address is the entered base URL plus "/" plus FileName, and "STOR"
                ' asks the FTP server to store the file under that name.
                wc.UploadFile(args(0) & "/" & FileName, "STOR", filetoupload)
            End Using
        Finally
            ' Closes the connection even when the backup or the upload throws.
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs back on the UI thread. An error is shown and the form stays open for another try, while
    ''' success closes the form.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            PnlLoading.Visible = False
            If e.Error IsNot Nothing Then
                ErrorMessage(e.Error)
                Return
            End If
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub
    Private Sub Frm_FtpBackup_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' Centers the loading panel, lifted 20 pixels. For example, an 800 x 600 form with a 300 x
        ' 100 panel gives Left 400-150=250 and Top 300-50-20=230.
        PnlLoading.Left = CInt((Me.Size.Width / 2) - (PnlLoading.Size.Width / 2))
        PnlLoading.Top = CInt((Me.Size.Height / 2) - (PnlLoading.Size.Height / 2) - 20)
    End Sub
    ''' <summary>
    ''' Ctrl+X closes the form, Ctrl+S saves and Ctrl+U uploads. The click handlers are called with
    ''' Nothing because neither reads sender or e.
    ''' </summary>
    Private Sub Frm_FtpBackup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True And e.KeyCode = Keys.S Then
                BtnSave_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Keys.U Then
                btnUpload_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Errors here are only appended to Setting\log.txt, with no message box.
            Dim ErrFile As String = Application.StartupPath + "\\Setting\\" + "log.txt"
            Dim ErrMsg As String = Environment.NewLine + "FtpBackup MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            File.AppendAllText(ErrFile, ErrMsg)
        End Try
    End Sub
End Class
