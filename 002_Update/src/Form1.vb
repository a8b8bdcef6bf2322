Imports System.IO
Imports Ionic.Zip
Imports DevExpress.XtraEditors

''' <summary>
''' Downloads an update archive over FTP and unpacks it into the process's current working
''' directory, reporting progress on the form. Form1_Load reads the server path and credentials from
''' the command line into fields, and Form1_Shown then starts BackgroundWorker1. DoWork first asks
''' the server for the file size, then streams the file into the temp folder, and finally extracts
''' it. The result text it leaves in the shared result field is shown by RunWorkerCompleted, which
''' then starts Timer5 to close the application.
''' </summary>
Public Class Form1
    Dim ftp_path As String = ""
    Dim source_path As String = ""
    Dim path As String = System.IO.Path.GetTempPath + "\log.txt"

    Dim username As String = ""
    Dim password As String = ""

    Dim result As String = ""

    Dim totalfilesize As String = ""

    Shared Sub New()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
    End Sub

    Sub New()
        InitializeComponent()
        ' The file is only created when missing, so an existing file keeps its contents.
        If Not File.Exists(path) Then
            Using sw As StreamWriter = File.CreateText(path)
                sw.WriteLine("Hello")
                sw.WriteLine("And")
                sw.WriteLine("Welcome")
            End Using
        End If
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors here, such as the archive being absent or locked, are swallowed so that
            ' closing always continues.
            File.Delete(System.IO.Path.GetTempPath + "\Update.zip")
        Catch ex As Exception
        End Try
    End Sub

    Sub log(str As String)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            log("TRY")
            ' Element 0 is the executable path, so the single expected argument is element 1, in
            ' the form path|user|password. With fewer parts, an IndexOutOfRangeException closes
            ' the form.
            Dim arrArguments() As String = Environment.GetCommandLineArgs
            Dim argument As String = arrArguments(1)
            Dim split As String() = argument.Split("|"c)

            ftp_path = split(0).Replace("?", " ")
            source_path = System.IO.Path.GetTempPath + "\Update.zip"
            username = split(1)
            password = split(2)
        Catch ex As Exception
            log("TRY ERROR : " + ex.Message)
            Me.Close()
        End Try
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The download starts only once the form is visible, so progress is shown from the start.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BackgroundWorker1_DoWork_1(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim buffer(1023) As Byte
        Dim str As New System.Text.StringBuilder
        Dim size As Integer
        Dim totalfilesize As String

        Try
            log("started ftp : ")

            Dim ftpRequest As System.Net.FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(ftp_path), System.Net.FtpWebRequest)

            ' Logon to the server
            ftpRequest.Credentials = New System.Net.NetworkCredential(username, password)
            ftpRequest.Method = "SIZE"
            ' If this SIZE query fails, the error is kept in str but the download still runs with
            ' size 0. This skips percentage reporting at the check below.
            size = CInt(ftpRequest.GetResponse.ContentLength)

            ' Convert.ToInt32 rounds, so 5,242,880 bytes gives 5 + 1, which is "6 MB".
            totalfilesize = Convert.ToInt32(((size / 1024) / 1024) + 1).ToString + " MB"
        Catch ex As Exception
            log("ftp ERROR : " + ex.Message)
            str.Append(ex.Message + " , ")
        End Try

        Dim bytesTotal As Integer, Total As Integer
        Dim remoteStream As Stream = Nothing
        Dim FS As Stream = Nothing

        Try
            log("try request : ")

            Dim ftpRequest2 As System.Net.FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(ftp_path), System.Net.FtpWebRequest)

            ' Logon to the server
            ftpRequest2.Credentials = New System.Net.NetworkCredential(username, password)
            ftpRequest2.Method = "RETR"

            remoteStream = ftpRequest2.GetResponse().GetResponseStream
            FS = System.IO.File.Create(source_path)
            ' Seeding with 1 makes the loop run at least once. Read returns 0 at the end of the
            ' stream, which ends it.
            bytesTotal = 1

            While bytesTotal >= 1
                bytesTotal = remoteStream.Read(buffer, 0, 1024)
                If (bytesTotal > 0) Then
                    FS.Write(buffer, 0, bytesTotal)
                    Total += bytesTotal
                    Dim sizeText As String = Convert.ToInt32((Total / 1024) / 1024).ToString + " MB / <B>" + totalfilesize + "</B>"
                    ' Invoke runs the label update on the UI thread and blocks the worker until it
                    ' is done.
                    Me.Invoke(New MethodInvoker(Sub() lblFileSize.Text = sizeText))
                    If (size > 0) Then

                        ' For example, 524,288 bytes read of 2,097,152 gives 25.
                        Dim percent As Integer = CInt((Total / size) * 100)
                        BackgroundWorker1.ReportProgress(percent)

                    End If
                End If
            End While

            ' Closing here flushes and unlocks the archive before extraction. The Finally block
            ' closes the streams again, which has no further effect.
            FS.Close()
            remoteStream.Close()
            Me.Invoke(New MethodInvoker(Sub()
                                            SimpleButton1.Enabled = False
                                            lblFileSize.Text = "Decompressing..."
                                        End Sub))
        Catch ex As Exception
            log("request failed : " + ex.Message)
            str.Append(ex.Message + " , ")
            result = "Update failed, Please try again after some time" + vbCr + vbLf + "Error: " + str.ToString()
            ' Return skips extraction, and RunWorkerCompleted then shows this message.
            Return
        Finally
            If FS IsNot Nothing Then FS.Close()
            If remoteStream IsNot Nothing Then remoteStream.Close()
        End Try

        Dim ZipToUnpack As String = System.IO.Path.GetTempPath + "\Update.zip"
        Dim ProjectDirectoryPath As String = System.IO.Directory.GetCurrentDirectory
        ' ZipFile.Read sits outside the Try, so a corrupt archive throws out of DoWork and reaches
        ' RunWorkerCompleted as e.Error.
        Using zip As ZipFile = ZipFile.Read(ZipToUnpack)
            Try
                log("try extract")
                ' Existing files in the working directory are replaced without prompting.
                zip.ExtractAll(ProjectDirectoryPath, ExtractExistingFileAction.OverwriteSilently)
                result = "Update finished succesfully. Please restart application."
            Catch ex As Exception
                log("error extract : " + ex.Message)
                str.Append(ex.Message + " , ")
                result = "Update failed, Please try again after some time" + vbCr + vbLf + "Error: " + str.ToString()
            End Try
        End Using

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBarControl1.EditValue = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ' e.Error is only set when DoWork ended with an unhandled exception, and it replaces
            ' any earlier message.
            result = "Update failed, Try again after sometimes" + vbCr + vbLf + "Error: " + e.Error.Message
        End If
        ' An empty result means no branch of DoWork recorded an outcome.
        If result = "" Then
            result = "Update failed, Try again after sometimes"
        End If
        XtraMessageBox.Show(result, "Finished")
        ' Timer5 ends the application on its first tick, after the message box is dismissed.
        Timer5.Start()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Confirming exits at once, even in the middle of the download or extraction.
        If XtraMessageBox.Show("Are you sure? Because it may be crash the product and you have to be reinstall product.", "Warning!", MessageBoxButtons.OKCancel) = System.Windows.Forms.DialogResult.OK Then
            Application.Exit()
        End If
    End Sub

    Private Sub bWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bWorker.DoWork

    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
