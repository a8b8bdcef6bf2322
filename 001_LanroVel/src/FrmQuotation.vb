' Runs the quotation list screen: it builds a ribbon page of commands, fills a master grid of
' quotations, and shows the focused quotation's detail rows in a second grid. Loading starts a
' task that marshals straight back to the UI thread, and there it styles both grids, builds the
' ribbon page and the nav bar, and fills the list. Every command works on the focused row of
' GridView1. Edit and invoice commands store its id in the shared EditRecordID before opening a
' child form. Report commands load a report layout filtered to that id, then print, export or hand
' it to a notify form. After a change the list is reloaded through refresh.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports SuperSocket.ClientEngine
Public Class FrmQuotation

#Region "Create Ribbons and Pages"
    ''' <summary>
    ''' The task is neither awaited nor observed, so Load returns at once. All setup happens later,
    ''' when RunInBackgroundThread invokes Action back on the UI thread.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim logdata As Task = Task.Run(New Action(AddressOf RunInBackgroundThread))
    End Sub
    ''' <summary>
    ''' Copies the focused row's id into the shared EditRecordID, opens the quotation editor in the
    ''' given mode, and then calls refresh so the list is reloaded. Nothing happens when CheckRow
    ''' reports no usable row. The Function returns no value, so callers get Nothing.
    ''' </summary>
    Public Function EditRecord(Action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New Frm_Quotation(Action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Same flow as EditRecord, except that the child form is New_Sale_Invoice1. The quotation id
    ''' travels to that form only through EditRecordID.
    ''' </summary>
    Public Function InvoiceRecord(Action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New New_Sale_Invoice1(Action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' The editor opens in NewRow mode, so it does not depend on a focused row.
    ''' </summary>
    Public Function NewRecord()

        Dim rowHandle As Integer = GridView1.FocusedRowHandle
        Child(New Frm_Quotation(Mode.NewRow), False)
        refresh()
    End Function
    ''' <summary>
    ''' Each array holds the caption at index 0 and the control name at index 1. The category name
    ''' is the key used to find and remove a category left from an earlier build.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()

        ' this code is for creating own page / your page 
        ''create own page 
        Dim categorypage As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        categorypage.AutoStretchPageHeaders = True
        categorypage.Name = CategoryCaptionAndName(1)
        Dim othertab As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))  '"Firm Setting"
        othertab.Name = PageCaptionAndName(1)


        ' Looks for an existing category with the same name and removes it, so building the page
        ' again does not stack duplicate categories. Exit For stops the enumeration right after
        ' the collection is modified.
        For Each cate As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If cate.Name = categorypage.Name Then
                Startup.RibbonControl1.PageCategories.Remove(cate)
                Startup.RibbonControl1.Pages.Remove(othertab)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = othertab
        categorypage.Pages.Add(othertab)
#Region "New Button"
        Dim NEWButton As New DevExpress.XtraBars.BarButtonItem()
        ' Each bar item takes a fresh Id from the ribbon's shared BarManager, so it cannot collide
        ' with items that other screens have created in the same manager.
        NEWButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        NEWButton.Caption = "New"
        ' The image path is relative, so it resolves against the process's current directory. The
        ' Bitmap constructor throws if the file is missing, and that aborts the page build.
        NEWButton.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        ' NewRecord takes no parameters. VB's relaxed delegate conversion lets it be attached to
        ' ItemClick anyway.
        AddHandler NEWButton.ItemClick, AddressOf NewRecord
        Dim GroupNew As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New")
        GroupNew.ShowCaptionButton = False
        GroupNew.AllowTextClipping = False
        GroupNew.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {NEWButton})
#End Region

        ''''''''''Remove Button
        Dim DeleteButton As New DevExpress.XtraBars.BarButtonItem()
        DeleteButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        DeleteButton.Caption = "Remove"
        DeleteButton.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        ' Deletion works on the focused row and asks for confirmation inside DeleteRow.
        AddHandler DeleteButton.ItemClick, AddressOf DeleteRow
        Dim GroupRemove As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete")
        GroupRemove.ShowCaptionButton = False
        GroupRemove.AllowTextClipping = False
        GroupRemove.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {DeleteButton})


#Region "Create Edit Item"
        ''''''''''' Edit Button
        Dim EditButton As New DevExpress.XtraBars.BarButtonItem()
        EditButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        EditButton.Caption = "Edit"
        EditButton.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler EditButton.ItemClick, AddressOf EditButtonClick


        ''''''''''''''Invoice Item 
        Dim invoice As New DevExpress.XtraBars.BarButtonItem()
        invoice.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        invoice.Caption = "Quotation To Invoice"
        invoice.LargeGlyph = New Bitmap("Images\invoice.png")
        AddHandler invoice.ItemClick, AddressOf InvoiceButtonClick

        ''''' Notify Button
        Dim NotiyButton As New DevExpress.XtraBars.BarButtonItem()
        ' This dropdown button, captioned "Invoice", prints the quotation report. A click on its
        ' main part previews the report through PrintShowClick, and its arrow opens quickpopup.
        NotiyButton.Caption = "Invoice"
        NotiyButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        NotiyButton.LargeGlyph = ImageCollection2.Images.Item("FileInternetFax.png")
        NotiyButton.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        ' With ActAsDropDown False, the button face raises ItemClick and only the arrow opens
        ' DropDownControl.
        NotiyButton.ActAsDropDown = False
        NotiyButton.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        AddHandler NotiyButton.ItemClick, AddressOf PrintShowClick

        ' quickpopup holds Quick Print, which prints the report directly, and an "Export To"
        ' submenu whose PDF item exports the report to a file.
        Dim quickpopup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim quickprint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        quickprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        quickprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler quickprint.ItemClick, AddressOf QuickPrintClick

        Dim submenu As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        submenu.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pdf As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        pdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        pdf.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler pdf.ItemClick, AddressOf PDFClick


        ' Unlike the "Invoice" button, the Report button and its popup act on the grid itself:
        ' preview and print of GridView1, not the repx report.
        Dim ReportButton As New DevExpress.XtraBars.BarButtonItem()
        ReportButton.Caption = "Report"
        ReportButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ReportButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ReportButton.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        ReportButton.ActAsDropDown = False
        AddHandler ReportButton.ItemClick, AddressOf PreviewClick

        ' popup offers a direct grid print and its own "Export To" submenu. The two popups are
        ' separate objects so each dropdown owns its own menu.
        Dim popup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim simpleButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        simpleButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        simpleButton.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler simpleButton.ItemClick, AddressOf PrintClick

        Dim submenuExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        submenuExport.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim mtd As New DevExpress.XtraBars.BarButtonItem()
        mtd.Caption = "PDF"
        mtd.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        mtd.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        submenuExport.AddItems(New DevExpress.XtraBars.BarButtonItem() {mtd})
        popup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {simpleButton, submenuExport})
        pdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        submenu.AddItems(New DevExpress.XtraBars.BarButtonItem() {pdf})
        quickpopup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {quickprint, submenu})
        ' The popups are attached only after both are fully populated.
        ReportButton.DropDownControl = popup
        NotiyButton.DropDownControl = quickpopup

        ' The Action group keeps the order Edit, Quotation To Invoice, Invoice, Report.
        Dim GroupAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        GroupAction.ShowCaptionButton = False
        GroupAction.AllowTextClipping = False
        GroupAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {EditButton, invoice, NotiyButton, ReportButton})
#End Region

        Dim RefreshButton As New DevExpress.XtraBars.BarButtonItem()
        RefreshButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshButton.Caption = "Refresh"
        RefreshButton.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim GroupRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        GroupRefresh.ShowCaptionButton = False
        GroupRefresh.AllowTextClipping = False
        GroupRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {RefreshButton})
        AddHandler RefreshButton.ItemClick, AddressOf RefreshClick

#Region "Filter Sort Items"

        ' These items reset the grid's sorting, grouping and filter. Each handler then reloads the
        ' data through refresh.
        Dim clearsortbutton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        clearsortbutton.Glyph = ImageCollection1.Images.Item("SortRemoveAllSorts.png")
        clearsortbutton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clearsortbutton.ItemClick, AddressOf clearSortClick
        Dim cleargroupbutton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        cleargroupbutton.Glyph = ImageCollection1.Images.Item("GroupItems.png")
        cleargroupbutton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler cleargroupbutton.ItemClick, AddressOf clearGroupsClick
        Dim clearonefilterbutton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        clearonefilterbutton.Glyph = ImageCollection1.Images.Item("FilterClear.png")
        clearonefilterbutton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clearonefilterbutton.ItemClick, AddressOf clearOneFilterClick

        Dim AdditionalGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        AdditionalGroup.ShowCaptionButton = False
        AdditionalGroup.AllowTextClipping = False
        AdditionalGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {cleargroupbutton, clearsortbutton, clearonefilterbutton})
#End Region

#Region "Create View Items"
        ' Check-box editors hosted in the ribbon. The starting values are True for fixed groups,
        ' False for the footer and True for smooth scrolling.
        Dim beiFixedGroups As New DevExpress.XtraBars.BarEditItem
        beiFixedGroups.EditValue = True
        beiFixedGroups.EditWidth = 110
        beiFixedGroups.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        beiFixedGroups.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        beiFixedGroups.Edit.Appearance.BackColor = Color.Transparent


        Dim beiShowFooter As New DevExpress.XtraBars.BarEditItem
        beiShowFooter.EditValue = False
        beiShowFooter.EditWidth = 110
        beiShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        beiShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        beiShowFooter.Edit.Appearance.BackColor = Color.Transparent

        Dim beismooth As New DevExpress.XtraBars.BarEditItem
        beismooth.EditValue = True
        beismooth.EditWidth = 110
        beismooth.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        beismooth.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        beismooth.Edit.Appearance.BackColor = Color.Transparent


        Dim GroupView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        GroupView.ShowCaptionButton = False
        GroupView.AllowTextClipping = False
        GroupView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {beiShowFooter, beiFixedGroups, beismooth})

        ' Each handler reads the bar item's EditValue, not the editor's, and maps False to
        ' switching the grid option on and True to switching it off.
        AddHandler beiFixedGroups.Edit.EditValueChanged, Sub()
                                                             If beiFixedGroups.EditValue = False Then
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                             Else
                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                             End If
                                                         End Sub
        AddHandler beiShowFooter.Edit.EditValueChanged, Sub()
                                                            If beiShowFooter.EditValue = False Then
                                                                GridView1.OptionsView.ShowFooter = True
                                                            Else
                                                                GridView1.OptionsView.ShowFooter = False
                                                            End If
                                                        End Sub
        AddHandler beismooth.Edit.EditValueChanged, Sub()
                                                        If beismooth.EditValue = False Then
                                                            GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                        Else
                                                            GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                        End If
                                                    End Sub

#End Region
        ' The vbCrLf splits the caption across two lines on the large ribbon button. The click
        ' opens the SMS notify form through Reporting.
        Dim sharebtn As New DevExpress.XtraBars.BarButtonItem()
        sharebtn.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        sharebtn.Caption = "Send" & vbCrLf & "Message"
        sharebtn.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler sharebtn.ItemClick, AddressOf ShareClick

        Dim SubMsg As New DevExpress.XtraBars.BarSubItem()
        SubMsg.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SubMsg.Caption = "Mail"
        SubMsg.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The captions use DevExpress HTML tags: a larger title line, then a gray description
        ' line. AllowHtmlText must be True or the tags show as plain text.
        Dim MailRecept As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        MailRecept.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        MailRecept.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler MailRecept.ItemClick, AddressOf MailReceptRow

        Dim MailRecpMsg As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        MailRecpMsg.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        MailRecpMsg.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler MailRecpMsg.ItemClick, AddressOf MailReceptMsgRow

        ' Word wrap lets the long two-line captions wrap inside the dropdown menu.
        MailRecept.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        MailRecpMsg.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim GroupNotify As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        ' Only the Notify group shows a caption button. Its click opens a menu for mail and SMS
        ' settings.
        GroupNotify.ShowCaptionButton = True
        GroupNotify.AllowTextClipping = False
        AddHandler GroupNotify.CaptionButtonClick, AddressOf CaptionButtonClick
        SubMsg.AddItems(New DevExpress.XtraBars.BarButtonItem() {MailRecept, MailRecpMsg})
        GroupNotify.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {sharebtn, SubMsg})


        ' now add these items to the Pages or GroupContainer
        othertab.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {GroupNew, GroupRemove, GroupAction, GroupRefresh, GroupView, AdditionalGroup, GroupNotify})
        ' The category is added to the ribbon last, after its page and groups are complete.
        Startup.RibbonControl1.PageCategories.Add(categorypage)

    End Sub
#End Region

#Region "Report"
    ''' <summary>
    ''' Reloads the master list of quotations. It runs after every edit, delete, clear and refresh
    ''' command.
    ''' </summary>
    Public Sub refresh()

        ' The XpoProvider=MSSqlServer prefix tells the DevExpress SqlDataSource which provider to
        ' use with the stored connection string.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameter 0 of the first query receives the current company code, so only that company's
        ' quotations are loaded.
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()

    End Sub

    ''' <summary>
    ''' Drives every report action for the focused quotation. Mode selects print, preview, file
    ''' export or a notify form. The waiting flag records whether the wait indicator is open, so the
    ''' Catch closes it only then.
    ''' </summary>
    Public Function Reporting(Mode As Reporting)
        Dim waiting As Boolean = False
        Try
            Dim quotationId As Integer = 0
            ' With no focused row, GetFocusedRowCellValue returns Nothing and CType turns it into
            ' 0, so the action ends with the selection message.
            quotationId = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
            If quotationId > 0 Then
                WaitStart()
                waiting = True
                Dim xtraRpt2 As DevExpress.XtraReports.UI.XtraReport

                ' SMS needs no report, so the layout is loaded only for the other modes.
                If Mode <> LanroVel.Reporting.SMS Then
                    xtraRpt2 = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Quotation_Report.repx", True)
                    ' The filter keeps only the chosen quotation. For example, id 42 gives
                    ' "id=42".
                    xtraRpt2.FilterString = "id=" & quotationId.ToString

                End If
                ' Export and notify modes close the wait indicator here. Print and preview close
                ' it after the print tool is built, just before the blocking print or dialog call.
                If Mode <> LanroVel.Reporting.QUICKPRINT AndAlso Mode <> LanroVel.Reporting.PRINTSHOW Then
                    WaitStop()
                    waiting = False
                End If

                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(xtraRpt2)
                        WaitStop()
                        waiting = False
                        printTool.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim preview As New DevExpress.XtraReports.UI.ReportPrintTool(xtraRpt2)
                        WaitStop()
                        waiting = False
                        preview.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory and rewound to position 0, so the notify
                        ' form reads it from the start when attaching it to the email.
                        Dim ms As New MemoryStream
                        xtraRpt2.ExportToPdf(ms)
                        ms.Seek(0, SeekOrigin.Begin)
                        Child(New frmsaleinvoicenotify(quotationId, NotifyMode.Email, ms), False)
                    Case LanroVel.Reporting.SMS
                        Child(New frmsaleinvoicenotify(quotationId, NotifyMode.SMS, Nothing), False)
                    Case LanroVel.Reporting.CSV
                        Dim extension As String = LanroVel.Reporting.CSV.ToString
                        ' SaveFile receives the mode name as the extension and the short date
                        ' followed by the mode name as the default file name. The export then
                        ' writes to the returned path.
                        Dim sv = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        xtraRpt2.ExportToCsv(sv)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            ' Starts the containing folder as the process, with the file name
                            ' passed as its argument.
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(sv), IO.Path.GetFileName(sv))
                        End If
                    Case LanroVel.Reporting.IMAGE
                        Dim extension As String = LanroVel.Reporting.IMAGE.ToString
                        Dim sv = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        xtraRpt2.ExportToImage(sv)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(sv), IO.Path.GetFileName(sv))
                        End If
                    Case LanroVel.Reporting.PDF
                        Dim extension As String = LanroVel.Reporting.PDF.ToString
                        Dim sv = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        xtraRpt2.ExportToPdf(sv)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(sv), IO.Path.GetFileName(sv))
                        End If
                    Case LanroVel.Reporting.WEBPAGE
                        Dim extension As String = LanroVel.Reporting.WEBPAGE.ToString
                        Dim sv = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        xtraRpt2.ExportToHtml(sv)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(sv), IO.Path.GetFileName(sv))
                        End If
                    Case LanroVel.Reporting.MAIL_RECEIPT

                End Select
            Else
                ' Reached when the focused id is 0 or less.
                Msg("Please select one row after do action")
            End If

        Catch ex As Exception
            ' Any failure is appended to log.txt in the Setting folder under the startup path,
            ' with a "Sale Invoice" header line. The exception is not rethrown.
            If waiting Then WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Loads the detail rows for the newly focused quotation into SqlDataSource1 by passing the row
    ''' id as query parameter 0. Any exception is discarded, so a failed load leaves the detail grid
    ''' unchanged.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try

            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "NavBars"
    ''' <summary>
    ''' Builds three nav bar groups: Group, Sort (A-Z) and Sort (Z-A). Every grid column gets one
    ''' item, captioned with its field name, and that single item is linked into all three groups.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim groupingGroup As NavBarGroup = NavBarControl1.Groups.Add
        With groupingGroup
            .Caption = "Group"
            .LargeImage = ImageCollection1.Images.Item("GroupLevel.png")
        End With
        Dim sortAscGroup As NavBarGroup = NavBarControl1.Groups.Add
        With sortAscGroup
            .Caption = "Sort (A-Z)"
            .LargeImage = ImageCollection1.Images.Item("SortUp.png")
        End With
        Dim sortDescGroup As NavBarGroup = NavBarControl1.Groups.Add
        With sortDescGroup
            .Caption = "Sort (Z-A)"
            .LargeImage = ImageCollection1.Images.Item("SortDown.png")
        End With
        Dim Navitem As NavBarItem
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Navitem = NavBarControl1.Items.Add
            With Navitem
                .Caption = col.FieldName
                ' Columns of type DateTime get a clock icon.
                If col.ColumnType.ToString = "System.DateTime" Then .SmallImage = ImageCollection1.Images.Item("Time_16x16")
            End With
            ' The "id" and "company code" columns still get an item created, but no link is added,
            ' so they cannot be grouped or sorted from the nav bar.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                    Continue For
                Case Else
                    sortAscGroup.ItemLinks.Add(Navitem)
                    sortDescGroup.ItemLinks.Add(Navitem)
                    groupingGroup.ItemLinks.Add(Navitem)
            End Select
        Next
        NavBarControl1.Groups.Add(groupingGroup)
        NavBarControl1.Groups.Add(sortAscGroup)
        NavBarControl1.Groups.Add(sortDescGroup)
    End Sub
    ''' <summary>
    ''' The active group's caption decides the action, and the clicked link's caption is the
    ''' column's field name used to look up the column.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 puts the column at the top grouping level.
            GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0

        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' Sets only this column's sort order. Sorts already set on other columns stay in
            ' place.
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
#End Region

#Region "Ribbon Button Click"
    ''' <summary>
    ''' After confirmation, deletes the focused quotation and then its line items. Each delete is
    ''' submitted separately, so a failure partway through leaves some rows already removed. Val
    ''' turns a non-numeric id into 0.
    ''' </summary>
    Private Sub DeleteRow(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            Dim db As New DataClasses1DataContext
            If Question("Are you sure to delete this Quotation?Series does not maintain.") Then
                Dim context As DataClasses1DataContext
                Dim quotationNo As String = GetRowValue(GridView1, colQuotationID)
                context = New DataClasses1DataContext
                Dim recordId As Integer = CInt(Val(GetRowValue(GridView1, colid)))
                ' FirstOrDefault returns Nothing when no quotation has this id.
                Dim quotation = (From i In context.Quotations Where i.id = recordId Select i).FirstOrDefault
                context.Quotations.DeleteOnSubmit(quotation)
                context.SubmitChanges()
                ' AsEnumerable switches to LINQ to Objects, so all Quotation_List rows are fetched
                ' and filtered by Quotation_ID in memory.
                Dim items = (From i In context.Quotation_Lists.AsEnumerable Where i.Quotation_ID = recordId Select i).ToList
                If items Is Nothing Then Exit Sub
                For Each item In items
                    context.Quotation_Lists.DeleteOnSubmit(item)
                    context.SubmitChanges()
                Next
                MessageBox.Show("Delete Record Successfull.....")
                ' The list is reloaded only after every line item has been submitted.
                refresh()
            End If
        End If
    End Sub
    Private Sub EditButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            ' EditRecord reads the focused id again itself, so both assignments hold the same
            ' value.
            EditRecordID = GetRowValue(GridView1, colid)
            EditRecord(Mode.EditRow)
        End If
    End Sub
    Private Sub InvoiceButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            ' Opens the sale invoice form in ChangeAttenstion mode to turn the focused quotation
            ' into an invoice.
            InvoiceRecord(Mode.ChangeAttenstion)
        End If
    End Sub
    ''' <summary>
    ''' The click handlers below only map a ribbon item to a Reporting mode or a grid action.
    ''' </summary>
    Private Sub PrintShowClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.PRINTSHOW)
    End Sub
    Private Sub QuickPrintClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Reporting(LanroVel.Reporting.QUICKPRINT)
    End Sub
    Private Sub PDFClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Reporting(LanroVel.Reporting.PDF)
    End Sub
    ''' <summary>
    ''' Previews and prints the grid layout itself, not the quotation report.
    ''' </summary>
    Private Sub PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub PrintClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub RefreshClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub


    ''' <summary>
    ''' Each clear command resets one grid setting and then reloads the data.
    ''' </summary>
    Private Sub clearSortClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub clearGroupsClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub clearOneFilterClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
    Private Sub ShareClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.SMS)
    End Sub
    Private Sub MailReceptRow(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT)
    End Sub
    Private Sub MailReceptMsgRow(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub
    ''' <summary>
    ''' Shared, so it uses only shared members. Every click builds a new popup with two items, Mail
    ''' Setting and SMS Setting, and shows it at the current screen mouse position.
    ''' </summary>
    Private Shared Sub CaptionButtonClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        Dim MenuManager As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim SMSMenu As DevExpress.XtraBars.BarButtonItem

        Dim SMSButton As New DevExpress.XtraBars.BarButtonItem
        SMSButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        SMSButton.Caption = "Mail Setting"
        ' SMSMenu keeps the "Mail Setting" item before SMSButton is reused for "SMS Setting". That
        ' is why EmailMenuClick is attached to SMSMenu.
        SMSMenu = SMSButton
        SMSButton = New DevExpress.XtraBars.BarButtonItem
        SMSButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        SMSButton.Caption = "SMS Setting"
        AddHandler SMSButton.ItemClick, AddressOf SmsMenuClick
        AddHandler SMSMenu.ItemClick, AddressOf EmailMenuClick

        MenuManager.AddItem(SMSMenu)
        MenuManager.AddItem(SMSButton)
        MenuManager.ShowPopup(MousePosition)
    End Sub
    Private Shared Sub SmsMenuClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()
    End Sub
    Private Shared Sub EmailMenuClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(Email_Manager, False)
    End Sub
#End Region

#Region "Form Load With Style"
    ''' <summary>
    ''' Invoke blocks the background task until Action has finished on the UI thread, because the
    ''' grids and ribbon must be touched from that thread.
    ''' </summary>
    Private Sub RunInBackgroundThread()
        Me.Invoke(New Action(AddressOf Action))
    End Sub
    ''' <summary>
    ''' The order matters. The grids are styled first, then the ribbon page is built.
    ''' ApplyingNavBars needs GridView1's columns. refresh fills the list, and StopAnimation runs
    ''' only after everything is ready.
    ''' </summary>
    Private Sub Action()
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
        GridView2.OptionsView.ShowColumnHeaders = False
        GridView2.OptionsFind.AlwaysVisible = False
        GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False


        ' "ctrQuotationChallan" is the category name CreateOwnPage uses to find and remove an
        ' earlier copy.
        CreateOwnPage(New String() {"Quotation", "ctrQuotationChallan"}, Color.FromArgb(146, 200, 152), New String() {"Quotation", "pagesforQuotationChallan"})
        ApplyingNavBars()

        refresh()
        StopAnimation()
    End Sub
#End Region

End Class
