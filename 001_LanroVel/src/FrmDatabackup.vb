Imports System.IO
Public Class FrmDatabackup
    ''' <summary>
    ''' Stays empty when the company has no backup path row, and the backup button is then disabled
    ''' at load.
    ''' </summary>
    Dim BackupPath As String = ""

    Private Sub FrmDatabackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The folder is the one set for this company in Backup Database Path.
            DataBaseBakup_PathTableAdapter.Fill(DrateNex_OfficeDataSet.DataBaseBakup_Path, _CompanyCode)
            If DrateNex_OfficeDataSet.DataBaseBakup_Path.Rows.Count > 0 Then
                ' Only the first row is read, and a null path converts to an empty string, so it
                ' counts as not set.
                BackupPath = Convert.ToString(DrateNex_OfficeDataSet.DataBaseBakup_Path.Rows(0)("Backup_Path"))
            End If
            If BackupPath = "" Then
                LabelControl2.Text = "No backup folder is set for this company."
                SimpleButton1.Enabled = False
            Else
                LabelControl2.Text = "Backup folder: " & BackupPath
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Data Backup Load " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        WaitStart()
        Dim bak As New Backup
        ' The file name is appended straight to the stored path with no separator added, so a
        ' folder stored as C:\Bak\ gives C:\Bak\Backup followed by the time stamp and .bak.
        bak.BackUp(BackupPath & "Backup " & Now.ToString("dd MMM yyyy HH mm") & ".bak", My.Settings.DrateNex_OfficeConnectionString)
        WaitStop()
        ' The form closes with Yes after the backup call, and the Cancel button's No tells the
        ' caller that no backup was taken.
        DialogResult = DialogResult.Yes
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        DialogResult = DialogResult.No
    End Sub
End Class
