' Backs up and restores a SQL Server database from a WinForms screen of dropdown buttons. On load,
' a task marshals back to the UI thread to give each top-level DropDownButton a grey border and
' stop it taking focus, then stops an animation. Local backup and restore send T-SQL that names
' the database by its .mdf path, built from the startup folder with "\bin\x86\Release" removed;
' the chosen file goes in as a parameter. BackUp uses SMO and names the database directly. Several
' handlers write failures to Setting\log.txt before showing a message.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo

Public Class Backup
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Draws a solid one-pixel border in RGB(184,184,184) around the sender's client area. Sender
    ''' is late-bound, so it works for any control that exposes ClientRectangle.
    ''' </summary>
    Private Sub paintingthis(ByVal sender As Object, ByVal e As PaintEventArgs)

        Dim g As Graphics = e.Graphics
        ControlPaint.DrawBorder(g, sender.ClientRectangle, Color.FromArgb(184, 184, 184), ButtonBorderStyle.Solid)

    End Sub
    Private Sub Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HideAllHeader()
        ' Because of Me.Invoke, the loop runs on the UI thread and the worker waits for it. Only
        ' direct children of the form are checked, so buttons nested in panels keep their default
        ' painting and focus.
        Threading.Tasks.Task.Run(Sub()
                                     Me.Invoke(Sub()
                                                   For Each ctl As Control In Me.Controls
                                                       If TypeOf ctl Is DevExpress.XtraEditors.DropDownButton Then
                                                           AddHandler ctl.Paint, AddressOf paintingthis
                                                           DirectCast(ctl, DevExpress.XtraEditors.DropDownButton).AllowFocus = False
                                                       End If
                                                   Next
                                                   StopAnimation()
                                               End Sub)
                                 End Sub)


    End Sub
    Private Sub DropDownButton4_Click(sender As Object, e As EventArgs) Handles DropDownButton4.Click

        ' If the startup path lacks that segment, Replace leaves it unchanged and the .mdf path is
        ' built from the startup folder itself.
        Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
        Dim conn As String = GblConectionString
        Dim sfd As New SaveFileDialog
        With sfd
            .Title = "Select Backup Location"
            .Filter = "BAK File Only|*.bak"
            ' Format with an empty format string returns the text unchanged, so the suggested name
            ' is "Backup " plus the day, abbreviated month and year.
            .FileName = "Backup " & Format(Now.ToString("dd MMM yyyy"), "")

            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If .FileName = "" Then Exit Sub
                Try
                Using cn As New SqlConnection(conn)

                cn.Open()
                ' The database is addressed by its .mdf file path, so a startup folder of
                ' C:\App\bin\x86\Release gives C:\App\DATA\DrateNex Office.mdf.
                Dim backupCommand As New SqlCommand("BACKUP DATABASE [" & appFolder & "\DATA\DrateNex Office.mdf] TO DISK = @BackupFile ", cn)
                ' Only the target file is a parameter, because SQL identifiers such as the
                ' database name cannot be parameterised and must be spliced into the brackets.
                backupCommand.Parameters.AddWithValue("@BackupFile", .FileName)
                backupCommand.ExecuteNonQuery()
                cn.Close()
                End Using
                Catch ex As Exception
                    Msg(ex.Message)
                End Try
            End If

        End With

    End Sub
    ''' <summary>
    ''' Connects through SMO and runs a full database backup of "DrateNex Office" to the given file.
    ''' The Finally block disconnects only when a connection was actually opened.
    ''' </summary>
    Public Sub BackUp(ByVal path As String, ByVal connectionString As String)
        Dim serverConnection As ServerConnection = Nothing
        Try

            serverConnection = New ServerConnection(connectionString)
            serverConnection.Connect()
            Dim server As New Server(serverConnection)
            Dim bak As New Microsoft.SqlServer.Management.Smo.Backup

            bak.Database = "DrateNex Office"
            bak.Action = BackupActionType.Database
            bak.BackupSetDescription = "Full backup of " & bak.Database
            bak.BackupSetName = bak.Database
            bak.Devices.AddDevice(path, DeviceType.File)

            ' Initialize = True overwrites any backup sets already in the file instead of
            ' appending to them.
            bak.Initialize = True
            bak.SqlBackup(server)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"

            ' The log entry holds a label, the full exception text and the stack trace from its
            ' last "c" onward.
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Local Restore " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.ToString, "Error Message")
        Finally
            If serverConnection IsNot Nothing AndAlso serverConnection.IsOpen Then serverConnection.Disconnect()
        End Try

    End Sub

    Private Sub DropDownButton3_Click(sender As Object, e As EventArgs) Handles DropDownButton3.Click
        Try
            ' Opens the FTP backup form through Child, passing 1 to its constructor.
            Child(New Frm_FtpBackup(1), False)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"

            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Local cloud " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

            MessageBox.Show(ex.ToString, "Error Message")
        End Try


    End Sub

    Private Sub DropDownButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click
        Try


            Dim conn As String = GblConectionString
            Dim ofd As New OpenFileDialog
            With ofd
                .Title = "Select Backup Location"
                .Filter = "BAK File Only|*.bak"

                If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If .FileName = "" Then Exit Sub
                    Using cn As New SqlConnection(conn)

                    cn.Open()
                    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
                    ' One batch runs in order: switch to master, force single-user mode with
                    ' immediate rollback of other sessions so the restore gets exclusive access,
                    ' restore with REPLACE over the existing database, then return to multi-user
                    ' mode.
                    Dim restoreCommand As New SqlCommand("USE Master ALTER DATABASE [" & appFolder & "\DATA\DrateNex Office.mdf] " _
 & "SET Single_User WITH Rollback Immediate " _
 & " RESTORE DATABASE [" & appFolder & "\DATA\DrateNex Office.mdf] FROM DISK = @BackupFile WITH REPLACE " _
 & "ALTER DATABASE [" & appFolder & "\DATA\DrateNex Office.mdf] SET Multi_User", cn)
                    restoreCommand.Parameters.AddWithValue("@BackupFile", .FileName)

                    restoreCommand.ExecuteNonQuery()
                    MessageBox.Show("Restore Database Successfully.....", "Error Message")
                    cn.Close()
                    End Using
                End If

            End With
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"

            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Local Restore " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try

    End Sub

    Private Sub DropDownButton5_Click(sender As Object, e As EventArgs) Handles DropDownButton5.Click
        Try
            ' The bare file name is not joined to the startup folder, so the process is found by
            ' the normal lookup from the current working directory.
            Process.Start("BackupSoftware.exe")
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"

            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Local Folder Backup " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try


    End Sub


End Class
