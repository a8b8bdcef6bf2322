' Builds a date-range report of sales returns: two date editors bound a query that SqlDataSource1
' runs for the current company, and GridView1 shows the rows. At load both dates are set to today,
' CreateOwnPage adds a ribbon category whose buttons drive GridView1 (preview, Excel export, view
' toggles, clearing of sort, group and filter), and refresh loads the first rows. The Search
' button and every clear action call refresh again, so the grid always reflects the editors'
' current dates. Reporting builds an XtraReport for the same company and range and prints,
' previews, exports or hands a PDF stream to a mail form, depending on its mode. Failures in load,
' search, export and reporting are appended to Setting\log.txt.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon

''' <summary>
''' DateEdit1 and DateEdit2 hold the start and end of the range, and both refresh and Reporting read
''' them together with _CompanyCode, so the grid and the printed report cover the same company and
''' dates.
''' </summary>
Public Class Sales_Return_DateWise_Reprot

#Region "CreateOwnPage"

    ''' <summary>
    ''' Each array holds a caption at index 0 and a name at index 1; from load the category shows
    ''' "SaleReturnDateWiseReport" and is matched by "ctrSalesReturnDateReport". A category already
    ''' on Startup.RibbonControl1 with the same name is removed first, so opening the report again
    ''' leaves a single category for it.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName() As String, ByVal CategoryColor As Color, PageCaptionAndName() As String)
        ' HideAllHeader runs before the new category exists, so it cannot act on the category
        ' built below.
        HideAllHeader()
        Dim Rpc As RibbonPageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Rpc.AutoStretchPageHeaders = True
        Rpc.Name = CategoryCaptionAndName(1)
        Dim Rp As RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        Rp.Name = PageCaptionAndName(1)
        ' Categories are matched by Name, not by caption, and the loop exits after the first
        ' match, so at most one category is removed per call.
        For Each pageCategory As RibbonPageCategory In CType(Startup.RibbonControl1.TotalPageCategory.Collection, CollectionBase)
            If pageCategory.Name = Rpc.Name Then
                Startup.RibbonControl1.PageCategories.Remove(pageCategory)
                Startup.RibbonControl1.Pages.Remove(Rp)
                Exit For
            End If
        Next
        ' The category is added to the ribbon last, after all groups are in place, and the page is
        ' selected once it belongs to the ribbon.
        Rpc.Pages.Add(Rp)

        Dim bquick As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Every item takes its Id from the ribbon manager's GetNewItemId, which keeps ids distinct
        ' among the items that manager holds.
        bquick.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bquick.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler bquick.ItemClick, Sub() GridView1.Print()
        Dim biexport As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        biexport.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim bpdfview As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        bpdfview.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        bpdfview.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' The Report button is a check-style large button; its click opens the grid's own print
        ' preview of GridView1's rows, not the XtraReport that Reporting builds.
        Dim bpreview As New BarButtonItem
        bpreview.Caption = "Report"
        bpreview.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bpreview.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        bpreview.ButtonStyle = BarButtonStyle.Check
        bpreview.ActAsDropDown = False
        AddHandler bpreview.ItemClick, Sub() GridView1.ShowPrintPreview()

        Dim pmenu As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim bquickpop As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        bquickpop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bquickpop.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler bquickpop.ItemClick, Sub() GridView1.Print()
        Dim biexportpop As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        biexportpop.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim bpdfviewpop As New BarButtonItem
        bpdfviewpop.Caption = "PDF"
        bpdfviewpop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bpdfviewpop.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        biexportpop.AddItems(New BarButtonItem() {bpdfviewpop})
        pmenu.ItemLinks.AddRange(New BarItem() {bquickpop})
        biexport.AddItems(New BarButtonItem() {bpdfview})

        ' The Action group holds only the Report button.
        Dim BrGroup As New RibbonPageGroup("Action")
        BrGroup.ShowCaptionButton = False
        BrGroup.AllowTextClipping = False

        BrGroup.ItemLinks.AddRange(New BarItem() {bpreview})

        Dim bRefresh As New BarButtonItem
        bRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bRefresh.Caption = "Refresh"
        bRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim brRefresh As New RibbonPageGroup("Refresh")
        brRefresh.ShowCaptionButton = False
        brRefresh.AllowTextClipping = False

        brRefresh.ItemLinks.AddRange(New BarItem() {bRefresh})
        ' Refresh re-reads both date editors through refresh, so a changed range takes effect
        ' without the Search button.
        AddHandler bRefresh.ItemClick, Sub() refresh()

        Dim brExport As New RibbonPageGroup("Export To Excel")
        brExport.ShowCaptionButton = False
        brExport.AllowTextClipping = False

        Dim biToExcel As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap("Images\ExportExcel.png")}
        ' Excel export goes through ExporttoItem, which does nothing when the grid has no rows.
        AddHandler biToExcel.ItemClick, Sub() ExporttoItem()

        brExport.ItemLinks.AddRange(New BarItem() {biToExcel})

        Dim bclearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        bclearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        bclearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Clearing sort, group or filter is followed by refresh, so the data is reloaded after the
        ' view change.
        AddHandler bclearSort.ItemClick, Sub()
                                             GridView1.ClearSorting()
                                             refresh()
                                         End Sub
        Dim bclearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        bclearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        bclearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler bclearGroup.ItemClick, Sub()
                                              GridView1.ClearGrouping()
                                              refresh()
                                          End Sub
        Dim bclearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        bclearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        bclearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler bclearFilter.ItemClick, Sub()
                                               ' Clear Filter drops the active filter expression
                                               ' before reloading.
                                               GridView1.ActiveFilterString = ""
                                               refresh()
                                           End Sub

        Dim BrClear As New RibbonPageGroup("Additional")
        BrClear.ShowCaptionButton = False
        BrClear.AllowTextClipping = False

        BrClear.ItemLinks.AddRange(New BarItem() {bclearGroup, bclearSort, bclearFilter})

        ' The three View check items share one pattern: EditValue starts at True, a
        ' RepositoryItemCheckEdit supplies the caption, and the editor's EditValueChanged handler
        ' switches one GridView1 option.
        Dim bGroupFixed As New BarEditItem
        bGroupFixed.EditValue = True
        bGroupFixed.EditWidth = 110
        bGroupFixed.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim RepositoryItemCheckEdit10 As New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        bGroupFixed.Edit = RepositoryItemCheckEdit10
        bGroupFixed.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bGroupFixed.Edit.EditValueChanged, Sub()
                                                          ' The handler tests the bar item's EditValue rather
                                                          ' than a value passed with the event.
                                                          If bGroupFixed.EditValue = False Then
                                                              GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                          Else
                                                              GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                          End If
                                                      End Sub
        Dim bShowFooter As New BarEditItem
        ' True here pairs with ShowFooter = True in the designer.
        bShowFooter.EditValue = True
        bShowFooter.EditWidth = 110
        bShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim RepositoryItemCheckEdit11 As New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        bShowFooter.Edit = RepositoryItemCheckEdit11
        bShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bShowFooter.Edit.EditValueChanged, Sub()
                                                          If bShowFooter.EditValue = False Then
                                                              GridView1.OptionsView.ShowFooter = True
                                                          Else
                                                              GridView1.OptionsView.ShowFooter = False
                                                          End If
                                                      End Sub
        Dim bSmoothScrolling As New BarEditItem
        bSmoothScrolling.EditValue = True
        bSmoothScrolling.EditWidth = 110
        bSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim RepositoryItemCheckEdit12 As New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        bSmoothScrolling.Edit = RepositoryItemCheckEdit12
        bSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bSmoothScrolling.Edit.EditValueChanged, Sub()
                                                               If bSmoothScrolling.EditValue = False Then
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                               End If
                                                           End Sub
        Dim BrView As New RibbonPageGroup("View")
        BrView.ShowCaptionButton = False
        BrView.AllowTextClipping = False
        ' The View group shows the footer, fixed-group and smooth-scrolling toggles in that order.
        BrView.ItemLinks.AddRange(New BarItem() {bShowFooter, bGroupFixed, bSmoothScrolling})

        Dim BarButtonmail As New BarButtonItem
        BarButtonmail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonmail.Caption = "Send" & vbCrLf & "Message"
        BarButtonmail.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler BarButtonmail.ItemClick, Sub() Reporting(LanroVel.Reporting.SMS)
        Dim barsubsms As New BarSubItem
        barsubsms.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barsubsms.Caption = "Mail"

        barsubsms.LargeGlyph = New Bitmap("Images\CheckNames.png")
        ' The size and color tags in the caption render as formatting because AllowHtmlText is set
        ' to True below; the menu word wrap lets the gray second line break.
        Dim barsubsms2 As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        barsubsms2.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        barsubsms2.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler barsubsms2.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT)
        Dim barsubsms4 As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        barsubsms4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        barsubsms4.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        ' Receipt With Message calls Reporting, which exports the report to PDF in memory and
        ' opens the notify form with that stream.
        AddHandler barsubsms4.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
        barsubsms2.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        barsubsms4.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim BrNotify As New RibbonPageGroup("Notify")
        ' Notify is the only group here with its caption button shown; clicking that button opens
        ' notifyMenu.
        BrNotify.ShowCaptionButton = True
        BrNotify.AllowTextClipping = False

        ' The settings menu is built once here and opens at the mouse position on every caption
        ' button click.
        Dim notifyMenu As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim backstageButtonItem1 As BarButtonItem = New BarButtonItem()
        backstageButtonItem1.AllowStubGlyph = DefaultBoolean.[True]
        backstageButtonItem1.Caption = "Mail Setting"
        Dim BackstageButtonItem2 As BarButtonItem = New BarButtonItem()
        BackstageButtonItem2.AllowStubGlyph = DefaultBoolean.[True]
        BackstageButtonItem2.Caption = "SMS Setting"
        ' SMS Setting calls RibbonClass.SMSMMANAGER, while Mail Setting passes Email_Manager to
        ' Child.
        AddHandler BackstageButtonItem2.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        AddHandler backstageButtonItem1.ItemClick, Sub() Child(Email_Manager, False)
        notifyMenu.AddItem(backstageButtonItem1)
        notifyMenu.AddItem(BackstageButtonItem2)
        AddHandler BrNotify.CaptionButtonClick, Sub()
                                                    ' MousePosition gives the cursor's screen
                                                    ' coordinates at click time, so the menu opens where
                                                    ' the user clicked.
                                                    notifyMenu.ShowPopup(MousePosition)
                                                End Sub

        barsubsms.AddItems(New BarButtonItem() {barsubsms4})
        BrNotify.ItemLinks.AddRange(New BarItem() {barsubsms})
        ' Groups appear left to right in this order: Action, Refresh, Export To Excel, View,
        ' Additional, Notify.
        Rp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {BrGroup, brRefresh, brExport, BrView, BrClear, BrNotify})

        Startup.RibbonControl1.PageCategories.Add(Rpc)
        Startup.RibbonControl1.SelectedPage = Rp
    End Sub

#End Region

#Region "Export To Item"
    ''' <summary>
    ''' Exports GridView1's rows to an .xls file chosen in SaveFileDialog1; an empty grid returns at
    ''' once with no dialog.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount <= 0 Then
                Exit Sub
            End If
            Dim FileName As String = "ExportToSaleDateRpt"
            SaveFileDialog1.Filter = "Excel File|*.xls"
            SaveFileDialog1.Title = "ExportToSaleDateRpt"
            ' The suggested name ends in the current time as dd_MM_yyyy followed directly by
            ' hh_mm, with no separator between year and hour and a 12-hour clock.
            SaveFileDialog1.FileName = "ExportToSaleDateRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")

            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                If SaveFileDialog1.FileName.Length > 0 Then
                    GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                End If
                If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Process.Start on the file path opens the saved workbook with the program
                    ' Windows associates with .xls.
                    Process.Start(SaveFileDialog1.FileName.ToString())
                End If
            End If
        Catch ex As Exception
            ' The error is shown to the user first, then written to the log.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Errors are shown and appended to Setting\log.txt under the startup folder.
            Dim aFilePath As String = Application.StartupPath & "\\Setting\\log.txt"
            ' A log entry is a new line, a heading naming the screen and action, the exception
            ' message, then the part of the stack trace from its last letter "c" onward.
            Dim aLineToWrite As String = Environment.NewLine + "Sales Return Date Wise   Export To " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            IO.File.AppendAllText(aFilePath, aLineToWrite)
        End Try
    End Sub

#End Region

#Region "Domain Code"
    ''' <summary>
    ''' The focused row's Invoice Date only gates the action; the report itself is built from
    ''' _CompanyCode and the two date editors, not from that row.
    ''' </summary>
    Function Reporting(ByVal Mode As LanroVel.Reporting) As Object
        Try
            Dim invoiceDate As String = ""
            ' The value is read by field name "Invoice Date" from GridControl1's main view cast to
            ' GridView.
            invoiceDate = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Invoice Date")
            ' When no row value is present, nothing is built and the user is asked to select a
            ' row.
            If invoiceDate <> "" Then
                WaitStart()
                Dim TempReport As XtraReport
                ' The report is constructed for every mode except SMS.
                If Mode <> LanroVel.Reporting.SMS Then
                    TempReport = New Rpt_SaleReturn_DateWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                WaitStop()
                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        ' QUICKPRINT sends the report to the default printer through
                        ' ReportPrintTool without a print dialog; PRINTSHOW opens the preview
                        ' dialog instead.
                        Dim PrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(TempReport)
                        WaitStop()
                        PrintTool.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim PrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(TempReport)
                        WaitStop()
                        PrintTool.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim MemStream As New MemoryStream
                        TempReport.ExportToPdf(MemStream)
                        ' ExportToPdf leaves the stream positioned at its end, so it is rewound to
                        ' 0 before frmSalesReturnDatewiseReport receives it and reads the PDF from
                        ' the beginning.
                        MemStream.Seek(0, SeekOrigin.Begin)
                        Child(New frmSalesReturnDatewiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, MemStream), False)
                    Case LanroVel.Reporting.CSV
                        ' The file modes follow one pattern: SaveFile gets the mode name and a
                        ' default name of the short date plus the mode name, the report is
                        ' exported to the returned path, an alert confirms it, and the user may
                        ' open the containing folder.
                        Dim FilePath = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        TempReport.ExportToCsv(FilePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' The folder is started as the process and the file name is passed to
                            ' it as the argument.
                            Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                        End If
                    Case LanroVel.Reporting.IMAGE
                        ' Same save, alert and open-folder pattern as CSV, writing an image.
                        Dim FilePath = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        TempReport.ExportToImage(FilePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                        End If
                    Case LanroVel.Reporting.PDF
                        ' Same pattern, writing a PDF file instead of the in-memory stream used
                        ' for mail.
                        Dim FilePath = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        TempReport.ExportToPdf(FilePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                        End If
                    Case LanroVel.Reporting.WEBPAGE
                        ' Same pattern, writing HTML.
                        Dim FilePath = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        TempReport.ExportToHtml(FilePath)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(FilePath), Path.GetFileName(FilePath))
                        End If
                    Case LanroVel.Reporting.MAIL_RECEIPT
                    Case LanroVel.Reporting.SMS
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' WaitStop runs here so the wait indicator is closed when building the report throws;
            ' the error is logged only, with no message to the user.
            WaitStop()
            Dim aFilePath As String = Application.StartupPath & "\\Setting\\log.txt"
            Dim aLineToWrite As String = Environment.NewLine + "Sale Return Invoice" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            IO.File.AppendAllText(aFilePath, aLineToWrite)
        End Try
    End Function

#End Region

#Region "refresh method"
    ''' <summary>
    ''' Reloads the grid data for the current company and date range; load, the Search button, the
    ''' Refresh button and the three clear actions all come through here.
    ''' </summary>
    Public Sub refresh()
        ' The connection string is rebuilt on every call by putting the XpoProvider=MSSqlServer
        ' key in front of the stored setting.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        ' Parameters are set by position: 0 is the company code, 1 the start date, 2 the end date,
        ' so their order must match the query's parameter list.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode

        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime

        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime

        ' Fill runs the query with the values just set.
        SqlDataSource1.Fill()
    End Sub
#End Region

#Region "Page Load"

    ''' <summary>
    ''' Handles this class's Load event despite the CategoryWise name.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Task.Run hops straight back through Invoke, so all of this runs on the UI thread.
            ' The outer Try only covers starting the task; the invoked block catches and logs
            ' its own exceptions.
            Dim oThread = Task.Run(Sub() Me.Invoke(Sub()
                                                       Try
                                                           ' Both dates start at today, so the first load
                                                           ' covers a single day.
                                                           DateEdit2.DateTime = Now.Date
                                                           DateEdit1.DateTime = Now.Date
                                                           ' CreateOwnPage runs before refresh, so the ribbon
                                                           ' page appears even when the data load fails into
                                                           ' the catch below.
                                                           CreateOwnPage({"SaleReturnDateWiseReport",
                                                                          "ctrSalesReturnDateReport"},
                                                                         Color.FromArgb(146, 200, 152),
                                                                         {"Sale Return Date Wise Report",
                                                                          "pagesforSalesReturnDateReport"})
                                                           refresh()
                                                       Catch ex As Exception
                                                           Dim aFilePath As String = Application.StartupPath & "\\Setting\\log.txt"
                                                           Dim aLineToWrite As String = Environment.NewLine + "SALES Return Date WISE REPORT LOAD" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
                                                           IO.File.AppendAllText(aFilePath, aLineToWrite)
                                                       Finally
                                                           ' StopAnimation is in Finally, so the animation
                                                           ' stops whether setup succeeded or was logged as a
                                                           ' failure.
                                                           StopAnimation()
                                                       End Try
                                                   End Sub))

        Catch ex As Exception
            ' Logs under the same heading as the inner catch, so both failure paths share one
            ' label in log.txt.
            Dim aFilePath As String = Application.StartupPath & "\\Setting\\log.txt"
            Dim aLineToWrite As String = Environment.NewLine + "SALES Return Date WISE REPORT LOAD" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            IO.File.AppendAllText(aFilePath, aLineToWrite)
        End Try
    End Sub

#End Region

#Region "Search Button"
    ''' <summary>
    ''' Search reloads with whatever dates the editors hold now; a failure is written to the log
    ''' only, with no message shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim aFilePath As String = Application.StartupPath & "\\Setting\\log.txt"
            Dim aLineToWrite As String = Environment.NewLine + "SALES Return Date WISE REPORT SEARCH" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))
            IO.File.AppendAllText(aFilePath, aLineToWrite)
        End Try
    End Sub
#End Region

End Class
