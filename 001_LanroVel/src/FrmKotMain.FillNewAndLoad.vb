' Shows a company's KOT entry list filtered by status, and keeps refreshing it while the control
' is open. The constructor fills the company, business and pending-entry tables and hides the
' accounting button for non-managers. Load applies the skin and starts Timer1, whose ticks call
' Fill. The buttons exit the application, minimize the host form or hand control to management.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.IO
Imports System.Text
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars.Docking.Helpers
Imports LanroVel.NumberToEnglish
Partial Public Class FrmKotMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Reloads the KOT list for the current company using the status chosen in CmbStauts.
    ''' </summary>
    Public Sub Fill()
        Try
            ' Only "Pending" and "Complate" trigger a reload; any other text leaves the table as
            ' it was.
            If CmbStauts.Text = "Pending" Then
                Me.KotEntryDetailListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.KotEntryDetailList, _CompanyCode, "Pending")
            ElseIf CmbStauts.Text = "Complate" Then
                Me.KotEntryDetailListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.KotEntryDetailList, _CompanyCode, "Complate")
            End If
        Catch ex As Exception

        End Try
    End Sub
    Dim strarr() As String = New String(1) {}
    Dim CustomerNm As String = ""
    Dim characters As StringBuilder = New StringBuilder()
    Dim numbers As StringBuilder = New StringBuilder()
    Dim s As StringBuilder = New StringBuilder

    ''' <summary>
    ''' Returns the value of the column's first summary item, or "None" when the column has no
    ''' summaries or reading it throws.
    ''' </summary>
    Public Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Try
            Dim summaryText As Object = If(col.Summary.Count > 0, CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue, "None")
            Return summaryText
        Catch ex As Exception
            Return "None"
        End Try
    End Function
    ''' <summary>
    ''' _CompanyCode and _UserName must already be set, because the tables are filled and the
    ''' manager check runs here, before Load.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        ' The list starts on pending entries until the first timer tick refills it from the
        ' combo's value.
        Me.KotEntryDetailListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.KotEntryDetailList, _CompanyCode, "Pending")
        Dim db As New DataClasses1DataContext
        Dim managerLogin As New Logintable
        ' managerLogin is Nothing when the user has no row marked ISManager, so only managers keep the
        ' accounting button.
        managerLogin = (From i As Logintable In db.Logintables Where (i.id = _UserName) And (i.ISManager = True) Select i).FirstOrDefault
        If managerLogin Is Nothing Then
            Try
                SimpleButton11.Visible = False
            Catch ex As Exception

                Dim oManagerFilePath As String = Application.StartupPath + "\\Setting\\log.txt"
                ' Logs the message plus the stack trace from its last "c" character onward.
                File.AppendAllText(oManagerFilePath, Environment.NewLine + "POS GO Managerment" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        End If
    End Sub

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DevExpress.UserSkins.BonusSkins.Register()
            DevExpress.Skins.SkinManager.EnableFormSkins()
            UserLookAndFeel.Default.SetSkinStyle("Office 2010 Blue")
            ' From here on, each tick reloads the list through Fill.
            Timer1.Start()
        Catch ex As Exception
            Dim oErrorFilePath As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(oErrorFilePath, Environment.NewLine + "POS Load Event " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Fill()
    End Sub

    Private Sub SimpleButton7_Click_1(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Stopping the timer first keeps a tick from calling Fill while the application shuts
        ' down.
        Timer1.Stop()
        Application.Exit()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        FindForm.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub SimpleButton11_Click_1(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        ' If the host form was shown modally, setting DialogResult closes it and returns Yes to
        ' its caller.
        FindForm.DialogResult = DialogResult.Yes
        alert(FindForm, "Welcome to Management", "You're Fliped Into Management Studio For Accounting")
    End Sub
End Class
