Public Class FrmTableDetail
    Public Sub New()
        InitializeComponent()
        ' Fills the grid data before Load runs and outside its Try block, so a failure here
        ' reaches whoever creates the form instead of the log.
        Table_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Table_Master, _CompanyCode)

    End Sub
    Private Sub FrmTableMaster_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Table Master Load " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
