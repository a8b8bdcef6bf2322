' Supplies the POS screen's invoice and park numbering, loads its lookup data, and adds a grid
' summary helper. GETCODE and GETCODE_Park read a counter from the current company row of a
' binding source, write back the incremented value, and return the new number, with the invoice
' form zero-padded and prefixed. The constructor fills each company-scoped table of the shared
' dataset and both SQL data sources, hides a button for non-manager users, and mirrors the
' company's paid flag into a checkbox. Both code functions have instance wrappers that pass this
' control's CompanyBindingSource.
Imports System.Data.OleDb
Imports System.IO
Imports DevExpress.XtraEditors
Imports System.Text
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Xpo.DB
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraNavBar
Imports LanroVel.Workstation
Imports System.Data.SqlClient
Imports WebSocket4Net
Imports Bunifu
Imports BunifuAnimatorNS
Imports DevExpress.Data.Utils
Imports DevExpress.XtraNavBar.NavBarForm
Imports System.Drawing.Design
Imports System.Drawing.Text
Imports System.ComponentModel.Design
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private strarr(1) As String
    Dim CustomerNm As String = ""
    Private characters As New StringBuilder
    Private numbers As New StringBuilder
    Dim s As New StringBuilder
    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' The release build output segment is removed from the startup path, so paths built from this
    ''' folder resolve against the project folder when run from that build.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString
    Dim GblCashAmount As Double = 0.0
    Dim SetParkNo As Integer = 0
    Dim globalchangenames As Boolean = True

#Region "Start up Call once Name Change function"
    Dim Invoice_No1 As String = ""
#End Region

    Function GETCODE()
        Return GETCODE(CompanyBindingSource)
    End Function
    ''' <summary>
    ''' Each call advances "New Sale Last", so calling it only to preview a number uses that number
    ''' up. Example: with _InvoiceLength 4 and a stored counter of 41, the format string is
    ''' "{0:0000}", the counter becomes 42, and the result is _NewSalePrefix followed by "0042".
    ''' </summary>
    Friend Shared Function GETCODE(CompanyBindingSource As BindingSource)

        Dim s As String
        Dim strZero As New StringBuilder
        For i As Integer = 1 To _InvoiceLength
            strZero.Append("0")
        Next

        Dim newcodeno As Integer


        ' Val takes only the leading numeric part of the stored value, so text that is not a
        ' number counts as 0 and the next code is 1.
        newcodeno = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", newcodeno + 1)

        s = _NewSalePrefix + String.Format("{0:" & strZero.ToString & "}", newcodeno + 1)

        Return s

    End Function
    Function GETCODE_Park()
        Return GETCODE_Park(CompanyBindingSource)
    End Function
    ''' <summary>
    ''' Works like GETCODE on the "Park_LastID" counter, but returns the plain incremented integer
    ''' with no prefix or padding.
    ''' </summary>
    Friend Shared Function GETCODE_Park(CompanyBindingSource As BindingSource)


        Dim strZero As New StringBuilder
        For i As Integer = 1 To _InvoiceLength
            strZero.Append("0")
        Next

        Dim newcodeno As Integer

        newcodeno = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "Park_LastID", newcodeno + 1)

        Return newcodeno + 1

    End Function
    Dim dtDetail As New DataTable
    Public Sub New()

        InitializeComponent()
        ' Every fill is limited to _CompanyCode, so the screen only offers the current company's
        ' records.
        CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        Me.TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        Me.Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)

        Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
        Me.Table_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Table_Master, _CompanyCode)
        Me.Order_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Order_Type, _CompanyCode)
        Me.Captain_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Captain_Master, _CompanyCode)
        Me.Waiter_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Waiter_Master, _CompanyCode)
        ' The XpoProvider prefix names the provider that the DevExpress SQL data source needs,
        ' ahead of the application's saved connection string.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        ' The first query parameter receives the company code and the second receives True.
        SqlDataSource2.Queries(0).Parameters(1).Value = True
        SqlDataSource2.Fill()

        SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource4.Queries(0).Parameters(0).Value = True
        SqlDataSource4.Fill()
        lblCounter.Text = GblCounterName

        Dim context As New DataClasses1DataContext
        Dim managerLogin As New Logintable
        ' The lookup matches the logged-in user's id only when that login is flagged as a manager,
        ' so any other user gets no row and loses SimpleButton11.
        managerLogin = (From i In context.Logintables Where i.id = _UserName And i.ISManager = True Select i).FirstOrDefault
        If managerLogin Is Nothing Then
            Try
                SimpleButton11.Visible = False
            Catch ex As Exception
                Dim fileReader As String
                fileReader = Application.StartupPath & "\\Setting\\log.txt"
                ' Failures are appended to Setting\log.txt under a short heading, followed by the
                ' message and the stack trace from its last "c" onward.
                File.AppendAllText(fileReader, Environment.NewLine + "POS GO Managerment" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        End If
        Dim companies As New Company
        companies = (From i In context.Companies Where i.id = _CompanyCode Select i).FirstOrDefault
        ' When no company row matches, ChkISPaid keeps its designer state.
        If companies IsNot Nothing Then
            Try
                If companies.IsPaid = True Then
                    ChkISPaid.Checked = True
                Else
                    ChkISPaid.Checked = False
                End If
            Catch ex As Exception
                Dim fileReader As String
                fileReader = Application.StartupPath & "\\Setting\\log.txt"
                File.AppendAllText(fileReader, Environment.NewLine + "POS Company Ispaid?" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item. Any failure, such as a column with no
    ''' summary, gives the string "None" in its place, so callers must handle both a number and
    ''' text.
    ''' </summary>
    Public Shared Function GetTotal(col As GridColumn)
        Try
            Return (TryCast(col.Summary(0), GridSummaryItem)).SummaryValue
        Catch ex As Exception
            Return "None"
        End Try
    End Function

End Class
