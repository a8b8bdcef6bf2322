' Runs the bank ledger screen: it builds the form's own ribbon page, loads two SQL data sources
' and routes the ribbon commands to record, report and notification actions. SqlDataSource1 is
' filled with the current company code, and SqlDataSource2 is filled with the id read from the
' focused row of AdvBandedGridView2. Whenever that row changes, SqlDataSource2 is refilled and a
' two-point Credit/Debit chart is rebuilt from column totals. New, Remove, Adjust and the
' grid-clearing commands each end by reloading the data. Reporting loads a report file, filters it
' to the selected bank and prints, exports or hands it to a notify form.
Imports System.IO

Public Class frmBank
    ''' <summary>
    ''' Reloads both data sources. Each one first gets the connection string from settings with the
    ''' "XpoProvider=MSSqlServer;" prefix. The ribbon's Remove, Adjust, Refresh and Clear commands
    ''' call this method after they change data or grid state.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' SqlDataSource2 is filled before SqlDataSource1 here. Its parameter therefore comes from
        ' whatever row of AdvBandedGridView2 is focused before the company-level refill.
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Both array arguments follow the same layout: index 0 holds the caption and index 1 holds the
    ''' control Name, so each array needs at least two entries. The method creates one category
    ''' holding one page with seven groups of commands, and then selects that page.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName() As String, CategoryColor As Color, PageCaptionAndName() As String)
        HideAllHeader()
        Dim RibbonPageCategory1 As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        RibbonPageCategory1.AutoStretchPageHeaders = True
        RibbonPageCategory1.Name = CategoryCaptionAndName(1)
        '
        Dim RibbonPage2 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        RibbonPage2.Name = PageCaptionAndName(1)
        ' Before adding the new category, any existing category with the same Name is removed.
        ' This keeps repeated loads of this form from stacking several identical categories on the
        ' ribbon.
        For Each RC As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If RC.Name = RibbonPageCategory1.Name Then
                Startup.RibbonControl1.PageCategories.Remove(RC)
                Startup.RibbonControl1.Pages.Remove(RibbonPage2)
                Exit For
            End If
        Next
        RibbonPageCategory1.Pages.Add(RibbonPage2)
        '
        Dim BarButtonItem3 As New DevExpress.XtraBars.BarButtonItem
        ' Each item gets its Id from the ribbon manager's GetNewItemId. This keeps Ids unique
        ' across all the items this method adds to the shared manager.
        BarButtonItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem3.Caption = "New"
        BarButtonItem3.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        ' Opens New_Bank_Ledger with an empty mode and an id of 0. When Child returns, it refills
        ' SqlDataSource1 by company, then refills SqlDataSource2 for the focused row.
        AddHandler BarButtonItem3.ItemClick, Sub()
                                                 Child(New New_Bank_Ledger("", 0), False)
                                                 SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                                 SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                                 SqlDataSource1.Fill()
                                                 SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                                                 SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
                                                 SqlDataSource2.Fill()
                                             End Sub
        '
        Dim RibbonPageGroup2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New")
        RibbonPageGroup2.ShowCaptionButton = False
        RibbonPageGroup2.AllowTextClipping = False
        RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem3})
        '
        Dim BarButtonItem4 As New DevExpress.XtraBars.BarButtonItem
        BarButtonItem4.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem4.Caption = "Remove"
        BarButtonItem4.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        ' Remove runs deleterec and then refresh, so the grids are reloaded even when deleterec
        ' did nothing because no row was checked.
        AddHandler BarButtonItem4.ItemClick, Sub()
                                                 deleterec()
                                                 refresh()
                                             End Sub
        '
        Dim RibbonPageGroup3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete")
        RibbonPageGroup3.ShowCaptionButton = False
        RibbonPageGroup3.AllowTextClipping = False
        RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem4})
        '
        Dim BarButtonItem5 As New DevExpress.XtraBars.BarButtonItem
        BarButtonItem5.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem5.Caption = "Adjust"
        BarButtonItem5.LargeGlyph = New Bitmap("Images\Convert_32x32.png")
        ' Adjust opens the ledger form for the focused bank through adjust(), then reloads both
        ' data sources.
        AddHandler BarButtonItem5.ItemClick, Sub()
                                                 adjust()
                                                 refresh()
                                             End Sub
        '
        Dim BarButtonItem22 As New DevExpress.XtraBars.BarButtonItem
        BarButtonItem22.Caption = "Report"
        BarButtonItem22.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem22.LargeGlyph = SharedImageCollection1.ImageSource.Images.Item("FileInternetFax.png")
        ' With the DropDown style and ActAsDropDown False, the button has two parts. Clicking its
        ' main part runs the print preview. Its arrow opens PopupMenuReportAction, which is
        ' attached below.
        BarButtonItem22.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        BarButtonItem22.ActAsDropDown = False
        BarButtonItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler BarButtonItem22.ItemClick, Sub() Reporting(LanroVel.Reporting.PRINTSHOW)
        '
        Dim PopupMenuReportAction As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        '
        Dim BarButtonItemPrintSHow As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Quick Print goes straight to the printer through Reporting, with no preview step.
        BarButtonItemPrintSHow.Id = Startup.RibbonControl1.Manager.GetNewItemId
        BarButtonItemPrintSHow.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler BarButtonItemPrintSHow.ItemClick, Sub() Reporting(LanroVel.Reporting.QUICKPRINT)
        '
        Dim BarButtonItemExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BarButtonItemExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        '
        Dim BarButtonItemExportToPDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        BarButtonItemExportToPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        BarButtonItemExportToPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BarButtonItemExportToPDF.ItemClick, Sub() Reporting(LanroVel.Reporting.PDF)
        BarButtonItemExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItemExportToPDF})
        '
        PopupMenuReportAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemPrintSHow, BarButtonItemExportTo})
        BarButtonItem22.DropDownControl = PopupMenuReportAction
        '
        Dim RibbonPageGroup4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        RibbonPageGroup4.ShowCaptionButton = False
        RibbonPageGroup4.AllowTextClipping = False
        RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem5, BarButtonItem22})
        '
        Dim BarButtonItem27 As New DevExpress.XtraBars.BarButtonItem
        BarButtonItem27.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem27.Caption = "Refresh"
        BarButtonItem27.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        ' Refresh only reloads the data sources. It leaves the sort, grouping and filter of
        ' GridView1 unchanged.
        AddHandler BarButtonItem27.ItemClick, Sub() refresh()
        '
        Dim RibbonPageGroup5 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroup5.ShowCaptionButton = False
        RibbonPageGroup5.AllowTextClipping = False
        RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem27})
        '
        Dim BarButtonItem16 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        BarButtonItem16.Glyph = ImageCollection1.Images.Item("SortRemoveAllSorts.png")
        BarButtonItem16.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' Clear Sort, Clear Group and Clear Filter each reset one GridView1 setting and then
        ' reload the data through refresh.
        AddHandler BarButtonItem16.ItemClick, Sub()
                                                  GridView1.ClearSorting()
                                                  refresh()
                                              End Sub
        '
        Dim BarButtonItem18 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BarButtonItem18.Glyph = ImageCollection1.Images.Item("GroupItems.png")
        BarButtonItem18.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BarButtonItem18.ItemClick, Sub()
                                                  GridView1.ClearGrouping()
                                                  refresh()
                                              End Sub
        '
        Dim BarButtonItem17 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BarButtonItem17.Glyph = ImageCollection1.Images.Item("FilterClear.png")
        BarButtonItem17.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BarButtonItem17.ItemClick, Sub()
                                                  GridView1.ActiveFilterString = ""
                                                  refresh()
                                              End Sub
        '
        Dim RibbonPageGroup7 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroup7.ShowCaptionButton = False
        RibbonPageGroup7.AllowTextClipping = False
        RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem18, BarButtonItem16, BarButtonItem17})
        '
        Dim BarEditItem1 As New DevExpress.XtraBars.BarEditItem
        ' The check box starts checked. The handler below turns fixed groups on when it reads this
        ' bar item's value as False and off otherwise.
        BarEditItem1.EditValue = True
        BarEditItem1.EditWidth = 110
        BarEditItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim RepositoryItemTextEdit3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemTextEdit3.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemTextEdit3.Caption = "Fixed Group Top"
        RepositoryItemTextEdit3.AllowFocused = False
        BarEditItem1.Edit = RepositoryItemTextEdit3
        BarEditItem1.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarEditItem1.Edit.EditValueChanged, Sub()
                                                           If BarEditItem1.EditValue = False Then
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                           End If
                                                       End Sub
        '
        Dim BarEditItem2 As New DevExpress.XtraBars.BarEditItem
        ' Show Footer starts unchecked. Its handler reads the bar item's EditValue the same way as
        ' the other two check boxes, setting GridView1.OptionsView.ShowFooter to True when it
        ' reads False.
        BarEditItem2.EditValue = False
        BarEditItem2.EditWidth = 110
        BarEditItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim RepositoryItemCheckEdit13 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemCheckEdit13.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemCheckEdit13.Caption = "Show Footer"
        RepositoryItemCheckEdit13.AllowFocused = False
        BarEditItem2.Edit = RepositoryItemCheckEdit13
        BarEditItem2.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarEditItem2.Edit.EditValueChanged, Sub()
                                                           If BarEditItem2.EditValue = False Then
                                                               GridView1.OptionsView.ShowFooter = True
                                                           Else
                                                               GridView1.OptionsView.ShowFooter = False
                                                           End If
                                                       End Sub
        '
        Dim BarEditItem3 As New DevExpress.XtraBars.BarEditItem
        ' Smooth Scrolling starts checked. Its handler controls pixel scrolling of GridView1 with
        ' the same value-to-option mapping.
        BarEditItem3.EditValue = True
        BarEditItem3.EditWidth = 110
        BarEditItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim RepositoryItemCheckEdit14 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        RepositoryItemCheckEdit14.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        RepositoryItemCheckEdit14.Caption = "Smooth Scrolling"
        RepositoryItemCheckEdit14.AllowFocused = False
        BarEditItem3.Edit = RepositoryItemCheckEdit14
        BarEditItem3.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarEditItem3.Edit.EditValueChanged, Sub()
                                                           If BarEditItem3.EditValue = False Then
                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                           Else
                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                           End If
                                                       End Sub
        '
        Dim RibbonPageGroup8 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        RibbonPageGroup8.ShowCaptionButton = False
        RibbonPageGroup8.AllowTextClipping = False
        ' The View group shows Show Footer first, then Fixed Group Top, then Smooth Scrolling.
        RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarEditItem2, BarEditItem1, BarEditItem3})
        '
        Dim BarButtonItemSendMessage As New DevExpress.XtraBars.BarButtonItem
        BarButtonItemSendMessage.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' vbCrLf splits the caption over two lines on the large button.
        BarButtonItemSendMessage.Caption = "Send" & vbCrLf & "Message"
        BarButtonItemSendMessage.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler BarButtonItemSendMessage.ItemClick, Sub() Reporting(LanroVel.Reporting.SMS)
        '
        Dim BarSubItemMail As New DevExpress.XtraBars.BarSubItem
        BarSubItemMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarSubItemMail.Caption = "Mail"
        BarSubItemMail.LargeGlyph = New Bitmap("Images\CheckNames.png")
        '
        Dim BarButtonItemMail_OnlyPdf As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        ' AllowHtmlText lets the size, br and color tags in the caption render as a larger title
        ' over a gray description line.
        BarButtonItemMail_OnlyPdf.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarButtonItemMail_OnlyPdf.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler BarButtonItemMail_OnlyPdf.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT)
        '
        Dim BarButtonItemMail_Pdf_Letter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        BarButtonItemMail_Pdf_Letter.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarButtonItemMail_Pdf_Letter.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler BarButtonItemMail_Pdf_Letter.ItemClick, Sub() Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
        '
        BarButtonItemMail_OnlyPdf.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        BarButtonItemMail_Pdf_Letter.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        '
        Dim RibbonPageGroup9 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        ' ShowCaptionButton is set only on the Notify group, so only this group shows the caption
        ' button handled below.
        RibbonPageGroup9.ShowCaptionButton = True
        RibbonPageGroup9.AllowTextClipping = False
        ' Each click of the caption button builds a new popup with Mail Setting and SMS Setting
        ' and shows it at the current mouse position. The items are not kept between clicks.
        AddHandler RibbonPageGroup9.CaptionButtonClick, Sub()
                                                            Dim PopupMenuNotify As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                            Dim BarButtonItemMailSetting As New DevExpress.XtraBars.BarButtonItem
                                                            BarButtonItemMailSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                            BarButtonItemMailSetting.Caption = "Mail Setting"
                                                            Dim BarButtonItemSMSSetting As New DevExpress.XtraBars.BarButtonItem
                                                            BarButtonItemSMSSetting.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                            BarButtonItemSMSSetting.Caption = "SMS Setting"
                                                            AddHandler BarButtonItemSMSSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                            AddHandler BarButtonItemMailSetting.ItemClick, Sub() Child(My.Forms.Email_Manager, False)
                                                            PopupMenuNotify.AddItem(BarButtonItemMailSetting)
                                                            PopupMenuNotify.AddItem(BarButtonItemSMSSetting)
                                                            PopupMenuNotify.ShowPopup(Control.MousePosition)
                                                        End Sub
        BarSubItemMail.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItemMail_OnlyPdf, BarButtonItemMail_Pdf_Letter})
        RibbonPageGroup9.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItemSendMessage, BarSubItemMail})
        ' The groups appear in this order: New, Delete, Action, Refresh, View, Additional, Notify.
        RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup2, RibbonPageGroup3, RibbonPageGroup4, RibbonPageGroup5, RibbonPageGroup8, RibbonPageGroup7, RibbonPageGroup9})
        ' The category is added last, after all groups are filled. Selecting RibbonPage2 then
        ' brings the new page to the front.
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory1)
        Startup.RibbonControl1.SelectedPage = RibbonPage2
    End Sub
    ''' <summary>
    ''' Performs one output action for the bank in the focused row of AdvBandedGridView2. Every mode
    ''' except SMS first loads Bank_Ledger_Report.repx and filters it to that bank. WaitStart is
    ''' matched by WaitStop on each branch and in the catch block.
    ''' </summary>
    Public Function Reporting(Mode As LanroVel.Reporting)
        Dim bankId As Integer
        bankId = 0
        ' The value comes from the colid2 cell of the focused row. It is the same key that
        ' deleterec matches against identy in Bank_Balance_Ledgers.
        bankId = GetRowValue(AdvBandedGridView2, colid2)
        ' bankId > 0 is the only guard. Any smaller value shows the message at the end and builds no
        ' report.
        If bankId > 0 Then
            WaitStart()
            Try
                Dim Report As DevExpress.XtraReports.UI.XtraReport
                ' SMS needs no report, so for that mode Report is never loaded. The SMS case below
                ' does not touch Report.
                If Not Mode = LanroVel.Reporting.SMS Then
                    Report = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Bank_Ledger_Report.repx", True)
                    Dim Db As New DataClasses1DataContext
                    Dim FromDate, Todate As Date
                    FromDate = Now
                    Todate = Now
                    Try
                        ' The earliest and latest ledger dates for this company and bank become
                        ' the report's period. If either query throws, the empty catch leaves
                        ' Report.Tag unset and the report is still produced.
                        FromDate = (From i In Db.Bank_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.identy = bankId Select i.Date).Min()
                        Todate = (From i In Db.Bank_Balance_Ledgers Where i.Company_Code = _CompanyCode And i.identy = bankId Select i.Date).Max()
                        ' For example, a first entry on 3 Jan 2023 and a last on 28 Feb 2023 give
                        ' the Tag "From 03 Jan 2023 To 28 Feb 2023".
                        Report.Tag = "From " & FromDate.ToString("dd MMM yyyy") & " To " & Todate.ToString("dd MMM yyyy")
                    Catch ex As Exception
                    End Try
                    ' For example, a bankId of 7 gives the filter "BankName =7", so the report
                    ' shows only rows whose BankName field equals that id.
                    Report.FilterString = "BankName =" & bankId.ToString
                End If
                Select Case Mode
                    Case LanroVel.Reporting.PDF
                        ' The enum name is the extension passed to SaveFile. The suggested file
                        ' name is the current short date in the machine's culture followed by
                        ' "PDF".
                        Dim extension = LanroVel.Reporting.PDF.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        Report.ExportToPdf(filePath)
                        WaitStop()
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' Process.Start gets the folder as the file to open and the saved
                            ' file's name as its argument string.
                            Process.Start(Path.GetDirectoryName(filePath), Path.GetFileName(filePath))
                        End If
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim PrintForms As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        ' The two print branches call WaitStop before the print dialog or preview opens.
                        WaitStop()
                        PrintForms.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim PrintForms As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        WaitStop()
                        PrintForms.ShowPreviewDialog()
                    Case LanroVel.Reporting.CSV
                        Dim extension = LanroVel.Reporting.CSV.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        Report.ExportToCsv(filePath)
                        WaitStop()
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(filePath), Path.GetFileName(filePath))
                        End If
                    Case LanroVel.Reporting.IMAGE
                        Dim extension = LanroVel.Reporting.IMAGE.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        Report.ExportToImage(filePath)
                        WaitStop()
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(filePath), Path.GetFileName(filePath))
                        End If
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE, LanroVel.Reporting.MAIL_RECEIPT
                        ' The mail modes export to an in-memory PDF instead of a file. Both mail
                        ' modes take this same path, and the choice between them is not passed on
                        ' to frmUserBalanceNotify.
                        Dim stream As New System.IO.MemoryStream
                        Report.ExportToPdf(stream)
                        ' The stream is rewound to position 0 after writing. This lets the notify
                        ' form read the PDF from its first byte instead of from the end.
                        stream.Seek(0, System.IO.SeekOrigin.Begin)
                        WaitStop()
                        Child(New frmUserBalanceNotify(bankId, NotifyMode.Email, stream), False)
                    Case LanroVel.Reporting.SMS
                        WaitStop()
                        ' SMS opens the same notify form in SMS mode with no attachment stream.
                        Child(New frmUserBalanceNotify(bankId, NotifyMode.SMS, Nothing), False)
                    Case LanroVel.Reporting.WEBPAGE
                        Dim extension = LanroVel.Reporting.WEBPAGE.ToString
                        Dim filePath = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        Report.ExportToHtml(filePath)
                        WaitStop()
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(Path.GetDirectoryName(filePath), Path.GetFileName(filePath))
                        End If
                End Select
            Catch ex As Exception
                ' A cancelled save dialog gives an empty path, and the export throws.
                WaitStop()
            End Try
        Else
            ' This message is shown when bankId is 0 or less, for example when no row is focused.
            Msg("Please select one row after do action")
        End If
    End Function
    ''' <summary>
    ''' Builds the ribbon page first, then sets up GridView1. Both data sources get their connection
    ''' strings before any Fill. SqlDataSource1 is filled before SqlDataSource2, so the
    ''' company-level data is loaded before the focused-row id is read.
    ''' </summary>
    Private Sub frmBusiness_Balance_Load(sender As Object, e As EventArgs) Handles Me.Load
        CreateOwnPage({"Bank Ledger", "ldguserbalance"}, Color.FromArgb(196, 101, 199), {"Bank Account", "blanacepage"})
        ' GridMajorProperty applies the shared grid setup. Grouped columns are then hidden so a
        ' column used for grouping is not shown again among the data columns.
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        GridView1.OptionsView.ShowGroupedColumns = False
        StopAnimation()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
        SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' Returns the SummaryValue of the first summary item on the given column. A column with no
    ''' summary items makes Item(0) throw, which the chart code below catches.
    ''' </summary>
    Public Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary.Item(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    ''' <summary>
    ''' Deletes the focused bank only when CheckRow(AdvBandedGridView2) passes. It removes the
    ''' selected grid rows, then every ledger entry whose identy matches colid2, and then the
    ''' Bank_Balances row whose id matches colBusinessBalance_id. Any exception is shown through
    ''' ErrorMessage.
    ''' </summary>
    Public Sub deleterec()
        If CheckRow(AdvBandedGridView2) Then
            Try
                AdvBandedGridView2.DeleteSelectedRows()
                Dim db As New DataClasses1DataContext
                ' AsEnumerable loads all ledger rows and filters them in memory. Val turns the
                ' cell value into a number, giving 0 for text that does not start with a number.
                Dim Ledger = From i In db.Bank_Balance_Ledgers.AsEnumerable Where i.identy = Val(GetRowValue(AdvBandedGridView2, colid2)) Select i
                For Each Delit In Ledger
                    db.Bank_Balance_Ledgers.DeleteOnSubmit(Delit)
                    ' SubmitChanges runs inside the loop, so each ledger entry is deleted in its
                    ' own submit. A failure part way through leaves the earlier deletions in
                    ' place.
                    db.SubmitChanges()
                Next
                ' The balance row is looked up by colBusinessBalance_id, which is a different
                ' column from the colid2 key used for the ledger entries.
                Dim bankBalance = (From i In db.Bank_Balances Where i.id = Val(GetRowValue(AdvBandedGridView2, colBusinessBalance_id)) Select i).FirstOrDefault
                db.Bank_Balances.DeleteOnSubmit(bankBalance)
                db.SubmitChanges()
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Opens New_Bank_Ledger in "adjust" mode with the focused row's colid2 value, but only when
    ''' CheckRow passes.
    ''' </summary>
    Public Sub adjust()
        If CheckRow(AdvBandedGridView2) Then
            Child(New New_Bank_Ledger("adjust", GetRowValue(AdvBandedGridView2, colid2)), False)
        End If
    End Sub
    ''' <summary>
    ''' Each focus change reloads SqlDataSource2 for the newly focused id and then redraws the
    ''' chart. The two steps have separate Try blocks, so a failed reload does not stop the chart
    ''' from being rebuilt.
    ''' </summary>
    Private Sub AdvBandedGridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles AdvBandedGridView2.FocusedRowChanged
        Try
            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(AdvBandedGridView2, colid2)
            SqlDataSource2.Fill()
        Catch ex As Exception
        Finally
        End Try
        ' Series 0 is cleared and refilled with exactly two points, Credit and Debit. Their values
        ' come from the first summaries of colCredit and colDebit, and errors are swallowed.
        Try
            ChartControl1.Series(0).Points.Clear()
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Credit", GetTotal(colCredit)))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Debit", GetTotal(colDebit)))
        Catch ex As Exception
        Finally
        End Try
    End Sub
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GridControl1.Click
    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
    End Sub
    ''' <summary>
    ''' Replaces the default drawing of BandedGridColumn1 cells with text made from the cell's sign.
    ''' Negative values are labelled Debit and all other values are labelled Credit, with the minus
    ''' sign removed.
    ''' </summary>
    Private Sub AdvBandedGridView2_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView2.CustomDrawCell
        If e.Column Is BandedGridColumn1 Then
            Dim bounds As Rectangle = e.Bounds
            ' The text rectangle is moved 5 pixels up and 5 pixels right of the cell bounds.
            bounds.Y -= 5
            bounds.X += 5
            ' For example, -250 is drawn as "250 Debit", 300 as "300 Credit", and 0 as "0 Credit".
            e.Appearance.DrawString(e.Cache, IIf(e.DisplayText < 0, e.DisplayText.ToString.Replace("-", "") & " Debit", e.DisplayText.ToString.Replace("-", "") & " Credit"), bounds)
            ' Setting Handled stops the grid from drawing its own text on top of the custom
            ' string.
            e.Handled = True
        End If
    End Sub
End Class
