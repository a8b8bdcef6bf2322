''' <summary>
''' Fills the grid's dataset with the company's table-master rows on construction, then styles the
''' grid on load, logging failures to a text file.
''' </summary>
Public Class FrmTableDetail
    Public Sub New()
        InitializeComponent()
        ' Fills the grid data before Load runs; a failure here is written to the log.
        Try
            ' Uses _CompanyCode as it is at construction time.
            Table_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Table_Master, _CompanyCode)
        Catch ex As Exception
            ' Needs the Setting folder to exist; AppendAllText creates only the file.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Table Master New " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace)
        End Try

    End Sub
    Private Sub FrmTableMaster_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            ' Runs after the shared setup, so these options override it.
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Table Master Load " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
