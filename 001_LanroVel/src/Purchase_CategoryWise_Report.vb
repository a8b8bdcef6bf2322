' Shows purchase totals by category for the current company over a date range chosen with two date
' editors, and adds a custom page to the shared ribbon on Startup to act on the grid. When the
' form loads it sets both dates to today, builds the ribbon category and page, and fills the SQL
' data source. The ribbon buttons go either to GridView1 directly (print, preview, Excel export,
' clearing sorts, groups and filters, view options) or to Reporting, which builds a report from
' the company code and the two dates. refresh reads the date editors into the query parameters, so
' the dates must be set before it runs, as the load handler does.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.IO

''' <summary>
''' The grid, date editors, data source, save dialog and image collection used below are members of
''' this form.
''' </summary>
Public Class Purchase_CategoryWise_Report
    '' https://www.devexpress.com/Support/Center/p/B276805
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()


        ' Both arrays hold the caption at index 0 and the name at index 1. An array shorter than
        ' two elements throws here. From the load handler, the category caption is
        ' "PurchaseCategoryWiseReport" and its name is "ctrPurchaseCatReport".
        Dim MyCategory As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        MyCategory.AutoStretchPageHeaders = True
        MyCategory.Name = CategoryCaptionAndName(1)

        Dim MyPage As RibbonPage = New RibbonPage(PageCaptionAndName(0))
        MyPage.Name = PageCaptionAndName(1)

        ' Categories are matched by Name only. Opening the screen again removes the category left
        ' by the previous run before the new one is added, so the ribbon does not show two copies.
        ' Exit For stops the loop right after the removal, so iteration does not continue over a
        ' collection that has just changed.
        For Each item As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If item.Name = MyCategory.Name Then

                Startup.RibbonControl1.PageCategories.Remove(item)
                Startup.RibbonControl1.Pages.Remove(MyPage)
                Exit For
            End If
        Next

        MyCategory.Pages.Add(MyPage)


        Dim btnQuickPrint As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyph files are loaded from the relative "Images" folder. If a file is missing, New
        ' Bitmap throws and the rest of the ribbon is not built; the load handler's inner Catch
        ' logs the error.
        btnQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnQuickPrint.ItemClick, Sub() GridView1.Print()
        Dim ExportTo As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim btnXpsPrintInpage As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        btnXpsPrintInpage.AllowStubGlyph = DefaultBoolean.[True]
        btnXpsPrintInpage.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' A DropDown-style button with ActAsDropDown off splits its click: the main part runs the
        ' print preview handler below, and the arrow opens the popup assigned in DropDownControl.
        Dim barButtonItem16 As BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        barButtonItem16.Caption = "Report"
        barButtonItem16.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barButtonItem16.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        barButtonItem16.ButtonStyle = BarButtonStyle.DropDown
        barButtonItem16.ActAsDropDown = False

        AddHandler barButtonItem16.ItemClick, Sub() GridView1.ShowPrintPreview()

        Dim ReportPopup As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)


        ' This is the entry in the Report button's drop-down. It prints the grid directly, without
        ' the preview that the main part of the button shows.
        Dim QuickPrint As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler QuickPrint.ItemClick, Sub() GridView1.Print()
        Dim ExportToMenu As DevExpress.XtraBars.BarSubItem = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToMenu.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim BarButton As BarButtonItem = New BarButtonItem()
        BarButton.Caption = "PDF"
        BarButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButton.AllowStubGlyph = DefaultBoolean.[True]
        ExportToMenu.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButton})
        ReportPopup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrint})
        barButtonItem16.DropDownControl = ReportPopup

        ExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnXpsPrintInpage})
        ' The Action group contains only the Report split button. Its drop-down supplies Quick
        ' Print.
        Dim pg As RibbonPageGroup = New RibbonPageGroup("Action")
        pg.ShowCaptionButton = False
        pg.AllowTextClipping = False
        pg.ItemLinks.AddRange(New BarItem() {barButtonItem16})

        Dim btnReports As BarButtonItem = New BarButtonItem()
        btnReports.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnReports.Caption = "Refresh"
        btnReports.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim pgReports_pg As RibbonPageGroup = New RibbonPageGroup("Refresh")
        pgReports_pg.ShowCaptionButton = False
        pgReports_pg.AllowTextClipping = False
        pgReports_pg.ItemLinks.AddRange(New BarItem() {btnReports})

        ' Reloads the data with the company code and dates currently held by the form.
        AddHandler btnReports.ItemClick, Sub() refresh()

        Dim pgExport As RibbonPageGroup = New RibbonPageGroup("Export To Excel")
        pgExport.ShowCaptionButton = False
        pgExport.AllowTextClipping = False
        Dim btnExportToExcel As BarButtonItem = New BarButtonItem()

        With btnExportToExcel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        ' Exports the grid's current rows to an Excel file chosen by the user.
        AddHandler btnExportToExcel.ItemClick, Sub() ExporttoItem()

        pgExport.ItemLinks.AddRange(New BarItem() {btnExportToExcel})

        Dim ClearSorting As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")

        ClearSorting.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ClearSorting.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' After the sort is cleared, the data is refilled from the database as well.
        AddHandler ClearSorting.ItemClick, Sub()
                                               GridView1.ClearSorting()
                                               refresh()
                                           End Sub

        Dim ClearGrouping As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")

        ClearGrouping.Glyph = ImageCollection1.Images("GroupItems.png")
        ClearGrouping.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler ClearGrouping.ItemClick, Sub()
                                                GridView1.ClearGrouping()
                                                refresh()
                                            End Sub

        Dim ClearFilter As BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")

        ClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' An empty filter string removes every active filter criterion from the view. The data is
        ' then refilled.
        AddHandler ClearFilter.ItemClick, Sub()
                                              GridView1.ActiveFilterString = ""
                                              refresh()
                                          End Sub

        Dim pgAdditional As RibbonPageGroup = New RibbonPageGroup("Additional")
        pgAdditional.ShowCaptionButton = False
        pgAdditional.AllowTextClipping = False
        pgAdditional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGrouping, ClearSorting, ClearFilter})

        Dim beiShowFixedGroup As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem()
        ' The check box starts checked (True). The grid options it drives are set only when the
        ' value changes, not here.
        beiShowFixedGroup.EditValue = True
        beiShowFixedGroup.EditWidth = 110
        beiShowFixedGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim checkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        checkEdit1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        checkEdit1.Caption = "Fixed Group Top"
        checkEdit1.AllowFocused = False
        beiShowFixedGroup.Edit = checkEdit1

        Dim barCheckFixedGroup As DevExpress.XtraBars.BarEditItem = beiShowFixedGroup
        barCheckFixedGroup.Edit.Appearance.BackColor = Color.Transparent

        AddHandler barCheckFixedGroup.Edit.EditValueChanged, Sub()
                                                                 ' The handler reads the bar item's EditValue. When
                                                                 ' that value is False, fixed groups are turned on;
                                                                 ' for any other value they are turned off. The grid
                                                                 ' setting is therefore always the opposite of the
                                                                 ' value read here.
                                                                 If barCheckFixedGroup.EditValue = False Then
                                                                     GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[True]
                                                                 Else
                                                                     GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.[False]
                                                                 End If
                                                             End Sub

        Dim biShowFooter As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem()
        ' Footer toggle. It starts as True and uses the same inverted mapping as the fixed-group
        ' toggle.
        biShowFooter.EditValue = True
        biShowFooter.EditWidth = 110
        biShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim cbFixedFooter As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        cbFixedFooter.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        cbFixedFooter.Caption = "Show Footer"
        cbFixedFooter.AllowFocused = False
        biShowFooter.Edit = cbFixedFooter


        Dim bbiShowFooter As DevExpress.XtraBars.BarEditItem = biShowFooter
        bbiShowFooter.Edit.Appearance.BackColor = Color.Transparent

        AddHandler bbiShowFooter.Edit.EditValueChanged, Sub()
                                                            ' When EditValue reads False, the footer is shown;
                                                            ' otherwise it is hidden.
                                                            If bbiShowFooter.EditValue = False Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub

        ' Pixel (smooth) scrolling toggle. It follows the same inverted pattern as the footer and
        ' fixed-group toggles.
        Dim beiSmoothScrolling As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem()
        beiSmoothScrolling.EditValue = True
        beiSmoothScrolling.EditWidth = 110
        beiSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim checkEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        checkEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        checkEdit2.Caption = "Smooth Scrolling"
        checkEdit2.AllowFocused = False
        beiSmoothScrolling.Edit = checkEdit2
        Dim barSmoothScrolling As DevExpress.XtraBars.BarEditItem = beiSmoothScrolling
        barSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent

        AddHandler barSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                 If barSmoothScrolling.EditValue = False Then
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[True]
                                                                 Else
                                                                     GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.[False]
                                                                 End If
                                                             End Sub

        Dim pgView As RibbonPageGroup = New RibbonPageGroup("View")
        pgView.ShowCaptionButton = False
        pgView.AllowTextClipping = False


        ' The order of this array sets the left-to-right order of the check boxes in the View
        ' group.
        pgView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bbiShowFooter, barCheckFixedGroup, barSmoothScrolling})

        Dim SendMessage As BarButtonItem = New BarButtonItem()
        SendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SendMessage.Caption = "Send" & vbNewLine & "Message"
        SendMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler SendMessage.ItemClick, Sub() Reporting(LanroVel.Reporting.SMS)

        Dim SendMail As BarSubItem = New BarSubItem()
        SendMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SendMail.Caption = "Mail"
        SendMail.LargeGlyph = New Bitmap("Images\CheckNames.png")

        Dim SendOnlyReceiptToMail As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        ' AllowHtmlText must be on for the size and color tags in the caption to render as
        ' formatting instead of literal text.
        SendOnlyReceiptToMail.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        SendOnlyReceiptToMail.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")

        AddHandler SendOnlyReceiptToMail.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT)
        Dim SendReceiptWithMessageToMail As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        SendReceiptWithMessageToMail.AllowHtmlText = DevExpress.Utils.DefaultBoolean.[True]
        SendReceiptWithMessageToMail.Glyph = New Bitmap("Images\MailMergeStartLabels.png")

        AddHandler SendReceiptWithMessageToMail.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

        ' NoWrap keeps each line of the two-line HTML captions from wrapping in the drop-down
        ' menu.
        SendOnlyReceiptToMail.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        SendReceiptWithMessageToMail.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Dim pgNotify As RibbonPageGroup = New RibbonPageGroup("Notify")
        ' Notify is the only group with a caption button. Clicking it opens the settings popup
        ' built just below.
        pgNotify.ShowCaptionButton = True
        pgNotify.AllowTextClipping = False
        ' The popup is built once here and shown at the mouse position on every caption button
        ' click.
        Dim SettingPopup As DevExpress.XtraBars.PopupMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim MailSetting As BarButtonItem = New BarButtonItem()
        MailSetting.AllowStubGlyph = DefaultBoolean.[True]
        MailSetting.Caption = "Mail Setting"
        Dim SmsSetting As BarButtonItem = New BarButtonItem()
        SmsSetting.AllowStubGlyph = DefaultBoolean.[True]
        SmsSetting.Caption = "SMS Setting"
        AddHandler SmsSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        ' Opens Email_Manager through the Child helper. SMS settings go through
        ' RibbonClass.SMSMMANAGER instead.
        AddHandler MailSetting.ItemClick, Sub() Child(Email_Manager, False)
        SettingPopup.AddItem(MailSetting)
        SettingPopup.AddItem(SmsSetting)
        AddHandler pgNotify.CaptionButtonClick, Sub()
                                                    SettingPopup.ShowPopup(Control.MousePosition)
                                                End Sub

        ' The Mail sub-item holds the receipt-with-message entry. Clicking it calls Reporting in
        ' MAIL_RECEIPT_ALSO_MESSAGE mode.
        SendMail.AddItems(New DevExpress.XtraBars.BarButtonItem() {SendReceiptWithMessageToMail})
        pgNotify.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {SendMail})

        ' The order of this array is the order in which the groups appear on the page.
        MyPage.Groups.AddRange(New RibbonPageGroup() {pg, pgReports_pg, pgExport, pgView, pgAdditional, pgNotify})
        '---- Home Group Item---------- '
        Startup.RibbonControl1.PageCategories.Add(MyCategory)
        ' The page is selected only after its category has been added to the ribbon, so the new
        ' page opens in front.
        Startup.RibbonControl1.SelectedPage = MyPage
    End Sub
    Private Sub ExporttoItem()
        Try
            ' With zero rows the method returns silently, with no dialog and no message.
            If GridView1.RowCount > 0 Then
                Dim ReportName As String = "ExportToPurachaseCatRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurachaseCatRpt"
                ' The default name is the report name followed by the time in "dd_MM_yyyyhh_mm"
                ' format. There is no separator between the year and the hour, and hh is a 12-hour
                ' clock, so a morning and an afternoon export at the same clock time get the same
                ' default name.
                SaveFileDialog1.FileName = "ExportToPurachaseCatRpt" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the older binary Excel format, which matches the
                        ' ".xls" filter set above.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' The open prompt appears only after a file has been saved. Process.Start
                    ' opens the file with the application associated with its extension.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure in the dialog, the export or the open step is shown to the user and
            ' appended to Setting\log.txt under the application's startup folder.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Export To Purchase " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Public Function Reporting(ByVal Mode As LanroVel.Reporting) As Object
        Try
            Dim groupName As String = ""
            ' The value comes from the focused row's "Group Name" column. It is used only as a
            ' guard; the report itself gets just the company code and the two dates.
            groupName = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")
            ' In VB a Nothing string compares equal to "". So a missing focused row or an empty
            ' group name both show the message and return Nothing.
            If groupName = "" Then
                Msg("Please select one row after do action")
                Exit Function
            End If
            WaitStart()
            Dim xrRpt As XtraReport
            ' SMS mode builds no report, so xrRpt stays Nothing. Every other mode builds the
            ' report over the range in DateEdit1 to DateEdit2 for _CompanyCode.
            If Not Mode = LanroVel.Reporting.SMS Then
                xrRpt = New Rpt_PurchaseCatgoryWise(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
            End If
            ' The wait indicator covers building the report only, not the dialogs below.
            WaitStop()
            Select Case Mode
                Case LanroVel.Reporting.QUICKPRINT
                    ' ReportPrintTool.Print sends the report to the default printer without
                    ' showing a print dialog.
                    Dim printTool As ReportPrintTool = New ReportPrintTool(xrRpt)
                    WaitStop()
                    printTool.Print()
                Case LanroVel.Reporting.PRINTSHOW
                    Dim printTool As ReportPrintTool = New ReportPrintTool(xrRpt)
                    WaitStop()
                    ' Shows a modal preview dialog, where the user can print or export the report.
                    printTool.ShowPreviewDialog()
                Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                    Dim pdfStream As MemoryStream = New MemoryStream()
                    ' The PDF is rendered into memory instead of a file. Seeking back to position
                    ' 0 makes whoever reads the stream start at the first byte, not at the end
                    ' where the export left it.
                    xrRpt.ExportToPdf(pdfStream)
                    pdfStream.Seek(0, SeekOrigin.Begin)
                    ' The stream is not disposed here. It is handed, together with the company
                    ' code, the dates and NotifyMode.Email, to a new frmPurchaseCategorywiseReport
                    ' that is opened through Child.
                    Child(New frmPurchaseCategorywiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, pdfStream), False)
                Case LanroVel.Reporting.CSV
                    ' SaveFile gets the mode name and a default file name made from the short date
                    ' string followed by the mode name. The returned path is the target of the
                    ' export.
                    Dim filen = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                    xrRpt.ExportToCsv(filen)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper & "?") = True Then
                        ' Starts the saved file's folder, with the file name as the argument, so
                        ' that the export location opens.
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(filen), Path.GetFileName(filen))
                    End If
                Case LanroVel.Reporting.IMAGE
                    Dim filen = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                    ' Same flow as the CSV case, using the report's image export.
                    xrRpt.ExportToImage(filen)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper & "?") = True Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(filen), Path.GetFileName(filen))
                    End If
                Case LanroVel.Reporting.PDF
                    Dim filen = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                    ' Same flow as the CSV case, but writes a PDF file to disk instead of the
                    ' in-memory stream used for mail.
                    xrRpt.ExportToPdf(filen)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper & "?") = True Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(filen), Path.GetFileName(filen))
                    End If
                Case LanroVel.Reporting.WEBPAGE
                    Dim filen = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                    ' Same flow as the CSV case, using the report's HTML export.
                    xrRpt.ExportToHtml(filen)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper & "?") = True Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(filen), Path.GetFileName(filen))
                    End If
                ' MAIL_RECEIPT and SMS do nothing in this Select after the focused-row check has
                ' passed.
                Case LanroVel.Reporting.MAIL_RECEIPT
                Case LanroVel.Reporting.SMS
            End Select
        Catch ex As Exception
            ' Closes the wait indicator in case the failure happened between WaitStart and
            ' WaitStop, so it does not stay on screen. The error is logged only, with no message
            ' shown.
            WaitStop()
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Purchase Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
    Sub refresh()
        ' The data source connection is rebuilt on every refresh from the application setting,
        ' with the XPO provider prefix added in front.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Query parameters are set by position: 0 is the company code, 1 is the start date and 2
        ' is the end date. The order must match the parameter order of the data source's first
        ' query.
        CType(SqlDataSource1.Queries(0).Parameters(0), DevExpress.DataAccess.DataSourceParameterBase).Value = GlobalModule._CompanyCode
        CType(SqlDataSource1.Queries(0).Parameters(1), DevExpress.DataAccess.DataSourceParameterBase).Value = DateEdit1.DateTime
        CType(SqlDataSource1.Queries(0).Parameters(2), DevExpress.DataAccess.DataSourceParameterBase).Value = DateEdit2.DateTime
        ' Fill runs the query again with the values just assigned. The grid shows the new rows
        ' through its binding to the data source.
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The work is started on a task but is marshalled straight back to the UI thread by
            ' Me.Invoke, so all the setup runs on the UI thread after the Load handler has
            ' returned. The outer Catch sees only failures in starting the task; errors during
            ' setup are caught by the inner Try.
            Task.Run(Sub()

                         Me.Invoke(Sub()
                                       Try
                                           DateEdit2.DateTime = Now.Date
                                           ' Both editors get today's date at midnight. The first
                                           ' refresh therefore asks for a range whose start and
                                           ' end are both today at 00:00.
                                           DateEdit1.DateTime = Now.Date
                                           ' Each array passes a caption and then a name. The
                                           ' category gets a green color given by RGB 146, 200,
                                           ' 152.
                                           CreateOwnPage(New String(1) {"PurchaseCategoryWiseReport", "ctrPurchaseCatReport"}, Color.FromArgb(146, 200, 152), New String(1) {"Purchase Category Wise Report", "pagesforPurchaseCatReport"})
                                           refresh()
                                       Catch ex As Exception
                                           File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "PURCHASE CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                       Finally
                                           ' StopAnimation runs whether setup succeeded or failed,
                                           ' so the loading animation is always stopped.
                                           StopAnimation()
                                       End Try
                                   End Sub)

                     End Sub)
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "PURCHASE CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            ' Search reloads the data with the dates currently in the editors. Errors are written
            ' to the log only; no message is shown.
            refresh()
        Catch ex As Exception
            Dim logFile As String = Application.StartupPath + "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "PURCHASE CATEGORY WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
