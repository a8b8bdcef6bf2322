' Shows sales item by item for one company over a date range in a DevExpress grid, and builds a
' ribbon category and page of actions for it when the control loads. Load sets both date editors
' to today, builds the ribbon page and calls refresh, which writes the company code and the two
' dates into the SqlDataSource query and refills it. The ribbon buttons then act on GridView1
' directly, or call refresh again. Reporting builds an XtraReport2 for the same company and dates
' and prints it, previews it, exports it to a file or mails it. A shared popup on the Notify group
' opens the mail and SMS settings.
Imports System.IO
Public Class Sales_ItemWise_Report
    ''' <summary>
    ''' Both string arrays need at least two elements: index 0 is the visible caption and index 1 is
    ''' the Name used to find an earlier copy. Load passes {"SaleItemWiseReport",
    ''' "ctrSalesItemReport"} for the category and {"Sale Item Wise Report",
    ''' "pagesforSalesItemReport"} for the page. The new category is added only at the end, after
    ''' all groups are filled, and its page is then selected.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim RibbonPageCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        RibbonPageCategory.AutoStretchPageHeaders = True
        RibbonPageCategory.Name = CategoryCaptionAndName(1)
        Dim RibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        RibbonPage.Name = PageCaptionAndName(1)
        ' A category with the same Name left by an earlier load is removed, so opening the control
        ' again leaves one category and not two.
        For Each N As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If N.Name = RibbonPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(N)
                Startup.RibbonControl1.Pages.Remove(RibbonPage)
                ' The loop stops after the first match because removing from the collection it is
                ' walking over would break the enumeration.
                Exit For
            End If
        Next
        RibbonPageCategory.Pages.Add(RibbonPage)
        Dim QuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Every item takes its Id from Manager.GetNewItemId, so no two items created here share an
        ' Id within the ribbon's bar manager.
        QuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        QuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler QuickPrint.ItemClick, AddressOf QuickPrint_ItemClick
        Dim ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim PDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        PDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        PDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' This check-style button is the one item in the Action group, and it opens the grid's
        ' print preview.
        Dim reportToolStripMenuItem As New DevExpress.XtraBars.BarButtonItem()
        reportToolStripMenuItem.Caption = "Report"
        reportToolStripMenuItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        reportToolStripMenuItem.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        reportToolStripMenuItem.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        reportToolStripMenuItem.ActAsDropDown = False
        AddHandler reportToolStripMenuItem.ItemClick, AddressOf Report_ItemClick

        Dim PopupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim PrintInSub As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        PrintInSub.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PrintInSub.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler PrintInSub.ItemClick, AddressOf PrintInSub_ItemClick
        Dim ExportToInSub As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportToInSub.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim PDF1 As New DevExpress.XtraBars.BarButtonItem()
        PDF1.Caption = "PDF"
        PDF1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PDF1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportToInSub.AddItems(New DevExpress.XtraBars.BarButtonItem() {PDF1})
        PopupMenu1.ItemLinks.AddRange({PrintInSub})
        ExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {PDF})
        ' Each RibbonPageGroup built here is attached to the page only at the end, in the order
        ' Action, Refresh, Export To Excel, View, Additional, Notify.
        Dim Action As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        Action.ShowCaptionButton = False
        Action.AllowTextClipping = False
        Action.ItemLinks.AddRange({reportToolStripMenuItem})
        Dim RefreshMasterData As New DevExpress.XtraBars.BarButtonItem()
        RefreshMasterData.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        RefreshMasterData.Caption = "Refresh"
        RefreshMasterData.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim MasterData As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        MasterData.ShowCaptionButton = False
        MasterData.AllowTextClipping = False
        MasterData.ItemLinks.AddRange({RefreshMasterData})
        AddHandler RefreshMasterData.ItemClick, AddressOf RefreshMasterData_ItemClick
        Dim ExportToItem As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        ExportToItem.ShowCaptionButton = False
        ExportToItem.AllowTextClipping = False
        Dim ExportToExcel As New DevExpress.XtraBars.BarButtonItem With {
            .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
            .Caption = "Export To Excel",
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        }
        AddHandler ExportToExcel.ItemClick, AddressOf ExportToExcel_ItemClick
        ExportToItem.ItemLinks.AddRange({ExportToExcel})
        ' Clear Sort, Clear Group and Clear Filter take their glyphs by key from ImageCollection1,
        ' so those keys must exist in the collection. Each of them also reloads the data after
        ' clearing.
        Dim ClearAllSorting As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ClearAllSorting.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ClearAllSorting.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearAllSorting.ItemClick, AddressOf ClearAllSorting_ItemClick
        Dim ClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearGroup.ItemClick, AddressOf ClearGroup_ItemClick
        Dim ClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        ClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ClearFilter.ItemClick, AddressOf ClearFilter_ItemClick

        Dim Additional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        Additional.ShowCaptionButton = False
        Additional.AllowTextClipping = False
        Additional.ItemLinks.AddRange({ClearGroup, ClearAllSorting, ClearFilter})
        ' The three View check boxes below all start checked (EditValue True) and are 110 pixels
        ' wide.
        Dim FixedColumnItem = New DevExpress.XtraBars.BarEditItem()
        FixedColumnItem.EditValue = True
        FixedColumnItem.EditWidth = 110
        FixedColumnItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FixedColumnItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        FixedColumnItem.Edit.Appearance.BackColor = Color.Transparent
        ' Each of these handlers reads the bar item's stored EditValue, not the editor's value,
        ' and sets a grid option from it. A stored False turns the option on and anything else
        ' turns it off.
        AddHandler FixedColumnItem.Edit.EditValueChanged, Sub()
                                                              If FixedColumnItem.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                              End If
                                                          End Sub

        Dim ShowFooterItem = New DevExpress.XtraBars.BarEditItem()
        ShowFooterItem.EditValue = True
        ShowFooterItem.EditWidth = 110
        ShowFooterItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFooterItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        ShowFooterItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooterItem.Edit.EditValueChanged, Sub()
                                                             If ShowFooterItem.EditValue = False Then
                                                                 GridView1.OptionsView.ShowFooter = True
                                                             Else
                                                                 GridView1.OptionsView.ShowFooter = False
                                                             End If
                                                         End Sub

        Dim SmoothScrolling = New DevExpress.XtraBars.BarEditItem()
        SmoothScrolling.EditValue = True
        SmoothScrolling.EditWidth = 110
        SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                              If SmoothScrolling.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                              End If
                                                          End Sub

        ' The View group holds the footer, fixed-group and smooth-scrolling check boxes. Despite
        ' its variable name, it is an ordinary page group.
        Dim MessagePage As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        MessagePage.ShowCaptionButton = False
        MessagePage.AllowTextClipping = False
        MessagePage.ItemLinks.AddRange({ShowFooterItem, FixedColumnItem, SmoothScrolling})
        Dim SMS As New DevExpress.XtraBars.BarButtonItem()
        SMS.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SMS.Caption = "Send" & vbNewLine & "Message"
        SMS.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler SMS.ItemClick, AddressOf SMS_ItemClick

        Dim Mail As New DevExpress.XtraBars.BarSubItem()
        Mail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Mail.Caption = "Mail"
        Mail.LargeGlyph = New Bitmap("Images\CheckNames.png")
        ' Captions use DevExpress HTML tags, so AllowHtmlText must be True or the tags would show
        ' as plain text.
        Dim OnlyBill1 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        OnlyBill1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        OnlyBill1.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler OnlyBill1.ItemClick, AddressOf OnlyBill1_ItemClick
        Dim ReceiptWithMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        ReceiptWithMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        ReceiptWithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler ReceiptWithMessage.ItemClick, AddressOf ReceiptWithMessage_ItemClick
        ' NoWrap keeps the two-line HTML caption from being wrapped further inside the dropdown
        ' menu.
        OnlyBill1.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ReceiptWithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Dim Notify As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        ' ShowCaptionButton is True only for this group. Its caption button raises
        ' Notify_CaptionButtonClick, which opens the mail and SMS settings popup.
        Notify.ShowCaptionButton = True
        Notify.AllowTextClipping = False
        AddHandler Notify.CaptionButtonClick, AddressOf Notify_CaptionButtonClick
        ' The Mail dropdown lists only the receipt-with-message entry.
        Mail.AddItems(New DevExpress.XtraBars.BarButtonItem() {ReceiptWithMessage})
        Notify.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Mail})
        RibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Action, MasterData, ExportToItem, MessagePage, Additional, Notify})
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory)
        Startup.RibbonControl1.SelectedPage = RibbonPage
    End Sub
    ''' <summary>
    ''' The report is built only if the grid's focused row has a positive Item_Code. If no row is
    ''' focused, the cell value is Nothing and converts to 0, so the user gets a message and the
    ''' method leaves before WaitStart, which leaves no wait indicator open.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting) As Object
        Try
            Dim Item_Code As Integer = 0
            Item_Code = CType(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Item_Code")
            If Item_Code <= 0 Then
                Msg("Please select one row after do action")
                Exit Function
            End If
            WaitStart()
            Dim Report As DevExpress.XtraReports.UI.XtraReport
            '----------------acion start from here-------------------
            If Mode <> LanroVel.Reporting.SMS Then
                Report = New XtraReport2(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
            End If
            ' The wait indicator covers building the report only, not the dialogs below.
            WaitStop()
            Select Case Mode
                Case LanroVel.Reporting.QUICKPRINT
                    ' QUICKPRINT sends the report straight to the default printer, while PRINTSHOW
                    ' opens a preview dialog first.
                    Dim Printer As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                    WaitStop()
                    Printer.Print()
                Case LanroVel.Reporting.PRINTSHOW
                    Dim Printer As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                    WaitStop()
                    Printer.ShowPreviewDialog()
                Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                    ' The PDF is written into memory and the stream is rewound to position 0, so
                    ' the opened form reads it from the start. The stream is not disposed here; it
                    ' is handed to frmSalesItemwiseReport together with the company, the dates and
                    ' NotifyMode.Email.
                    Dim Stream As New MemoryStream()
                    Report.ExportToPdf(Stream)
                    Stream.Seek(0, System.IO.SeekOrigin.Begin)
                    Child(New frmSalesItemwiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, Stream), False)
                Case LanroVel.Reporting.CSV
                    ' The suggested file name is the current short date followed by the mode name,
                    ' for example the date text then "CSV". The user chooses the final path
                    ' through SaveFile.
                    Dim fileName = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                    Report.ExportToCsv(fileName)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        ' Process.Start launches the folder that holds the saved file and passes
                        ' the file name as its argument.
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(fileName), Path.GetFileName(fileName))
                    End If
                Case LanroVel.Reporting.IMAGE
                    Dim fileName = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                    Report.ExportToImage(fileName)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(fileName), Path.GetFileName(fileName))
                    End If
                Case LanroVel.Reporting.PDF
                    Dim fileName = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                    Report.ExportToPdf(fileName)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(fileName), Path.GetFileName(fileName))
                    End If
                Case LanroVel.Reporting.WEBPAGE
                    Dim fileName = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                    Report.ExportToHtml(fileName)
                    alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                    If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                        System.Diagnostics.Process.Start(Path.GetDirectoryName(fileName), Path.GetFileName(fileName))
                    End If
                ' MAIL_RECEIPT and SMS match no action, so the call ends here without output.
                Case LanroVel.Reporting.MAIL_RECEIPT
                Case LanroVel.Reporting.SMS
            End Select
        Catch ex As Exception
            ' WaitStop runs again here so that an exception raised before the earlier WaitStop
            ' does not leave the indicator showing.
            WaitStop()
            ' The log entry is the full exception text followed by the part of the stack trace
            ' from its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Exports only the grid view as shown to the user, with its current grouping, sorting and
    ''' filter, not the report. Nothing happens when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim fileDefaultName As String = "ExportToSaleItemRpt" 'file name to export data
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = fileDefaultName
                ' hh is the 12-hour clock, so a save at 2:05 PM ends the name in "02_05".
                SaveFileDialog1.FileName = fileDefaultName + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The length check guards against a blank name even after the user presses OK.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString) 'TO EXPORT IN GIVEN FOLDER
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString) 'OPEN FILE AFTER EXPORTING
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failed export is both shown to the user and appended to the shared log file.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid's data source from the database. Load, the Search button, the Refresh
    ''' button and the three Clear buttons all call it.
    ''' </summary>
    Public Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which provider to use. The rest
        ' of the connection string comes from application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so the query must declare them in this order: company
        ' code, start date, end date.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run only delays the work until after Load has returned. Invoke puts the whole
            ' body back on the UI thread, which is needed because it touches controls and the
            ' ribbon. This Try covers only the scheduling of the task; errors raised inside the
            ' lambda are logged by the Try within it.
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both dates are set to today before refresh runs, so the
                                        ' first load shows only today's sales.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        CreateOwnPage({"SaleItemWiseReport", "ctrSalesItemReport"}, Color.FromArgb(146, 200, 152), {"Sale Item Wise Report", "pagesforSalesItemReport"})
                                        refresh()
                                    Catch ex As Exception
                                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                    Finally
                                        ' StopAnimation is in Finally so the loading animation
                                        ' ends even when building the page or loading the data
                                        ' throws.
                                        StopAnimation()
                                    End Try
                                End Sub)
                     End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The search button reloads using whatever dates are in the two editors at that moment.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALES ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' This prints the grid itself, not the XtraReport2 report that Reporting builds.
    ''' </summary>
    Private Sub QuickPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub Report_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub PrintInSub_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub RefreshMasterData_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        refresh()
    End Sub

    Private Sub ExportToExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Me.ExporttoItem()
    End Sub

    ''' <summary>
    ''' After clearing the sort, the data is also reloaded from the database.
    ''' </summary>
    Private Sub ClearAllSorting_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub ClearGroup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub ClearFilter_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string removes every column and custom filter at once.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    ''' <summary>
    ''' SMS mode builds no report and matches no action in Reporting, so this click has no visible
    ''' effect beyond the row check.
    ''' </summary>
    Private Sub SMS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.SMS)
    End Sub

    Private Sub OnlyBill1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT)
    End Sub

    Private Sub ReceiptWithMessage_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub

    ''' <summary>
    ''' The popup is Shared, so every instance of this control reuses the one popup built on the
    ''' first caption-button click.
    ''' </summary>
    Private Shared NotifyPopup As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' Builds the popup on the first click and shows it at the current mouse position in screen
    ''' coordinates on every click. It is Shared because it uses only Startup and the setting
    ''' handlers.
    ''' </summary>
    Private Shared Sub Notify_CaptionButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        If NotifyPopup IsNot Nothing Then
            NotifyPopup.ShowPopup(MousePosition)
            Return
        End If
        ' The popup is built from the main ribbon's bar manager so its items render and behave
        ' like the other ribbon items.
        Dim PopupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim Mail As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
        Dim SMS As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
        AddHandler SMS.ItemClick, AddressOf SMSSetting_ItemClick
        AddHandler Mail.ItemClick, AddressOf MailSetting_ItemClick
        PopupMenu1.AddItem(Mail)
        PopupMenu1.AddItem(SMS)
        NotifyPopup = PopupMenu1
        PopupMenu1.ShowPopup(MousePosition)
    End Sub

    ''' <summary>
    ''' Opens the SMS manager through RibbonClass.
    ''' </summary>
    Private Shared Sub SMSSetting_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()
    End Sub

    ''' <summary>
    ''' Opens Email_Manager through Child, passing False as with the mail form in Reporting.
    ''' </summary>
    Private Shared Sub MailSetting_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(Email_Manager, False)
    End Sub
End Class
