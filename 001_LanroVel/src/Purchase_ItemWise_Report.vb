' Shows purchase figures for one company between two dates in a grid, and adds its own coloured
' ribbon category to the shared Startup ribbon with actions on that grid. On load, a pool task
' hands the work back to the UI thread: it sets both date edits to today, builds the ribbon page
' with CreateOwnPage, then calls refresh, which feeds the company code and dates into
' SqlDataSource1 and fills it. Ribbon clicks go to GridView1 methods, to refresh, to the Excel
' export in ExporttoItem, or to Reporting. Reporting builds Rpt_PurchaseItemWise for the same
' company and dates, then prints, previews, exports or mails it. Failures are appended to
' Setting\log.txt under the startup path.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraBars

Public Class Purchase_ItemWise_Report
    ''' <summary>
    ''' Builds a fresh ribbon category holding one page and makes that page the selected one. Index
    ''' 0 of each array is the caption and index 1 is the Name, so both arrays need at least two
    ''' entries. Items are given Ids from the ribbon's bar manager, and the category is added to the
    ''' ribbon only after every group is in place.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        Dim ReportCategory As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        ReportCategory.AutoStretchPageHeaders = True
        ReportCategory.Name = CategoryCaptionAndName(1)

        Dim ReportPage As RibbonPage = New RibbonPage(PageCaptionAndName(0))
        ReportPage.Name = PageCaptionAndName(1)
        GlobalModule.HideAllHeader()
        '''''''''>>'STEP 1

        For Each ItemofPage As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            ' Categories are matched by Name, so opening the report again replaces the earlier
            ' category instead of adding a second one. Exit For ends the loop at the first match,
            ' so at most one category is removed per call.
            If ItemofPage.Name = ReportCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(ItemofPage)
                Startup.RibbonControl1.Pages.Remove(ReportPage)
                Exit For
            End If
        Next
        '''''''''>>'STEP 2
        ReportCategory.Pages.Add(ReportPage)


        Dim RepQuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' GetNewItemId asks the ribbon's shared bar manager for the next Id, which keeps this
        ' item's Id apart from every other item's Id in that manager.
        RepQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RepQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler RepQuickPrint.ItemClick, AddressOf RepQuickPrint_ItemClick

        Dim RepExportTo As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        RepExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim RepExportToPDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        RepExportToPDF.AllowStubGlyph = DefaultBoolean.True
        RepExportToPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' Split button: because ActAsDropDown is False, a click on the main part raises ItemClick,
        ' which opens the grid's print preview. The arrow opens popSendReport, which is assigned
        ' as its DropDownControl below.
        Dim RepQuicKExportTo As New BarButtonItem()
        RepQuicKExportTo.Caption = "Report"
        RepQuicKExportTo.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RepQuicKExportTo.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        RepQuicKExportTo.ButtonStyle = BarButtonStyle.DropDown
        RepQuicKExportTo.ActAsDropDown = False
        AddHandler RepQuicKExportTo.ItemClick, AddressOf RepQuicKExportTo_ItemClick

        Dim popSendReport As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim RepsendQuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        RepsendQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RepsendQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler RepsendQuickPrint.ItemClick, AddressOf RepsendQuickPrint_ItemClick

        Dim RepsendExportTo As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        RepsendExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim RepsendExportToPDF As New BarButtonItem()
        RepsendExportToPDF.Caption = "PDF"
        RepsendExportToPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RepsendExportToPDF.AllowStubGlyph = DefaultBoolean.True

        RepsendExportTo.AddItems(New BarButtonItem() {RepsendExportToPDF})
        popSendReport.ItemLinks.AddRange(New BarItem() {RepsendQuickPrint})
        ' Wires the popup, which holds the quick print item, to the arrow part of the Report
        ' button.
        RepQuicKExportTo.DropDownControl = popSendReport
        RepExportTo.AddItems(New BarButtonItem() {RepExportToPDF})


        ' ShowCaptionButton False hides the small corner button, and AllowTextClipping False keeps
        ' captions from being cut short. The same pair of settings is used for each group except
        ' Notify.
        Dim RepActionGroup As RibbonPageGroup = New RibbonPageGroup("Action")
        RepActionGroup.ShowCaptionButton = False
        RepActionGroup.AllowTextClipping = False
        RepActionGroup.ItemLinks.AddRange(New BarItem() {RepQuicKExportTo})


        'Start From>'>>S4
        Dim RepRefresh As New BarButtonItem()
        RepRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RepRefresh.Caption = "Refresh"
        RepRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RepRefreshGroup As RibbonPageGroup = New RibbonPageGroup("Refresh")
        RepRefreshGroup.ShowCaptionButton = False
        RepRefreshGroup.AllowTextClipping = False
        RepRefreshGroup.ItemLinks.AddRange(New BarItem() {RepRefresh})
        AddHandler RepRefresh.ItemClick, AddressOf RepRefresh_ItemClick
        '------------------S4. ENDED----------<<<S4
        Dim RepDataGroup As RibbonPageGroup = New RibbonPageGroup("Export To Excel")
        RepDataGroup.ShowCaptionButton = False
        RepDataGroup.AllowTextClipping = False

        Dim RepExportExcel As New BarButtonItem() With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .Caption = "Export To Excel",
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        }
        AddHandler RepExportExcel.ItemClick, AddressOf RepExportExcel_ItemClick
        RepDataGroup.ItemLinks.AddRange(New BarItem() {RepExportExcel})

        ' These glyphs come from ImageCollection1 by key, unlike the other items, which load
        ' bitmaps from the Images folder relative to the working directory.
        Dim RepSortClear As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        RepSortClear.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        RepSortClear.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler RepSortClear.ItemClick, AddressOf RepSortClear_ItemClick

        Dim RepGroupClear As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        RepGroupClear.Glyph = ImageCollection1.Images("GroupItems.png")
        RepGroupClear.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler RepGroupClear.ItemClick, AddressOf RepGroupClear_ItemClick

        Dim RepFilterClear As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        RepFilterClear.Glyph = ImageCollection1.Images("FilterClear.png")
        RepFilterClear.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler RepFilterClear.ItemClick, AddressOf RepFilterClear_ItemClick
        Dim RepAdditionalGroup As RibbonPageGroup = New RibbonPageGroup("Additional")
        RepAdditionalGroup.ShowCaptionButton = False
        RepAdditionalGroup.AllowTextClipping = False
        ' The order in this array sets the order of the buttons in the group: group, then sort,
        ' then filter. Each of these buttons reloads the data after clearing.
        RepAdditionalGroup.ItemLinks.AddRange(New BarItem() {RepGroupClear, RepSortClear, RepFilterClear})


        ' Check box shown inside the ribbon. The lambda captures this local, so the handler reads
        ' this bar item's EditValue to pick the GridView1 option. Setting EditValue here does not
        ' change the grid by itself.
        Dim FixedGroup As New BarEditItem() With {
            .EditValue = True,
            .EditWidth = 110,
            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .Edit = New RepositoryItemCheckEdit With {
                .GlyphAlignment = HorzAlignment.Default,
                .Caption = "Fixed Group Top",
                .AllowFocused = False
            }
        }

        ' A transparent background lets the check box editor take the ribbon's colour instead of
        ' drawing its own.
        FixedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FixedGroup.Edit.EditValueChanged, Sub()
                                                          If FixedGroup.EditValue = False Then
                                                              GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                          Else
                                                              GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                          End If
                                                      End Sub


        ' True agrees with the designer's ShowFooter = True at startup.
        Dim ShowFooter As New BarEditItem() With {
            .EditValue = True,
            .EditWidth = 110,
            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .Edit = New RepositoryItemCheckEdit With {
                .GlyphAlignment = HorzAlignment.Default,
                .Caption = "Show Footer",
                .AllowFocused = False
            }
        }
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub()
                                                          If ShowFooter.EditValue = False Then
                                                              GridView1.OptionsView.ShowFooter = True
                                                          Else
                                                              GridView1.OptionsView.ShowFooter = False
                                                          End If
                                                      End Sub

        ' Same pattern as the two toggles above, this time driving pixel-based scrolling in
        ' GridView1.
        Dim ScollingSmooth As New BarEditItem() With {
            .EditValue = True,
            .EditWidth = 110,
            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .Edit = New RepositoryItemCheckEdit With {
                .GlyphAlignment = HorzAlignment.Default,
                .Caption = "Smooth Scrolling",
                .AllowFocused = False
            }
        }
        ScollingSmooth.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ScollingSmooth.Edit.EditValueChanged, Sub()
                                                              If ScollingSmooth.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                              End If
                                                          End Sub

        ' ShowFooter is listed before FixedGroup, so the View group's order differs from the order
        ' in which the items are declared.
        Dim ViewGroup As RibbonPageGroup = New RibbonPageGroup("View")
        ViewGroup.ShowCaptionButton = False
        ViewGroup.AllowTextClipping = False
        ViewGroup.ItemLinks.AddRange(New BarItem() {ShowFooter, FixedGroup, ScollingSmooth})

        ' vbNewLine splits the caption over two lines under the large glyph.
        Dim RepSendMessage As New BarButtonItem() With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Send" & vbNewLine & "Message",
            .LargeGlyph = New Bitmap("Images\custom mail 2.png")
        }
        AddHandler RepSendMessage.ItemClick, AddressOf RepSendMessage_ItemClick

        Dim RepSendEmail As New BarSubItem() With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
            .Caption = "Mail",
            .LargeGlyph = New Bitmap("Images\CheckNames.png")
        }

        ' With AllowHtmlText, the size, br and color tags in the caption render as formatting,
        ' giving a larger title above a grey second line.
        Dim RepNotifyEmailOnlyReceipt As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {
            .AllowHtmlText = DefaultBoolean.True,
            .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        }
        AddHandler RepNotifyEmailOnlyReceipt.ItemClick, AddressOf RepNotifyEmailOnlyReceipt_ItemClick


        Dim RepNotifyEmailBothMessageAndReceipt As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {
            .AllowHtmlText = DefaultBoolean.True,
            .Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        }
        AddHandler RepNotifyEmailBothMessageAndReceipt.ItemClick, AddressOf RepNotifyEmailBothMessageAndReceipt_ItemClick

        ' NoWrap keeps each two-line HTML caption on its own lines inside the menu, so the menu
        ' widens instead of wrapping the text further.
        RepNotifyEmailOnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        RepNotifyEmailBothMessageAndReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        Dim RepNotifyGroup As RibbonPageGroup = New RibbonPageGroup("Notify")
        ' Notify is the only group with its caption button shown, so it is the only one whose
        ' CaptionButtonClick opens the settings popup.
        RepNotifyGroup.ShowCaptionButton = True
        RepNotifyGroup.AllowTextClipping = False
        AddHandler RepNotifyGroup.CaptionButtonClick, AddressOf RepNotifyGroup_CaptionButtonClick


        ' Only the message-and-receipt item is placed in the Mail sub-menu, so it is the entry the
        ' user reaches from the Notify group.
        RepSendEmail.AddItems(New BarButtonItem() {RepNotifyEmailBothMessageAndReceipt})
        RepNotifyGroup.ItemLinks.AddRange(New BarItem() {RepSendEmail})

        ' The group order in this array is the order in which the groups appear on the page.
        ReportPage.Groups.AddRange(New RibbonPageGroup() {RepActionGroup, RepRefreshGroup, RepDataGroup, ViewGroup, RepAdditionalGroup, RepNotifyGroup})
        ' The category goes onto the ribbon only after the page is fully filled, and SelectedPage
        ' then switches to the new page.
        Startup.RibbonControl1.PageCategories.Add(ReportCategory)
        Startup.RibbonControl1.SelectedPage = ReportPage
    End Sub

    ''' <summary>
    ''' Runs one output action for the focused grid row. Item_Code only gates the action: the report
    ''' itself takes the company code and the two dates, not the item. A missing cell value converts
    ''' to 0 and leads to the message below, while a value that cannot convert throws and ends up in
    ''' the Catch.
    ''' </summary>
    Public Function Reporting(ByVal Mode As LanroVel.Reporting)
        Try
            Dim Item_Code As Integer = 0
            Item_Code = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Item_Code")
            If Item_Code > 0 Then
                ' The wait indicator is started only once a valid row is known, so the message
                ' path never shows it.
                GlobalModule.WaitStart()
                Dim Xreport As XtraReport
                If Mode <> LanroVel.Reporting.SMS Then
                    Xreport = New Rpt_PurchaseItemWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                GlobalModule.WaitStop()
                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim print As ReportPrintTool = New ReportPrintTool(Xreport)
                        GlobalModule.WaitStop()
                        print.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim Preview As ReportPrintTool = New ReportPrintTool(Xreport)
                        GlobalModule.WaitStop()
                        Preview.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory, not to disk. Seek rewinds the stream
                        ' because ExportToPdf leaves the position at the end, and a reader
                        ' starting there would get no bytes. The stream is handed to the child
                        ' form and is not disposed here.
                        Dim streamPDF As New System.IO.MemoryStream()
                        Xreport.ExportToPdf(streamPDF)
                        streamPDF.Seek(0, System.IO.SeekOrigin.Begin)
                        GlobalModule.Child(New frmPurchaseItemwiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, streamPDF), False)
                    Case LanroVel.Reporting.CSV
                        ' The mode name doubles as the file extension passed to SaveFile. The
                        ' default name is Now.ToShortDateString followed directly by the mode name
                        ' with no separator, so its form depends on the machine's date settings.
                        Dim Ext As String = LanroVel.Reporting.CSV.ToString()
                        Dim CsvLoc = GlobalModule.SaveFile(Ext, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString())
                        Xreport.ExportToCsv(CsvLoc)
                        GlobalModule.alert(Me.FindForm, Mode.ToString() & " Exported !", Mode.ToString() & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString().ToUpper & "?") Then
                            ' The folder path is started as the program and the file name is
                            ' passed as its argument.
                            Process.Start(IO.Path.GetDirectoryName(CsvLoc), IO.Path.GetFileName(CsvLoc))
                        End If

                    ' Same flow as the CSV case: save to the chosen path, show an alert, then
                    ' offer to open the location.
                    Case LanroVel.Reporting.IMAGE
                        Dim Ext As String = LanroVel.Reporting.IMAGE.ToString()
                        Dim ImageLoc = GlobalModule.SaveFile(Ext, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString())
                        Xreport.ExportToImage(ImageLoc)
                        GlobalModule.alert(Me.FindForm, Mode.ToString() & " Exported !", Mode.ToString() & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString().ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(ImageLoc), IO.Path.GetFileName(ImageLoc))
                        End If

                    Case LanroVel.Reporting.PDF
                        Dim Ext As String = LanroVel.Reporting.PDF.ToString()
                        Dim PdfLoc = GlobalModule.SaveFile(Ext, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString())
                        Xreport.ExportToPdf(PdfLoc)
                        GlobalModule.alert(Me.FindForm, Mode.ToString() & " Exported !", Mode.ToString() & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString().ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(PdfLoc), IO.Path.GetFileName(PdfLoc))
                        End If

                    Case LanroVel.Reporting.WEBPAGE
                        Dim Ext As String = LanroVel.Reporting.WEBPAGE.ToString()
                        Dim HtmlLoc = GlobalModule.SaveFile(Ext, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString())
                        Xreport.ExportToHtml(HtmlLoc)
                        GlobalModule.alert(Me.FindForm, Mode.ToString() & " Exported !", Mode.ToString() & " has been saved succesfully to the location.")
                        If GlobalModule.Question("Do you want to Open location of just now saved " & Mode.ToString().ToUpper & "?") Then
                            Process.Start(IO.Path.GetDirectoryName(HtmlLoc), IO.Path.GetFileName(HtmlLoc))
                        End If

                End Select
            Else
                GlobalModule.Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Stops the wait indicator here as well, so an exception thrown while the report is
            ' being built does not leave it on screen.
            GlobalModule.WaitStop()
            Dim logFile As String = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            ' The entry is labelled "Sale Invoice" and holds the full exception text, followed by
            ' the stack trace from its last "c" onward.
            IO.File.AppendAllText(logFile, System.Environment.NewLine & "Sale Invoice" & System.Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function


    ''' <summary>
    ''' Exports GridView1 as it is currently shown to an .xls file chosen by the user. Nothing
    ''' happens when the grid has no rows. The suggested name is the fixed prefix followed by
    ''' day_month_year and a 12-hour hour_minute, with no separator between year and hour.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim FileName As String
                FileName = "ExportToPurchaseItemRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseItemRpt"
                SaveFileDialog1.FileName = "ExportToPurchaseItemRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                ' The file is written only when the dialog returns OK and a name is present. The
                ' open prompt is asked only after OK.
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' The user sees only ex.Message, while the log line below records the message plus the
            ' tail of the stack trace.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(logFile, System.Environment.NewLine & "Export To " & System.Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Loads the grid's data for the current company and date range. The connection string is
    ''' rebuilt on every call, with the XpoProvider key that DevExpress data access uses to pick SQL
    ''' Server put in front of the saved settings string. Parameters are set by position, so slot 0
    ''' must stay the company, slot 1 the start date and slot 2 the end date, in line with the
    ''' query's parameter order.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query on the calling thread, which is the UI thread on every path shown
        ' here, so the screen waits until the data is loaded.
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Task.Run is not awaited, so Load returns before the ribbon page exists or any data is
    ''' loaded.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' All the work is marshalled back to the UI thread with Invoke, so the pool thread
            ' only waits. This Try covers only starting the task. Errors inside the delegate are
            ' logged by its own Catch and never reach this Catch.
            Dim bgTask As Task = Task.Run(Sub()
                                              Me.Invoke(Sub()
                                                            Try
                                                                ' Both edits get today's date at midnight, so the
                                                                ' first fill passes the same value as start and end.
                                                                ' The dates are set before refresh because refresh
                                                                ' reads them.
                                                                DateEdit2.DateTime = Now.Date
                                                                DateEdit1.DateTime = Now.Date
                                                                CreateOwnPage({"PurchaseItemWiseReport", "ctrPurchaseItemReport"}, Color.FromArgb(146, 200, 152), {"Purchase Item Wise Report", "pagesforPurchaseItemReport"})
                                                                refresh()
                                                            Catch ex As Exception
                                                                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "PURCHASE ITEM WISE REPORT LOAD" & System.Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                            Finally
                                                                ' Runs whether building the page and loading the
                                                                ' data succeeded or failed, so the startup animation
                                                                ' always ends.
                                                                GlobalModule.StopAnimation()
                                                            End Try
                                                        End Sub)
                                          End Sub)
        Catch ex As Exception
            Dim logFile As String = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(logFile, System.Environment.NewLine & "PURCHASE ITEM WISE REPORT LOAD" & System.Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search button: reloads the data with whatever dates are currently in the edits.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim logFile As String = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(logFile, System.Environment.NewLine & "PURCHASE ITEM WISE REPORT SEARCH" & System.Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Prints the grid itself, not the Rpt_PurchaseItemWise report that Reporting builds.
    ''' </summary>
    Private Sub RepQuickPrint_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    ''' <summary>
    ''' Main-part click of the Report split button: opens the grid's print preview, not the
    ''' report's.
    ''' </summary>
    Private Sub RepQuicKExportTo_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub RepsendQuickPrint_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub RepRefresh_ItemClick(sender As Object, e As ItemClickEventArgs)
        refresh()
    End Sub
    Private Sub RepExportExcel_ItemClick(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub
    ''' <summary>
    ''' Clearing sorting changes only the grid view. The refresh that follows reloads the rows from
    ''' the database.
    ''' </summary>
    Private Sub RepSortClear_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub RepGroupClear_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    ''' <summary>
    ''' An empty ActiveFilterString removes every filter condition on the view before the data is
    ''' reloaded.
    ''' </summary>
    Private Sub RepFilterClear_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    ''' <summary>
    ''' Passes the SMS mode, for which Reporting skips building the report.
    ''' </summary>
    Private Sub RepSendMessage_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.SMS)
    End Sub
    Private Sub RepNotifyEmailOnlyReceipt_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT)
    End Sub

    ''' <summary>
    ''' The only Reporting mode wired to a visible ribbon item; it goes through the in-memory PDF
    ''' path.
    ''' </summary>
    Private Sub RepNotifyEmailBothMessageAndReceipt_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
    ''' <summary>
    ''' Shared, so one popup is kept for every instance of this control once it has been built.
    ''' </summary>
    Private Shared NotifyPopup As PopupMenu
    ''' <summary>
    ''' Shared, because it uses only Startup and global members. The popup and its items are built
    ''' on the first click and shown at the mouse position on every click.
    ''' </summary>
    Private Shared Sub RepNotifyGroup_CaptionButtonClick(sender As Object, e As Ribbon.RibbonPageGroupEventArgs)
        ' After the first click the cached popup is shown again, so the items and handlers below
        ' are created only once.
        If NotifyPopup IsNot Nothing Then
            NotifyPopup.ShowPopup(Control.MousePosition)
            Return
        End If
        Dim popupSubMenu As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim MailSetting As New BarButtonItem
        MailSetting.AllowStubGlyph = DefaultBoolean.True
        MailSetting.Caption = "Mail Setting"
        Dim SmsSetting As New BarButtonItem
        SmsSetting.AllowStubGlyph = DefaultBoolean.True
        SmsSetting.Caption = "SMS Setting"
        AddHandler SmsSetting.ItemClick, AddressOf SmsSetting_ItemClick
        AddHandler MailSetting.ItemClick, AddressOf MailSetting_ItemClick
        popupSubMenu.AddItem(MailSetting)
        popupSubMenu.AddItem(SmsSetting)
        ' The popup is stored before it is shown, so every later click takes the early-return path
        ' above.
        NotifyPopup = popupSubMenu
        popupSubMenu.ShowPopup(Control.MousePosition)
    End Sub
    ''' <summary>
    ''' Shared like the caption handler that wires it. It only passes the click on to RibbonClass.
    ''' </summary>
    Private Shared Sub SmsSetting_ItemClick(sender As Object, e As ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()
    End Sub

    ''' <summary>
    ''' Opens Email_Manager through GlobalModule.Child with the same False argument used for the
    ''' mail form in Reporting.
    ''' </summary>
    Private Shared Sub MailSetting_ItemClick(sender As Object, e As ItemClickEventArgs)
        GlobalModule.Child(Email_Manager, False)
    End Sub
End Class
