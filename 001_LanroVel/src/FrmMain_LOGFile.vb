' Shows the shared log text GlobalModule.RgOffline_Log in a text box, once when the form loads and
' again on every Timer1 tick. Both handlers share the same steps: they cut the shared string down
' to its first 3000 characters, then copy it into txtRgOffLog.
Imports DevExpress.Data.Filtering
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Security.AccessControl
Imports DevExpress.Utils
Public Class FrmMain_LOGFile

    Private Sub FrmMain_LOGFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If GlobalModule.RgOffline_Log <> "" Then
                ' The cut changes the shared string itself and keeps its start. Because entries
                ' are inserted at the front, a 3500-character log loses its last 500 characters,
                ' which are the oldest text.
                If GlobalModule.RgOffline_Log.Length > 3000 Then
                    GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Substring(0, 3000)
                End If
                txtRgOffLog.Text = GlobalModule.RgOffline_Log
            End If
        Catch ex As Exception
            ' Inserting at index 0 puts the newest error first. The separator inserted next then
            ' sits above it.
            GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Insert(0, DateTime.Now & "Error In Timer :" & ex.Message & ex.StackTrace.ToString() & vbNewLine)
            GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same steps as the load handler, so the box follows the log as it grows.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            If GlobalModule.RgOffline_Log <> "" Then
                If GlobalModule.RgOffline_Log.Length > 3000 Then
                    GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Substring(0, 3000)
                End If
                txtRgOffLog.Text = GlobalModule.RgOffline_Log
            End If
        Catch ex As Exception
            GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Insert(0, DateTime.Now & "Error In Timer :" & ex.Message & ex.StackTrace.ToString() & vbNewLine)
            GlobalModule.RgOffline_Log = GlobalModule.RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
End Class
