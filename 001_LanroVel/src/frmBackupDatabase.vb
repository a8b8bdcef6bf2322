' Lets the user choose a folder for database backups and saves it, with the company code, into a
' backup-path table through a binding source and table adapter. The constructor fills that table
' for the current company before Load runs. Load adds a blank row when the path box is empty,
' Browse writes the chosen folder into the box, and Save commits the row and closes the form.
' Failures are appended to a log file under the Setting folder.
Imports DevExpress.XtraEditors
Imports System.IO

Public Class FrmBackupDatabase

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim folderDialog As New FolderBrowserDialog
            If folderDialog.ShowDialog() <> DialogResult.OK OrElse folderDialog.SelectedPath = "" Then
                Exit Sub
            End If
            ' Ensures the stored path ends in a backslash, so "D:\Backups" is stored as
            ' "D:\Backups\" while "C:\" stays unchanged.
            If folderDialog.SelectedPath.Substring(folderDialog.SelectedPath.ToString.Length - 1, 1).ToString = "\" Then
                txtPath.Text = folderDialog.SelectedPath
            Else
                txtPath.Text = folderDialog.SelectedPath + "\"
            End If

        Catch ex As Exception
            Dim Str_LogFileName As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(Str_LogFileName, Environment.NewLine & "Database Backup Path Set Borwer" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If txtPath.Text <> "" Then
                ' Stamps the current row with the company code, the same key used to filter the
                ' Fill, so the saved path is found again on the next open.
                SetCurrentRowValueViaBinding(DataBaseBakup_PathBindingSource, "Company_Id", _CompanyCode)
                ' Validate pushes pending control edits into the binding source and EndEdit
                ' commits the row to the dataset; without both, Update would find no change to
                ' write.
                Me.Validate()
                DataBaseBakup_PathBindingSource.EndEdit()
                DataBaseBakup_PathTableAdapter.Update(Me.DrateNex_OfficeDataSet.DataBaseBakup_Path)
                Me.Close()
            Else
                XtraMessageBox.Show("Please Select Path", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Catch ex As Exception

            XtraMessageBox.Show("Backup path could not be saved." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim Str_LogFileName As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(Str_LogFileName, Environment.NewLine & "Database Backup Path Set Save" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmBackupDatabase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' An empty box means no saved path was loaded, so a new row is added for the save to
            ' fill.
            If txtPath.Text = "" Then
                DataBaseBakup_PathBindingSource.AddNew()
            End If
        Catch ex As Exception

            Dim Str_LogFileName As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(Str_LogFileName, Environment.NewLine & "Database Backup Path Set" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DataBaseBakup_PathTableAdapter.Fill(Me.DrateNex_OfficeDataSet.DataBaseBakup_Path, _CompanyCode)

    End Sub
End Class
