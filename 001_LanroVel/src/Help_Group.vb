Imports System.IO
Public Class Help_Group
    Dim HelpFile As String

    ''' <summary>
    ''' Shows the help document Help\&lt;file&gt;.rtf under the given title.
    ''' </summary>
    Public Sub New(title As String, file As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tag = title
        HelpFile = "Help\" & file & ".rtf"
    End Sub

    Private Sub Help_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Child sets the program's name as the caption; the title goes after it.
        Text = Text & " - " & Tag
        If File.Exists(HelpFile) Then
            RichEditControl1.LoadDocument(HelpFile)
        Else
            RichEditControl1.Text = Tag & ": this help document is not installed."
        End If
    End Sub

    Private Sub Help_Group_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
