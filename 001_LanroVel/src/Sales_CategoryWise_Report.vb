''' <summary>
''' Shows sales grouped by category for one company over a date range, and drives that view from a
''' ribbon page it adds to the application's shared ribbon, Startup.RibbonControl1. On load, work is
''' queued with Task.Run and then marshalled back to the UI thread. There both date pickers are set
''' to today, CreateOwnPage builds the ribbon category, and refresh fills SqlDataSource1 from
''' _CompanyCode and the two dates. The ribbon items call back into refresh, ExporttoItem and
''' Reporting. Reporting builds XtraReport3 from the same company code and dates, then prints it,
''' previews it, exports it or hands a PDF stream to a mail form. The date pickers are the shared
''' state: they must be set before refresh or Reporting reads them, and the search button reruns
''' refresh with whatever they hold.
''' </summary>
Public Class Sales_CategoryWise_Report

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Builds a contextual ribbon category holding one page, fills the page with six groups and
    ''' their items, adds the category to the shared ribbon and selects the page. In both array
    ''' arguments index 0 is the caption and index 1 the Name, so each array needs at least two
    ''' elements.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName As String())

        HideAllHeader()

        ' The third argument, True, makes the category visible as soon as it is added to the
        ' ribbon.
        Dim Category As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        Category.AutoStretchPageHeaders = True
        Category.Name = CategoryCaptionAndName(1)
        Dim pA As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        pA.Name = PageCaptionAndName(1)
        ' Looks for a category already on the ribbon with the same Name and removes it before the
        ' new one is added, so opening this screen again does not leave two copies. Exit For stops
        ' at the first match, so only one same-named category is removed per call.
        For Each item As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If item.Name = Category.Name Then

                Startup.RibbonControl1.PageCategories.Remove(item)
                Startup.RibbonControl1.Pages.Remove(pA)
                Exit For

            End If
        Next

        Category.Pages.Add(pA)

#Region "Actions"

        ' Every item takes a fresh Id from the ribbon's shared manager so that it does not collide
        ' with the ids of items that other screens have added.
        Dim QuickPrintItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        QuickPrintItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintItem.ItemClick, Sub() GridView1.Print()
        Dim PrintSubItem_With_ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        PrintSubItem_With_ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim OtherExportAllTypeItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        OtherExportAllTypeItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        OtherExportAllTypeItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' ReportDesignItem is a split button. With ActAsDropDown False, clicking its main part
        ' raises ItemClick and opens the grid's print preview, while its arrow opens the popup
        ' menu assigned as DropDownControl further down.
        Dim ReportDesignItem As New DevExpress.XtraBars.BarButtonItem
        ReportDesignItem.Caption = "Report"
        ReportDesignItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ReportDesignItem.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ReportDesignItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        ReportDesignItem.ActAsDropDown = False
        AddHandler ReportDesignItem.ItemClick, Sub() GridView1.ShowPrintPreview()

        ' Popup opened from the Report button's arrow; its one link prints the grid directly,
        ' without a preview.
        Dim RightClickMenuFromGridMasterItem As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim QuickPrintItemRightClick As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        QuickPrintItemRightClick.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrintItemRightClick.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrintItemRightClick.ItemClick, Sub() GridView1.Print()

        Dim PrintSubItem_With_ExportToRightClick As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        PrintSubItem_With_ExportToRightClick.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim OtherExportAllTypeItemRightClick As New DevExpress.XtraBars.BarButtonItem()
        OtherExportAllTypeItemRightClick.Caption = "PDF"
        OtherExportAllTypeItemRightClick.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        OtherExportAllTypeItemRightClick.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        PrintSubItem_With_ExportToRightClick.AddItems(New DevExpress.XtraBars.BarButtonItem() {OtherExportAllTypeItemRightClick})
        RightClickMenuFromGridMasterItem.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {QuickPrintItemRightClick})
        ReportDesignItem.DropDownControl = RightClickMenuFromGridMasterItem
        PrintSubItem_With_ExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {OtherExportAllTypeItem})

        Dim leftPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        leftPageGroup.ShowCaptionButton = False
        leftPageGroup.AllowTextClipping = False

        leftPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ReportDesignItem})

        Dim RefreshItem As New DevExpress.XtraBars.BarButtonItem()
        RefreshItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshItem.Caption = "Refresh"
        RefreshItem.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim leftRefreshPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        leftRefreshPageGroup.ShowCaptionButton = False
        leftRefreshPageGroup.AllowTextClipping = False
        leftRefreshPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {RefreshItem})

        ' Refresh reruns the database query with the current company code and picker dates,
        ' replacing the grid's rows.
        AddHandler RefreshItem.ItemClick, Sub() refresh()

        Dim leftExportGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        leftExportGroup.ShowCaptionButton = False
        leftExportGroup.AllowTextClipping = False

        Dim ExportItem As New DevExpress.XtraBars.BarButtonItem
        With ExportItem
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With


        AddHandler ExportItem.ItemClick, Sub() ExporttoItem()

        leftExportGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ExportItem})

        Dim ClearSortingItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ClearSortingItem.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ClearSortingItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' Clearing sorting, grouping or filtering changes only the view; each of these handlers
        ' then calls refresh so the data is reloaded from the database as well.
        AddHandler ClearSortingItem.ItemClick, Sub()
                                                   GridView1.ClearSorting()
                                                   refresh()
                                               End Sub

        Dim ClearGroupingItem As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearGroupingItem.Glyph = ImageCollection1.Images("GroupItems.png")
        ClearGroupingItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler ClearGroupingItem.ItemClick, Sub()
                                                    GridView1.ClearGrouping()
                                                    refresh()
                                                End Sub

        Dim ClearFiltering As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ClearFiltering.Glyph = ImageCollection1.Images("FilterClear.png")
        ClearFiltering.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        AddHandler ClearFiltering.ItemClick, Sub()
                                                 ' Assigning an empty filter string removes the whole
                                                 ' active filter in one step.
                                                 GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub
        Dim leftAdditionalGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        leftAdditionalGroup.ShowCaptionButton = False
        leftAdditionalGroup.AllowTextClipping = False
        leftAdditionalGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ClearGroupingItem, ClearSortingItem, ClearFiltering})

#End Region

#Region "Views"

        ' Three check boxes hosted in the ribbon through BarEditItem. Each starts checked
        ' (EditValue True), and each EditValueChanged handler, attached to the repository item
        ' rather than to the bar item, copies a choice onto GridView1.
        Dim FixedGrouping As New DevExpress.XtraBars.BarEditItem()
        FixedGrouping.EditValue = True
        FixedGrouping.EditWidth = 110
        FixedGrouping.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FixedGrouping.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        FixedGrouping.Edit.Appearance.BackColor = Color.Transparent
        ' Reads FixedGrouping.EditValue at the moment the event fires: False turns
        ' AllowFixedGroups off, any other value turns it on. Because EditValue is an Object, the
        ' comparison with False is late-bound.
        AddHandler FixedGrouping.Edit.EditValueChanged, Sub()
                                                            If FixedGrouping.EditValue = False Then
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                            Else
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                            End If
                                                        End Sub

        Dim ShowFooter As New DevExpress.XtraBars.BarEditItem()
        ' The designer leaves ShowFooter True, so starting this box checked matches a visible
        ' footer.
        ShowFooter.EditValue = True
        ShowFooter.EditWidth = 110
        ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub()
                                                         ' EditValue still holds the value from before the
                                                         ' click, so False means the box has just been checked.
                                                         If ShowFooter.EditValue = False Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub


        Dim SmoothScrolling As New DevExpress.XtraBars.BarEditItem()
        SmoothScrolling.EditValue = True
        SmoothScrolling.EditWidth = 110
        SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        ' Follows the same pattern as the other toggles, applied to AllowPixelScrolling: False
        ' switches pixel scrolling off and any other value switches it on.
        AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                              If SmoothScrolling.EditValue = False Then


                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False

                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True

                                                              End If
                                                          End Sub


        ' The links appear in this order within the group: footer, fixed group, smooth scrolling.
        Dim leftViewGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        leftViewGroup.ShowCaptionButton = False
        leftViewGroup.AllowTextClipping = False
        leftViewGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ShowFooter, FixedGrouping, SmoothScrolling})

#End Region

#Region "Notify"

        Dim SendMessageItem As New DevExpress.XtraBars.BarButtonItem
        SendMessageItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' vbNewLine splits the caption over two lines beneath the large glyph.
        SendMessageItem.Caption = "Send" & vbNewLine & "Message"
        SendMessageItem.LargeGlyph = New Bitmap("Images\custom mail 2.png")

        AddHandler SendMessageItem.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.SMS)

        Dim MailItem As New DevExpress.XtraBars.BarSubItem
        MailItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        MailItem.Caption = "Mail"
        MailItem.LargeGlyph = New Bitmap("Images\CheckNames.png")


        Dim OnlyReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        OnlyReceipt.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        OnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler OnlyReceipt.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT)


        ' With AllowHtmlText True, the tags render the title at size 13 and, after the line break,
        ' a gray description on a second line.
        Dim WithMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        WithMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        WithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        ' Calls Reporting in mail-with-message mode, which builds the report, exports it to an
        ' in-memory PDF and opens the mail form with that stream.
        AddHandler WithMessage.ItemClick, Sub() Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)


        ' NoWrap keeps each caption line on a single line inside the drop-down menu instead of
        ' wrapping it to the menu width.
        OnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        WithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        Dim leftNotifyGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        ' Only the Notify group shows a caption button. Its click opens the popup built below at
        ' the mouse position.
        leftNotifyGroup.ShowCaptionButton = True
        leftNotifyGroup.AllowTextClipping = False
        Dim RightClickMenu_CollectionViewItem As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim MailItem_Setting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        MailItem_Setting.Caption = "Mail Setting"

        Dim SMSItem_Setting As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True}
        SMSItem_Setting.Caption = "SMS Setting"
        ' Both settings entries open other screens. The mail entry opens Email_Manager through
        ' Child, with False as the second argument.
        AddHandler SMSItem_Setting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
        AddHandler MailItem_Setting.ItemClick, Sub() Child(Email_Manager, False)

        RightClickMenu_CollectionViewItem.AddItem(MailItem_Setting)
        RightClickMenu_CollectionViewItem.AddItem(SMSItem_Setting)
        AddHandler leftNotifyGroup.CaptionButtonClick, Sub()
                                                           ' MousePosition gives the cursor in screen
                                                           ' coordinates, which is what ShowPopup takes, so the
                                                           ' menu opens at the point where the caption button
                                                           ' was clicked.
                                                           RightClickMenu_CollectionViewItem.ShowPopup(MousePosition)
                                                       End Sub


        MailItem.AddItems(New DevExpress.XtraBars.BarButtonItem() {WithMessage})
        leftNotifyGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {MailItem})

        ' The order here is the left-to-right order of the groups on the page: Action, Refresh,
        ' Export To Excel, View, Additional, Notify.
        pA.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {leftPageGroup, leftRefreshPageGroup, leftExportGroup, leftViewGroup, leftAdditionalGroup, leftNotifyGroup})

        ' The category is added only after its page is complete. The page is then selected so the
        ' new tab is shown at once.
        Startup.RibbonControl1.PageCategories.Add(Category)
        Startup.RibbonControl1.SelectedPage = pA


#End Region

    End Sub
    ''' <summary>
    ''' Saves the grid's current view, with its sorting, grouping and filter, to an .xls file chosen
    ''' by the user, then offers to open it.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            ' When the grid shows no rows, nothing happens and no dialog appears.
            If GridView1.RowCount > 0 Then
                Dim AqName As String
                AqName = "ExportToSaleCatRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleCatRpt"
                ' The proposed name ends in a timestamp of day_month_year followed by hour_minute,
                ' with hh on the 12-hour clock. Two exports within the same minute therefore
                ' propose the same name.
                SaveFileDialog1.FileName = "ExportToSaleCatgoryRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' The open question is asked whenever the dialog returned OK.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in whatever program
                        ' Windows associates with .xls.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If

                End If

            End If
        Catch ex As Exception
            ' The error is shown to the user and also appended to log.txt in the Setting folder
            ' under the application's startup path.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim logFile As String = System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Builds the report for the current company and date range and then acts on it according to
    ''' Mode. It goes ahead only when the focused row has a non-empty "Group Name"; otherwise it
    ''' shows a prompt. No return value is ever assigned, so callers receive Nothing.
    ''' </summary>
    Public Function Reporting(ByVal Mode As LanroVel.Reporting)
        Dim xtraReport As DevExpress.XtraReports.UI.XtraReport
        Try
            Dim groupName As String = ""
            ' In VB a value of Nothing compares equal to "", so a missing Group Name also falls
            ' through to the prompt below.
            groupName = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Group Name")
            If groupName <> "" Then
                Call WaitStart()
                ' For SMS no report is built, and no Case below matches SMS, so only the wait
                ' indicator is stopped.
                If Mode <> LanroVel.Reporting.SMS Then

                    ' XtraReport3 receives the company code and both picker dates, so the report
                    ' covers the same range the grid was filled with.
                    xtraReport = New XtraReport3(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)

                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                WaitStop()
                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT

                        ' QUICKPRINT sends the report straight to printing with no preview;
                        ' PRINTSHOW opens the preview dialog instead.
                        Dim PrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(xtraReport)
                        WaitStop()
                        PrintTool.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim Pre As New DevExpress.XtraReports.UI.ReportPrintTool(xtraReport)
                        WaitStop()
                        Pre.ShowPreviewDialog()


                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The report is exported as a PDF into memory. Seeking back to position 0
                        ' lets the form that receives the stream read the PDF from its first byte
                        ' rather than from the end, where the export left the position.
                        Dim ms As New System.IO.MemoryStream()
                        xtraReport.ExportToPdf(ms)
                        ms.Seek(0, System.IO.SeekOrigin.Begin)

                        ' The stream is not closed here. It is passed open to
                        ' frmSalesCategorywiseReport together with the company code, both dates
                        ' and NotifyMode.Email.
                        Child(New frmSalesCategorywiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, ms), False)


                    Case LanroVel.Reporting.CSV
                        ' The CSV, IMAGE, PDF and WEBPAGE cases share one pattern. SaveFile is
                        ' called with the mode name and a suggested name made of today's short
                        ' date followed by the mode name. The report is written to the returned
                        ' path, an alert confirms the save, and Question decides whether to open
                        ' the folder.
                        Dim FileName As Object = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)

                        xtraReport.ExportToCsv(FileName)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' Starts the containing folder through the shell, passing the file
                            ' name as the argument.
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(FileName), IO.Path.GetFileName(FileName))
                        End If
                    Case LanroVel.Reporting.IMAGE
                        Dim FileName As Object = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)

                        xtraReport.ExportToImage(FileName)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(FileName), IO.Path.GetFileName(FileName))
                        End If

                    Case LanroVel.Reporting.PDF
                        Dim FileName As Object = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)

                        xtraReport.ExportToPdf(FileName)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(FileName), IO.Path.GetFileName(FileName))
                        End If

                    Case LanroVel.Reporting.WEBPAGE
                        Dim FileName As Object = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)

                        xtraReport.ExportToHtml(FileName)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(FileName), IO.Path.GetFileName(FileName))
                        End If

                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' Stopping the wait indicator here keeps it from staying up when building or exporting
            ' throws. The error itself is only logged, not shown.
            WaitStop()
            Dim logFile As String = System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Reloads the grid's data source. It sets the connection string, then fills the query
    ''' parameters by position: 0 takes the company code, 1 the first picker's date and 2 the second
    ''' picker's date. The query's parameters must stay in that order.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider=MSSqlServer prefix tells the DevExpress data source to use the SQL
        ' Server provider; the rest of the string comes from the application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query, and the bound grid then shows the new rows.
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This Try covers only starting the task. An exception thrown inside the delegate is
        ' logged by the delegate's own Catch.
        Try
            ' Task.Run returns at once, so Load finishes and the form can appear. The inner Invoke
            ' then runs the whole setup back on the UI thread, because the ribbon and editors must
            ' be touched from the thread that owns them.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both dates are set to today before refresh reads them,
                                        ' so the first load covers today only.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        CreateOwnPage({"SaleCategoryWiseReport", "ctrSalesCatReport"}, Color.FromArgb(146, 200, 152), {"Sale Category Wise Report", "pagesforSalesCatReport"})
                                        refresh()
                                    Catch ex As Exception
                                        Dim logFile As String = System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt"
                                        System.IO.File.AppendAllText(logFile, Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                    Finally
                                        ' StopAnimation sits in Finally, so it runs whether the
                                        ' setup succeeded or threw.
                                        StopAnimation()
                                    End Try
                                End Sub)

                     End Sub)

        Catch ex As Exception
            Dim logFile As String = System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "SALES CATEGORY WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button reruns refresh with the dates currently in the two pickers. Failures go to
    ''' the log file only.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim logFile As String = System.Windows.Forms.Application.StartupPath + "\\Setting\\log.txt"
            System.IO.File.AppendAllText(logFile, Environment.NewLine & "SALES CATEGORY WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
