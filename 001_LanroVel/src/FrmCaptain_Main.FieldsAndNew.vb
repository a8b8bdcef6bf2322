' Builds the captain screen's starting state for the current company. The constructor loads the
' typed dataset's lookup tables and two DevExpress SQL data sources, all filtered by _CompanyCode.
' It then copies counter, table and type names from GlobalModule into labels, looks up the user's
' login, and calls FillKotData last. The fields are shared by the other members of this partial
' class.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports System.Text
Imports DevExpress.BarCodes
Imports DevExpress.Utils.Gesture
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports LanroVel.FrmSales_Bill_Finalise
Imports Newtonsoft.Json
Imports LanroVel.BrasatixPOSService
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.CodeParser
Imports LanroVel.D3F476EE_2015_436A_9A71_E97AF33C5643


Partial Public Class FrmCaptain_Main
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Two-element array, indices 0 and 1.
    ''' </summary>
    Dim strarr(1) As String
    Dim characters As New System.Text.StringBuilder
    Dim numbers As New System.Text.StringBuilder


    Dim s As New System.Text.StringBuilder

    Dim Invoice_ID As Integer = 0

    ''' <summary>
    ''' Removes the build-output suffix so that a run from the Release folder resolves to the
    ''' project root. For example, "...\Proj\bin\x86\Release" becomes "...\Proj". Any other startup
    ''' path is kept unchanged.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Field initializers run once, when the instance is created, so later changes to
    ''' GblConectionString do not reach this copy.
    ''' </summary>
    Dim con As String = GlobalModule.GblConectionString
    Dim GblCashAmount As Double = 0.0
    Dim Invoice_No1 As String = ""
    Dim SetParkNo As Integer = 0
    Dim globalchangenames As Boolean = True

    Public Sub New()
        InitializeComponent()

        ' Every fill below is scoped to the current company code, so the grids and lookups show
        ' only that company's rows.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.Product_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
        Me.TagTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Tag, _CompanyCode)
        Me.Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)
        Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
        ' Loads only the tables whose status is "Available".
        Me.Table_MasterTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Table_Master, _CompanyCode, "Available")
        Me.Order_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Order_Type, _CompanyCode)
        Me.Captain_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Captain_Master, _CompanyCode)
        Me.Waiter_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Waiter_Master, _CompanyCode)
        ' The settings string has no provider part, so "XpoProvider=MSSqlServer;" is prepended for
        ' DevExpress data access.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' Both query parameters must be set before Fill runs, or the query runs with stale or
        ' default values.
        CType(SqlDataSource2.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = GlobalModule._CompanyCode
        CType(SqlDataSource2.Queries(0).Parameters(1), DevExpress.DataAccess.Sql.QueryParameter).Value = True
        Me.SqlDataSource2.Fill()
        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        CType(SqlDataSource3.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = GlobalModule._CompanyCode
        Me.SqlDataSource3.Fill()

        lblCounter.Text = GlobalModule.GblCounterName
        lblTableName.Text = GlobalModule.GblTableName
        lbltype.Text = GlobalModule.GblType
        Dim db As New DataClasses1DataContext

        Dim captainLogin As Logintable = (From i As Logintable In db.Logintables
                                Where i.id = _UserName And i.ISManager = True
                                Select i).FirstOrDefault()
        ' The label keeps its designer text unless a login row matches the user id with ISManager
        ' set.
        If captainLogin IsNot Nothing Then
            lblCaptain.Text = captainLogin.UserName
        End If


        Dim managerLogin As New Logintable
        managerLogin = (From i As Logintable In db.Logintables
               Where i.id = _UserName And i.ISManager = True
               Select i).FirstOrDefault()
        ' When no manager row matches, the button is hidden.
        If managerLogin Is Nothing Then

            Try
                Me.SimpleButton11.Visible = False

            Catch ex As Exception

                ' Any failure is appended to the log file under the Setting folder instead of
                ' being raised.
                Dim filepath As String = Application.StartupPath + "\\Setting\\log.txt"
                System.IO.File.AppendAllText(filepath, Environment.NewLine + "POS GO Managerment" +
                                             System.Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

        End If
        ' Runs after all data sources are filled.
        FillKotData()
    End Sub
End Class
