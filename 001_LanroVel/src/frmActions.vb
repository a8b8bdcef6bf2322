Imports System.IO
Public Class frmActions
    ''' <summary>
    ''' Full path of the saved file. It is set before InitializeComponent and shown in
    ''' LabelControl2.
    ''' </summary>
    Dim Saving As String
    ''' <summary>
    ''' Offers to open the file just saved, or the folder holding it.
    ''' </summary>
    Public Sub New(ByVal Savingi As String)
        Saving = Savingi
        InitializeComponent()
        LabelControl2.Text = Saving
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' Opens the saved file itself. Any failure, such as a missing file or no program for
            ' the file type, is passed to ErrorMessage.
            Process.Start(Saving)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' Opens the folder that holds the file, taken from the stored path.
            Process.Start(Path.GetDirectoryName(Saving))
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Close()
    End Sub
End Class
