Imports System.IO
Imports System.Xml.Linq
Public Class Rpt_Devloper
    Dim ReportFile As String
    Dim Layout As XDocument
    ''' <summary>
    ''' One row for each field of the layout (labels, pictures, lines and table cells); the row
    ''' keeps its element so that Save writes the edits back into it.
    ''' </summary>
    Dim Fields As New List(Of XElement)
    Dim Table As New DataTable

    ''' <summary>
    ''' The ribbon reuses one instance for every report button, so the layout named by
    ''' Startup.TheReportFileName is loaded each time the form is shown.
    ''' </summary>
    Private Sub Rpt_Devloper_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Exit Sub
        Try
            ReportFile = "Report\" & Startup.TheReportFileName & ".repx"
            LabelControl1.Text = Startup.TheReportFileName
            Fields.Clear()
            Table = New DataTable
            For Each Col In {"Band", "Kind", "Name", "Text", "Expression", "Format", "Bounds"}
                Table.Columns.Add(Col, GetType(String))
            Next
            If Not File.Exists(ReportFile) Then
                Layout = Nothing
                DataGridView1.DataSource = Table
                Msg("The report layout " & ReportFile & " is not found.")
                Exit Sub
            End If
            Layout = XDocument.Load(ReportFile)
            For Each Band In Layout.Root.Elements("Band")
                For Each Field In Band.Elements()
                    If Field.Name.LocalName = "Table" Then
                        For Each Cell In Field.Elements("Row").Elements("Cell")
                            AddField(Band, Cell)
                        Next
                    Else
                        AddField(Band, Field)
                    End If
                Next
            Next
            DataGridView1.DataSource = Table
            DataGridView1.Columns("Band").ReadOnly = True
            DataGridView1.Columns("Kind").ReadOnly = True
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub AddField(Band As XElement, Field As XElement)
        Fields.Add(Field)
        Table.Rows.Add(AttributeValue(Band, "Kind"), Field.Name.LocalName, AttributeValue(Field, "Name"), AttributeValue(Field, "Text"), AttributeValue(Field, "Expression"), AttributeValue(Field, "Format"), AttributeValue(Field, "Bounds"))
    End Sub

    Private Function AttributeValue(Element As XElement, Name As String) As String
        Dim Attribute = Element.Attribute(Name)
        Return If(Attribute Is Nothing, "", Attribute.Value)
    End Function

    ''' <summary>
    ''' Writes the edited fields back into the layout file; an emptied value removes the attribute.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Layout Is Nothing Then Exit Sub
        Try
            DataGridView1.EndEdit()
            For i = 0 To Fields.Count - 1
                For Each Key In {"Name", "Text", "Expression", "Format", "Bounds"}
                    Dim Value = Convert.ToString(Table.Rows(i)(Key))
                    Fields(i).SetAttributeValue(Key, If(Value = "" AndAlso Key <> "Text", Nothing, Value))
                Next
            Next
            Layout.Save(ReportFile)
            alert(Me, "Saved !", ReportFile & " has been saved.")
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
