Imports System.Data.SqlClient
Imports System.IO
Imports System.Text.RegularExpressions

Public Class RibbonClass

    ''' <summary>
    ''' Applies Database\Schema.sql (beside the program) on the program's connection: each batch
    ''' between GO lines runs in turn. The script itself creates only what is missing and adds the
    ''' first-start rows only where their tables are empty, so a second start changes nothing.
    ''' </summary>
    Public Shared Sub FireUpdateDatabaseQuery()
        Dim script As String = File.ReadAllText(Path.Combine(Application.StartupPath, "Database", "Schema.sql"))
        Dim batches() As String = Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Using conn As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
            conn.Open()
            For Each batch As String In batches
                If batch.Trim() = "" Then Continue For
                Using cmd As New SqlCommand(batch, conn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' SMS settings of the current company: the gateway URL (with its MOBNO and MSG placeholders)
    ''' and the text its response holds on success. Cancel on either prompt keeps the old values.
    ''' </summary>
    Public Shared Sub SMSMMANAGER()
        Dim url As String = DevExpress.XtraEditors.XtraInputBox.Show("SMS gateway URL (<MOBNO> and <MSG> mark the number and the message)", "SMS Setting", _SMSAPI)
        If url Is Nothing Then Exit Sub
        Dim response As String = DevExpress.XtraEditors.XtraInputBox.Show("Text of the gateway's response when the SMS is sent", "SMS Setting", _SMSRESPONSE)
        If response Is Nothing Then Exit Sub
        Try
            Dim db As New DataClasses1DataContext
            Dim com As Company = (From i In db.Companies Where i.id = _CompanyCode).FirstOrDefault
            If com Is Nothing Then Exit Sub
            com.SMSURL = url
            com.SMSResponse = response
            db.SubmitChanges()
            _SMSAPI = url
            _SMSRESPONSE = response
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SMS Setting" & Environment.NewLine & ex.ToString())
            ErrorMessage(ex)
        End Try
    End Sub
End Class
