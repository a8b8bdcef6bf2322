''' <summary>
''' Edits a message template: SMS\title.rtf, or EMAIL\title.rtf for an "Email ..." title. The
''' list holds the field names the sending form fills in; a double-click writes "[field]" at the
''' cursor.
''' </summary>
Public Class SMS_WorkShop

    ''' <summary>
    ''' The template's relative path, fixed from the title in the constructor; the load and save
    ''' handlers both use it.
    ''' </summary>
    Private ReadOnly TemplateFile As String

    Public Sub New(ByVal list As List(Of String), ByVal title As String)
        InitializeComponent()
        Me.Text = title
        ' An "Email ..." title goes under EMAIL and any other title under SMS, so "SMS Receipt"
        ' gives SMS\SMS Receipt.rtf, resolved against the current working directory.
        TemplateFile = If(title.StartsWith("Email"), "EMAIL", "SMS") & "\" & title & ".rtf"
        ListBoxControl1.DataSource = list
    End Sub

    Private Sub SMS_WorkShop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The backslash is swapped for the platform separator before the check, and a missing file
        ' simply leaves the editor empty.
        Dim template = TemplateFile.Replace("\", IO.Path.DirectorySeparatorChar)
        If IO.File.Exists(template) Then
            RichEditControl1.LoadDocument(template)
        End If
    End Sub

    Private Sub ListBoxControl1_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxControl1.DoubleClick
        If ListBoxControl1.SelectedItem Is Nothing Then Exit Sub
        ' Text goes in at the caret, so picking "Amount" inserts "[Amount]" there.
        RichEditControl1.Document.InsertText(RichEditControl1.Document.CaretPosition, "[" & ListBoxControl1.SelectedItem.ToString & "]")
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The folder is created first so the save has a directory to write into;
            ' CreateDirectory does nothing when it already exists.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(TemplateFile.Replace("\", IO.Path.DirectorySeparatorChar)))
            RichEditControl1.SaveDocument(TemplateFile, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
            DialogResult = DialogResult.OK
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
