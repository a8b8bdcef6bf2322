' Shows sale and purchase invoices for the company in two grids and draws each grid's IGST, CGST,
' SGST and CESS totals as a pie chart, with a label giving the difference between the two tax
' totals. Both data sources are queried with the company code and the text of the selected office
' navigation bar item, and the month links then filter both grids by their Months column. Data
' must be filled before ChartFill runs, because the charts read the grid footer summaries rather
' than the rows. Loading the form also adds a ribbon category whose GSTR buttons open child forms
' using the current month string and the selected item text as an integer. Every handler catches
' its own exceptions and appends them to a log file under the startup path.
Imports LanroVel.GlobalModule
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraCharts
Imports System
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmMonthly_Report_xox

	''' <summary>
	''' Re-runs both queries with the same two parameters: the global company code, then the
	''' selected navigation bar item's text. A failure, including no item being selected, is only
	''' logged, so the grids keep whatever they showed before.
	''' </summary>
	Private Sub FillSqlDataSource()
		Try

			' The XpoProvider prefix names the provider for the data source, while the settings
			' string supplies only the SQL Server connection details.
			saleinvoicesource.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
			purchaseinvoicesource.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

			saleinvoicesource.Queries(0).Parameters(0).Value = _CompanyCode
			saleinvoicesource.Queries(0).Parameters(1).Value = OfficeNavigationBar1.SelectedItem.Text
			saleinvoicesource.Fill()

			purchaseinvoicesource.Queries(0).Parameters(0).Value = _CompanyCode
			purchaseinvoicesource.Queries(0).Parameters(1).Value = OfficeNavigationBar1.SelectedItem.Text
			purchaseinvoicesource.Fill()

		Catch ex As Exception
			' Writes the full exception text followed by the stack trace from its last "c" onward,
			' so the log entry can be matched to this method by its caption.
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & " Chart Monthly Report Connetion " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
		End Try
	End Sub
	Public Sub New()
		InitializeComponent()
	End Sub
	''' <summary>
	''' Starts the ribbon build on a worker task and returns at once without waiting, so the
	''' category may not exist yet when the rest of Load runs.
	''' </summary>
	Public Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
		HideAllHeader()
		' The ribbon objects are built on a worker thread. Only adding the category and selecting
		' the page is marshalled to the UI thread through the main window's Invoke (taken here: on
		' the worker, Startup would be a new window of its own).
		Dim main = Startup
		Dim pageTask As Task = Task.Run(Sub()
											Dim category As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor)
											category.Name = CategoryCaptionAndName(1)
											Dim page As New RibbonPage(PageCaptionAndName(0))
											page.Name = PageCaptionAndName(1)
											Dim group As New RibbonPageGroup(PageCaptionAndName(0))

											Dim btnSummary As New BarButtonItem()
											btnSummary.Caption = "GSTR-1 Summary"
											' The handler reads str_Month and the selected item
											' when the button is clicked, not when the page is
											' built, so it follows later month and navigation
											' changes.
											AddHandler btnSummary.ItemClick, Sub() Child(New frmGSTR_1_Summary(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text)), False)

											Dim btnExcel As New BarButtonItem()
											btnExcel.Caption = "GSTR-1 Excel"
											AddHandler btnExcel.ItemClick, Sub()
																			   ' The Excel and CSV buttons both open the form in
																			   ' "Excel" mode and differ only in the global
																			   ' EditRecordInvoiceID, which is set to "" here and
																			   ' to "csv" below before the form is created.
																			   EditRecordInvoiceID = ""
																			   Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Excel"), False)
																		   End Sub

											Dim btnCsv As New BarButtonItem()
											btnCsv.Caption = "GSTR-1 CSV"
											AddHandler btnCsv.ItemClick, Sub()
																			 EditRecordInvoiceID = "csv"
																			 Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Excel"), False)
																		 End Sub

											Dim btnJson As New BarButtonItem()
											btnJson.Caption = "GSTR-1 Json"
											AddHandler btnJson.ItemClick, Sub()
																			  ' The Json form opens only when the turnover dialog
																			  ' returns DialogResult.Yes, and any other result
																			  ' ends the click.
																			  If Child(New frmTurnOver(), False) = DialogResult.Yes Then
																				  Child(New frmGSTR_1_Json(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text), "Json"), False)
																			  End If
																		  End Sub

											Dim btnGstr3B As New BarButtonItem()
											btnGstr3B.Caption = "GSTR-3B"
											AddHandler btnGstr3B.ItemClick, Sub() Child(New frmGSTR_3_B(str_Month, Convert.ToInt32(OfficeNavigationBar1.SelectedItem.Text)), False)

											group.ItemLinks.Add(btnSummary)
											group.ItemLinks.Add(btnExcel)
											group.ItemLinks.Add(btnCsv)
											group.ItemLinks.Add(btnJson)
											group.ItemLinks.Add(btnGstr3B)
											page.Groups.Add(group)
											category.Pages.Add(page)

											' The category is added to the main ribbon before its
											' page is selected, because the page can only be
											' selected once its category belongs to the control.
											main.Invoke(New MethodInvoker(Sub() main.RibbonControl1.PageCategories.Add(category)))
											main.Invoke(New MethodInvoker(Sub() main.RibbonControl1.SelectedPage = page))
										End Sub)
	End Sub
	''' <summary>
	''' Returns the first summary item's value of the grid column with the same field name. If the
	''' column or its summary is missing, the error is logged and 0 is returned, so the charts still
	''' draw.
	''' </summary>
	Public Function GetTotal(gridviewis As GridView, col As DevExpress.XtraGrid.Columns.GridColumn) As Object
		Try
			Return gridviewis.Columns(col.FieldName).Summary(0).SummaryValue
		Catch ex As Exception
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & " Chart Monthly Report tot " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
			Return 0
		End Try
	End Function
	Private Sub frmMonthly_Report_xox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		Try
			' The ribbon page is requested first, and the data is filled before ChartFill so the
			' summaries hold totals for the selected navigation item.
			CreateOwnPage({"Tax Return", "rctaxreturn"}, Color.FromArgb(113, 204, 205), {"GSTR", "page_gstr"})
			GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, False)
			GridMajorProperty(GridView2, True, GridDesign.SimpleWithHeader, False)
			ChartControl1.Series(0).Label.PointOptions.PointView = PointView.ArgumentAndValues
			ChartControl2.Series(0).Label.PointOptions.PointView = PointView.ArgumentAndValues
			FillSqlDataSource()
			StopAnimation()
			ChartFill(sender)
		Catch ex As Exception
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & " Chart Monthly Report Load " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
		End Try

	End Sub
	''' <summary>
	''' Holds the full month name passed to the GSTR forms. It starts as today's month in the
	''' current culture, becomes the clicked link's caption, and goes back to today's month on
	''' "All".
	''' </summary>
	Dim str_Month As String = Date.Today.ToString("MMMM")
	Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked

		Try
			If e.Link.Caption = "All" Then
				GridView1.ActiveFilterString = ""
				GridView2.ActiveFilterString = ""
				str_Month = Date.Today.ToString("MMMM")
			Else
				' The caption is inserted as the literal, so it must equal the stored Months
				' values exactly; "April" gives Months='April'.
				GridView1.ActiveFilterString = "Months='" & e.Link.Caption & "'"
				GridView2.ActiveFilterString = "Months='" & e.Link.Caption & "'"
				str_Month = e.Link.Caption
			End If
			ChartFill(sender)
		Catch ex As Exception
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & "Monthly Chart NavBarControl1  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
		End Try

	End Sub
	''' <summary>
	''' Rebuilds both charts from scratch on every call. The footer summaries follow the grids'
	''' active filter, so the pies show the month chosen in the nav bar.
	''' </summary>
	Private Sub ChartFill(sender As Object)
		Try

			'-----------------------------------------------------------------------------------------------------------------------------------------
			ChartControl1.Series.Clear()

			Dim IGST As Double = 0
			Dim CGST As Double = 0
			Dim SGST As Double = 0
			Dim CESS As Double = 0

			IGST = Convert.ToDouble(GetTotal(GridView1, colIGST))
			CGST = Convert.ToDouble(GetTotal(GridView1, colCGST))
			SGST = Convert.ToDouble(GetTotal(GridView1, colSGST))
			CESS = Convert.ToDouble(GetTotal(GridView1, colCESS))

			Dim PieSeries As New Series("A Pie Series", ViewType.Pie)

			' Each View.Color assignment sets the colour of the whole series view, so after these
			' four lines the view colour is Blue.
			PieSeries.Points.Add(New SeriesPoint("IGST", New Double() {IGST})) : PieSeries.View.Color = Color.Yellow
			PieSeries.Points.Add(New SeriesPoint("CGST", New Double() {CGST})) : PieSeries.View.Color = Color.Red
			PieSeries.Points.Add(New SeriesPoint("SGST", New Double() {SGST})) : PieSeries.View.Color = Color.Green
			PieSeries.Points.Add(New SeriesPoint("CESS", New Double() {CESS})) : PieSeries.View.Color = Color.Blue
			ChartControl1.Series.Add(PieSeries)
			PieSeries.Label.TextPattern = "{A} : {V}"
			'-----------------------------------------------------------------------------------------------------------------------------------------

			ChartControl2.Series.Clear()

			Dim IGST2 As Double = 0
			Dim CGST2 As Double = 0
			Dim SGST2 As Double = 0
			Dim CESS2 As Double = 0

			IGST2 = Convert.ToDouble(GetTotal(GridView2, colIGST1))
			CGST2 = Convert.ToDouble(GetTotal(GridView2, colCGST1))
			SGST2 = Convert.ToDouble(GetTotal(GridView2, colSGST1))
			CESS2 = Convert.ToDouble(GetTotal(GridView2, colCESS1))

			Dim PieSeries2 As New Series("A Pie Series", ViewType.Pie)

			PieSeries2.Points.Add(New SeriesPoint("IGST", New Double() {IGST2})) : PieSeries2.View.Color = Color.Yellow
			PieSeries2.Points.Add(New SeriesPoint("CGST", New Double() {CGST2})) : PieSeries2.View.Color = Color.Red
			PieSeries2.Points.Add(New SeriesPoint("SGST", New Double() {SGST2})) : PieSeries2.View.Color = Color.Green
			PieSeries2.Points.Add(New SeriesPoint("CESS", New Double() {CESS2})) : PieSeries2.View.Color = Color.Blue
			ChartControl2.Series.Add(PieSeries2)
			PieSeries2.Label.TextPattern = "{A} : {V}"
			'-----------------------------------------------------------------------------------------------------------------------------------------

			lblDiffernet.Text = Math.Round((Convert.ToDouble(GetTotal(GridView1, colTax)) - Convert.ToDouble(GetTotal(GridView2, colTax1))), 2)
		Catch ex As Exception
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & "Monthly Chart ChartFill  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
		End Try

	End Sub
    ''' <summary>
    ''' Choosing another navigation item re-queries both sources and redraws, and any month filter
    ''' already on the grids stays applied.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        Try
            FillSqlDataSource()
			ChartFill(sender)
		Catch ex As Exception
			Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
			File.AppendAllText(path, Environment.NewLine & "Monthly Chart OfficeNavigationBar1  " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
		End Try
    End Sub


End Class
