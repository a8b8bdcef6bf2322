' Stand-in for BackupSoftware.exe, the outside folder-copy tool that the Backup page's "Folder Copy" starts
' (Process.Start("BackupSoftware.exe")): the user picks a folder to copy and a folder to copy it into; the
' folder is copied there with its files and subfolders, and the tool says how many files it copied.
Module Program
    <STAThread>
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New CopyForm())
    End Sub
End Module

Public Class CopyForm
    Inherits Form

    Private ReadOnly Source As New TextBox With {.Left = 130, .Top = 15, .Width = 300, .Name = "Source"}
    Private ReadOnly Target As New TextBox With {.Left = 130, .Top = 50, .Width = 300, .Name = "Target"}

    Public Sub New()
        Text = "Folder Copy"
        ClientSize = New Drawing.Size(530, 130)
        Controls.Add(New Label With {.Text = "Folder to copy", .Left = 10, .Top = 18, .Width = 115})
        Controls.Add(New Label With {.Text = "Copy into", .Left = 10, .Top = 53, .Width = 115})
        Controls.AddRange({Source, Target})
        Controls.Add(Browse("Browse...", 440, 13, Source))
        Controls.Add(Browse("Browse... ", 440, 48, Target))
        Dim copy As New Button With {.Text = "Copy", .Left = 130, .Top = 88, .Width = 100}
        AddHandler copy.Click, AddressOf CopyFolder
        Controls.Add(copy)
    End Sub

    Private Function Browse(caption As String, x As Integer, y As Integer, box As TextBox) As Button
        Dim b As New Button With {.Text = caption, .Left = x, .Top = y, .Width = 80}
        AddHandler b.Click, Sub()
                                Using d As New FolderBrowserDialog With {.SelectedPath = box.Text}
                                    If d.ShowDialog(Me) = DialogResult.OK Then box.Text = d.SelectedPath
                                End Using
                            End Sub
        Return b
    End Function

    Private Sub CopyFolder(sender As Object, e As EventArgs)
        Try
            Dim from = Source.Text.TrimEnd(Path.DirectorySeparatorChar)
            Dim into = Path.Combine(Target.Text, Path.GetFileName(from))
            Dim count = 0
            For Each f In Directory.GetFiles(from, "*", SearchOption.AllDirectories)
                Dim dest = Path.Combine(into, f.Substring(from.Length + 1))
                Directory.CreateDirectory(Path.GetDirectoryName(dest))
                File.Copy(f, dest, True)
                count += 1
            Next
            MessageBox.Show(Me, count & " files copied to " & into, Text)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
