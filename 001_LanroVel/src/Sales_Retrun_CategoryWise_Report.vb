' Builds a contextual ribbon page for a category-wise sales return report form and drives the grid
' and the printed report behind it. Loading sets both date editors to today, builds the ribbon
' page through CreateOwnPage, then calls refresh, which fills SqlDataSource1 from the company code
' and the two dates. Ribbon buttons either act on GridView1 directly (print, preview, Excel
' export, clearing sort, group and filter) or go through Reporting, which builds an
' Rpt_SaleReturn_CategoryWise report for the same company and dates. Failures in load, search,
' export and reporting are appended to log.txt in the Setting folder under the startup path.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO

''' <summary>
''' Holds no fields of its own. The ribbon items built below are locals, reachable afterwards only
''' through the shared Startup ribbon and the handlers that capture them.
''' </summary>
Public Class Sales_Retrun_CategoryWise_Report
    ''' <summary>
    ''' Each array argument carries a caption at index 0 and a control name at index 1. The name in
    ''' CategoryCaptionAndName is what finds and replaces an earlier copy of the category in the
    ''' ribbon.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        GlobalModule.HideAllHeader()
        ' The third constructor argument is the category's Visible flag, so the category shows as
        ' soon as it is added to the ribbon.
        Dim Categories = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Categories.AutoStretchPageHeaders = True
        Categories.Name = CategoryCaptionAndName(1)
        Dim rp = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        rp.Name = PageCaptionAndName(1)
        ' If the ribbon already holds a category with this name, for example when the form is
        ' opened a second time, that category is removed so only one copy remains. Leaving the
        ' loop right after the removal stops the For Each from going on over a collection it has
        ' just changed.
        For Each c As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If c.Name = Categories.Name Then
                Startup.RibbonControl1.PageCategories.Remove(c)
                Startup.RibbonControl1.Pages.Remove(rp)
                Exit For
            End If
        Next
        ' The page joins the category here. The category is added to the ribbon, and the page
        ' selected, only at the end of this method.
        Categories.Pages.Add(rp)

        '///////////BAR BUTTON AND SUB ITEM
        Dim BarSubItem1, BarSubItem2, PopExport As DevExpress.XtraBars.BarSubItem
        Dim PopupMenu1 As DevExpress.XtraBars.PopupMenu
        Dim BarButtonItem1, BarButtonItem2, BarButtonItem3, BarButtonItem4, BarButtonItem5, BarButtonItem6, BarButtonItem7, BarButtonItem17, BarButtonItem8, BarButtonItem12, BarButtonItem9, BarButtonItem10, BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
        Dim RibbonPage6EditItem1, RibbonPage6EditItem2, RibbonPage6EditItem3 As DevExpress.XtraBars.BarEditItem

        'Quick Print----With Help Of Sub
        BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' GetNewItemId hands out the next free id from the ribbon's bar manager, so each item
        ' built here gets an id distinct from the others in that manager.
        BarButtonItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyph files are read from the Images folder relative to the current directory. A missing
        ' file makes the Bitmap constructor throw, which ends CreateOwnPage and is logged by the
        ' load handler's catch.
        BarButtonItem1.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        ' The click handlers are lambdas that capture this form through GridView1 and refresh, so
        ' the ribbon items keep the form reachable for as long as they stay in the ribbon.
        AddHandler BarButtonItem1.ItemClick, Sub() GridView1.Print()

        'Export---with help of Sub
        PopExport = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        PopExport.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")

        'PDF with help of Sub
        BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        BarButtonItem12.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarButtonItem12.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        'REPORT
        BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem17.Caption = "Report"
        BarButtonItem17.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem17.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown False, clicking the button body raises ItemClick,
        ' which opens the print preview below. The arrow opens DropDownControl, the popup menu
        ' assigned further down.
        BarButtonItem17.ButtonStyle = BarButtonStyle.DropDown
        BarButtonItem17.ActAsDropDown = False


        AddHandler BarButtonItem17.ItemClick, Sub() GridView1.ShowPrintPreview()


        'POPUP MENU

        PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        'Quick Print----With Help Of Sub
        BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        BarButtonItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem2.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
        AddHandler BarButtonItem2.ItemClick, Sub() GridView1.Print()


        'Export---with help of Sub
        BarSubItem2 = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarSubItem2.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")

        'PDF with help of Sub
        BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem6.Caption = "PDF"
        BarButtonItem6.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem6.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarSubItem2.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem6})
        ' The Report button's drop-down lists the Quick Print item only. Choosing it prints
        ' GridView1 at once, with no preview.
        PopupMenu1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem2})
        BarButtonItem17.DropDownControl = PopupMenu1

        PopExport.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem12})

        ' Each ribbon group is built the same way: no caption button and no text clipping. It is
        ' then kept in its own variable, so R can be reused for the next group.
        Dim R As New Ribbon.RibbonPageGroup("Action")
        R.ShowCaptionButton = False
        R.AllowTextClipping = False
        Dim PgAction As Ribbon.RibbonPageGroup = R

        PgAction.ItemLinks.AddRange(New BarItem() {BarButtonItem17})

        'REFRESH BAR BUTTON
        BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        BarButtonItem7.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem7.Caption = "Refresh"
        BarButtonItem7.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")


        R = New Ribbon.RibbonPageGroup("Refresh")
        R.ShowCaptionButton = False
        R.AllowTextClipping = False
        Dim PgRefresh As Ribbon.RibbonPageGroup = R
        PgRefresh.ItemLinks.AddRange(New BarItem() {BarButtonItem7})

        ' Refresh re-runs the query with whatever dates the two editors hold at the moment of the
        ' click.
        AddHandler BarButtonItem7.ItemClick, Sub() refresh()

        'REPORT EXPORT TO EXCEL
        R = New Ribbon.RibbonPageGroup("Export To Excel")
        R.ShowCaptionButton = False
        R.AllowTextClipping = False
        Dim RpExportToExcel As Ribbon.RibbonPageGroup = R


        BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        With BarButtonItem8
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New System.Drawing.Bitmap("Images\ExportExcel.png")
        End With

        ' The export works from GridView1 and not from the printed report. The file therefore
        ' holds the rows as the grid currently sorts, groups and filters them.
        AddHandler BarButtonItem8.ItemClick, Sub() ExporttoItem()
        RpExportToExcel.ItemLinks.AddRange(New BarItem() {BarButtonItem8})

        'CLEAR SORT BAR BUTTON
        BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        BarButtonItem9.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BarButtonItem9.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Clearing sort, grouping or filter each also calls refresh, so the grid is refilled from
        ' the database after its view state is reset.
        AddHandler BarButtonItem9.ItemClick, Sub()
                                                 GridView1.ClearSorting()
                                                 refresh()
                                             End Sub

        'CLEAR GROUP BAR BUTTON
        BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BarButtonItem10.Glyph = ImageCollection1.Images("GroupItems.png")
        BarButtonItem10.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarButtonItem10.ItemClick, Sub()
                                                  GridView1.ClearGrouping()
                                                  refresh()
                                              End Sub

        'CLEAR FILTER
        BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BarButtonItem11.Glyph = ImageCollection1.Images("FilterClear.png")
        BarButtonItem11.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BarButtonItem11.ItemClick, Sub()
                                                  GridView1.ActiveFilterString = ""
                                                  refresh()
                                              End Sub

        R = New Ribbon.RibbonPageGroup("Additional")
        R.ShowCaptionButton = False
        R.AllowTextClipping = False
        Dim Additional As Ribbon.RibbonPageGroup = R

        Additional.ItemLinks.AddRange(New BarItem() {BarButtonItem10, BarButtonItem9, BarButtonItem11})

        'FIXED GROUP TOP
        RibbonPage6EditItem3 = New DevExpress.XtraBars.BarEditItem()
        RibbonPage6EditItem3.EditValue = True
        RibbonPage6EditItem3.EditWidth = 110
        RibbonPage6EditItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        With RibbonPage6EditItem3
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Caption = "Fixed Group Top"
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AllowFocused = False
        End With
        RibbonPage6EditItem3.Edit.Appearance.BackColor = Color.Transparent

        AddHandler RibbonPage6EditItem3.Edit.EditValueChanged, Sub()
                                                                   ' The handler reads the bar item's EditValue and
                                                                   ' maps a False reading to fixed groups on and any
                                                                   ' other reading to off. The footer and
                                                                   ' smooth-scrolling boxes below use the same mapping,
                                                                   ' so a change to one of these tests should be
                                                                   ' matched in the other two.
                                                                   If RibbonPage6EditItem3.EditValue = False Then
                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                   Else
                                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                   End If
                                                               End Sub


        'SHOW FOOTER
        RibbonPage6EditItem2 = New DevExpress.XtraBars.BarEditItem()
        ' Starts True as the designer sets ShowFooter True, so the box and the grid agree at load.
        RibbonPage6EditItem2.EditValue = True
        RibbonPage6EditItem2.EditWidth = 110
        RibbonPage6EditItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        With RibbonPage6EditItem2
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Caption = "Show Footer"
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AllowFocused = False
        End With
        RibbonPage6EditItem2.Edit.Appearance.BackColor = Color.Transparent
        AddHandler RibbonPage6EditItem2.Edit.EditValueChanged, Sub()
                                                                   If RibbonPage6EditItem2.EditValue = False Then
                                                                       GridView1.OptionsView.ShowFooter = True
                                                                   Else
                                                                       GridView1.OptionsView.ShowFooter = False
                                                                   End If
                                                               End Sub
        'SMOOTH SCROLLING-CHECKED
        RibbonPage6EditItem1 = New DevExpress.XtraBars.BarEditItem()
        RibbonPage6EditItem1.EditValue = True
        RibbonPage6EditItem1.EditWidth = 110
        RibbonPage6EditItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        With RibbonPage6EditItem1
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).Caption = "Smooth Scrolling"
            CType(.Edit, DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit).AllowFocused = False
        End With
        RibbonPage6EditItem1.Edit.Appearance.BackColor = Color.Transparent
        AddHandler RibbonPage6EditItem1.Edit.EditValueChanged, Sub()
                                                                   If RibbonPage6EditItem1.EditValue = False Then
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                   Else
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                   End If
                                                               End Sub

        R = New Ribbon.RibbonPageGroup("View")
        R.ShowCaptionButton = False
        R.AllowTextClipping = False
        Dim PgView As Ribbon.RibbonPageGroup = R

        PgView.ItemLinks.AddRange(New BarItem() {RibbonPage6EditItem2, RibbonPage6EditItem3, RibbonPage6EditItem1})

        'MESSAGE SENDING
        BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        BarButtonItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarButtonItem3.Caption = "Send" & vbCrLf & "Message"
        BarButtonItem3.LargeGlyph = New System.Drawing.Bitmap("Images\custom mail 2.png")

        ' Send Message calls Reporting in SMS mode, which builds no report.
        AddHandler BarButtonItem3.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.SMS)

        BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        BarSubItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarSubItem1.Caption = "Mail"
        BarSubItem1.LargeGlyph = New System.Drawing.Bitmap("Images\CheckNames.png")

        ' The caption uses DevExpress HTML-like tags: a larger first line, then a gray second line
        ' after the line break. The tags render only because AllowHtmlText is set True on the next
        ' line.
        BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        BarButtonItem4.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarButtonItem4.Glyph = New System.Drawing.Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler BarButtonItem4.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT)

        BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        BarButtonItem5.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarButtonItem5.Glyph = New System.Drawing.Bitmap("Images\MailMergeStartLabels.png")
        AddHandler BarButtonItem5.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)


        ' NoWrap keeps each two-line caption from being wrapped further inside the Mail menu.
        BarButtonItem4.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        BarButtonItem5.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        'Notify------Meaning that--Group CaptionButtonClick

        Dim PgNotify As New Ribbon.RibbonPageGroup("Notify")
        ' ShowCaptionButton True puts a small button in the group's caption. That button raises
        ' CaptionButtonClick, which opens the settings popup below.
        PgNotify.ShowCaptionButton = True
        PgNotify.AllowTextClipping = False

        ' The popup and its items are built once and shown at the mouse position on every click.
        Dim MailSettingItem, SmsSettingItem As DevExpress.XtraBars.BarButtonItem
        Dim MailPopup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        MailSettingItem = New DevExpress.XtraBars.BarButtonItem()
        MailSettingItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        MailSettingItem.Caption = "Mail Setting"
        SmsSettingItem = New DevExpress.XtraBars.BarButtonItem()
        SmsSettingItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        SmsSettingItem.Caption = "SMS Setting"
        AddHandler SmsSettingItem.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        AddHandler MailSettingItem.ItemClick, Sub() GlobalModule.Child(Email_Manager, False)
        MailPopup.AddItem(MailSettingItem)
        MailPopup.AddItem(SmsSettingItem)
        AddHandler PgNotify.CaptionButtonClick, Sub()
                                                    ' Control.MousePosition is in screen coordinates,
                                                    ' which is what ShowPopup takes, so the menu opens
                                                    ' at the pointer.
                                                    MailPopup.ShowPopup(Control.MousePosition)
                                                End Sub

        ' The Mail sub-menu lists only the Receipt With Message item, which leads to Reporting in
        ' MAIL_RECEIPT_ALSO_MESSAGE mode.
        BarSubItem1.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem5})

        PgNotify.ItemLinks.AddRange(New BarItem() {BarSubItem1})

        'All Groups added

        rp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {PgAction, PgRefresh, RpExportToExcel, PgView, Additional, PgNotify})

        ' The category is added to the ribbon only now, with its page and all six groups already
        ' in place. Setting SelectedPage to rp then brings the new page to the front.
        Startup.RibbonControl1.PageCategories.Add(Categories)
        Startup.RibbonControl1.SelectedPage = rp
    End Sub



    ''' <summary>
    ''' Exports GridView1 to an .xls file the user picks. Nothing happens when the grid has no rows
    ''' or the dialog is cancelled. Any exception is shown in a message box and appended to log.txt.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim rptName As String = "ExportToSaleCatRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleCatRpt"
                ' The default name is the prefix followed by day_month_year and then the 12-hour
                ' hour_minute. The format puts no separator between the year and the hour, and hh
                ' gives the same digits for a morning hour and the matching afternoon hour.
                SaveFileDialog1.FileName = "ExportToSaleCatgoryRpt" & System.DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' The question is asked once the dialog returns OK. Process.Start with a file
                    ' path opens the file in the program Windows associates with .xls.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log entry holds the message plus the stack trace, cut from its last letter c to
            ' its end.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "Export To " & System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Runs one reporting action on a report for the form's company and date range. The focused
    ''' row's Group Name cell must be non-empty, or only a prompt is shown. The group name is only
    ''' checked and not passed on, so the report always covers the whole date range. Errors are
    ''' logged to the file, not shown.
    ''' </summary>
    Public Function Reporting(ByVal Mode As LanroVel.Reporting)
        Try
            Dim groupName As String = ""
            groupName = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")
            If groupName <> "" Then


                GlobalModule.WaitStart()
                Dim Report As DevExpress.XtraReports.UI.XtraReport = Nothing
                ' SMS mode builds no report. Every other mode gets a new report for the company
                ' code and the two dates, read from the editors at this moment.
                If Mode <> LanroVel.Reporting.SMS Then Report = New Rpt_SaleReturn_CategoryWise(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                ' The wait indicator covers building the report only, not the dialogs below.
                GlobalModule.WaitStop()
                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim ReportTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        GlobalModule.WaitStop()
                        ReportTool.Print()

                    Case LanroVel.Reporting.PRINTSHOW
                        Dim ReportTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        GlobalModule.WaitStop()
                        ReportTool.ShowPreviewDialog()

                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim ms As New MemoryStream
                        ' The PDF is written into memory, and the stream is rewound to its start
                        ' so the receiving form reads it from the first byte. This method does not
                        ' close the stream after handing it over.
                        Report.ExportToPdf(ms)
                        ms.Seek(0, SeekOrigin.Begin)
                        GlobalModule.Child(New frmSalesReturnCategorywiseReport(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, ms), False)

                    Case LanroVel.Reporting.CSV
                        ' SaveFile gets the mode name and a default name, made of today's short
                        ' date followed by the mode name. The path it returns is used for the
                        ' export and for the open-location prompt.
                        Dim SFilename = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString + LanroVel.Reporting.CSV.ToString)
                        Report.ExportToCsv(SFilename)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            ' Starts the saved file's folder, with the file's name passed as the
                            ' argument.
                            Diagnostics.Process.Start(Path.GetDirectoryName(SFilename), Path.GetFileName(SFilename))
                        End If

                    Case LanroVel.Reporting.IMAGE
                        Dim SFilename = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString + LanroVel.Reporting.IMAGE.ToString)
                        Report.ExportToImage(SFilename)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Diagnostics.Process.Start(Path.GetDirectoryName(SFilename), Path.GetFileName(SFilename))
                        End If


                    Case LanroVel.Reporting.PDF
                        ' IMAGE, PDF and WEBPAGE follow the same steps as CSV; only the export
                        ' call differs.
                        Dim SFilename = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString + LanroVel.Reporting.PDF.ToString)
                        Report.ExportToPdf(SFilename)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Diagnostics.Process.Start(Path.GetDirectoryName(SFilename), Path.GetFileName(SFilename))
                        End If

                    Case LanroVel.Reporting.WEBPAGE
                        Dim SFilename = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString + LanroVel.Reporting.WEBPAGE.ToString)
                        Report.ExportToHtml(SFilename)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Diagnostics.Process.Start(Path.GetDirectoryName(SFilename), Path.GetFileName(SFilename))
                        End If
                    Case LanroVel.Reporting.MAIL_RECEIPT

                    Case LanroVel.Reporting.SMS

                    Case Else
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            GlobalModule.WaitStop()
            ' WaitStop is called again so that an exception thrown while the report was being
            ' built does not leave the wait indicator on screen.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "Sale Invoice" & System.Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Sets the query's three parameters by position (company, then start date, then end date) and
    ''' fills SqlDataSource1. This order must match the parameter order of the query itself. Nothing
    ''' is caught here: the load and search handlers log failures from it.
    ''' </summary>
    Public Sub refresh()
        ' The connection string is rebuilt on every call from My.Settings with the XPO provider
        ' prefix, so a changed setting takes effect on the next refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' The outer Try only sees failures in starting the task. Failures inside the invoked work are
    ''' caught and logged by the inner Try.
    ''' </summary>
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The background task only hands the work back to the UI thread. Everything inside
            ' Invoke, including the query, runs on the UI thread, and its errors are logged there.
            Dim t As Task = Task.Run(Sub()
                                         Me.Invoke(New MethodInvoker(Sub()
                                                                         Try
                                                                             ' Both editors are set to today at midnight, so the
                                                                             ' first fill uses today as both the start and the
                                                                             ' end of the range.
                                                                             DateEdit2.DateTime = Now.Date
                                                                             DateEdit1.DateTime = Now.Date
                                                                             ' The ribbon page is built before the first refresh.
                                                                             ' StopAnimation is called after the data has been
                                                                             ' filled, or after a failure has been logged.
                                                                             CreateOwnPage({"SaleReturnCategoryWiseReport", "ctrSalesreturnCatReport"}, Color.FromArgb(146, 200, 152), {"Sale Return Category Wise Report", "pagesforSalesreturnCatReport"})
                                                                             refresh()
                                                                         Catch ex As Exception
                                                                             File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "SALES CATEGORY WISE REPORT LOAD" & System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                         Finally
                                                                             GlobalModule.StopAnimation()
                                                                         End Try
                                                                     End Sub))
                                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "SALES CATEGORY WISE REPORT LOAD" & System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button re-runs the query with the dates the user picked. Any failure is logged
    ''' under a SEARCH heading instead of being shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine + "SALES CATEGORY WISE REPORT SEARCH" & System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
