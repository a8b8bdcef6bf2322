' Builds a ribbon page for a grid of sales returns per item, fills the grid from SqlDataSource1
' for a company and date range, and wires the ribbon buttons to grid printing, Excel export,
' report output and mail actions. On load, both dates are set to today, the page is built and the
' data source is filled; the Search button, the Refresh button and each Clear button fill it again
' the same way. Reporting builds Rpt_SaleReturn_ItemWIse for the company and the two dates once a
' grid row with a positive Item_Code is focused, then prints, previews, exports or mails it
' according to the mode. Every handler wraps its work in the delegate f and invokes it at once on
' the calling thread. The mail-setting popup lives in a Shared field, so it is built on the first
' click and reused afterwards.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Public Class Sales_Return_ItemWise_Report
    ' The parameterless action the ribbon handlers wrap and invoke.
    Private Delegate Sub f()

    ''' <summary>
    ''' Both arrays need two elements: index 0 is the caption and index 1 is the Name, and the
    ''' category Name is what is matched to find an earlier copy. Every item and group is a local
    ''' here, so the only links back to this instance are the AddHandler delegates and the check-box
    ''' lambdas, which reach this instance's grid and data source.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)

        GlobalModule.HideAllHeader()
        Dim rbiFixedGroup As BarEditItem
        Dim rbiShowFooter As BarEditItem
        Dim rbiSmoothScrolling As BarEditItem
        Dim pageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        pageCategory.AutoStretchPageHeaders = True
        pageCategory.Name = CategoryCaptionAndName(1)

        ' Create an empty page and add it to the Ribbon.
        Dim page As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        page.Name = PageCaptionAndName(1)

        ' Add the page to a category. Note that a page can be added to the Ribbon's Pages collection.
        ' It's a good practice to create only one instance of each category and page.
        ' You can check that the current category is already added to the Ribbon to avoid duplication.

        For Each categ As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If categ.Name = pageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(categ)
                Startup.RibbonControl1.Pages.Remove(page)
                Exit For
            End If

        Next

        ' The page joins the category here, but the category reaches the ribbon only after every
        ' group has been built.
        pageCategory.Pages.Add(page)

        'Create groups And add them to the appropriate page.
        ' Note that a group can be added to the page's Groups collection only.

        Dim pgiQuickPrint As New BarButtonItem(Startup.RibbonControl1.Manager,
                "Quick Print")
        ' Each item takes a fresh Id from the ribbon's manager, so ids do not clash with those of
        ' items built on earlier runs of this method.
        pgiQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Image paths are relative, so they resolve against the process's current directory. A
        ' missing file throws out of CreateOwnPage and is logged by the Catch in the load lambda;
        ' the rest of the page and the first fill are then skipped.
        pgiQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler pgiQuickPrint.ItemClick, AddressOf Me.BarButtonItemPrint

        Dim bsiExportTo As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bsiExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pgiPDF As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        pgiPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        pgiPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pgiRpt As New DevExpress.XtraBars.BarButtonItem()
        pgiRpt.Caption = "Report"
        pgiRpt.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pgiRpt.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        pgiRpt.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        pgiRpt.ActAsDropDown = False
        ' The Report button opens the grid's own print preview, not the Rpt_SaleReturn_ItemWIse
        ' report that Reporting builds.
        AddHandler pgiRpt.ItemClick, AddressOf Me.BarButtonItemPreview

        Dim popupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim pgiQuickPrint_pp As New BarButtonItem(Startup.RibbonControl1.Manager,
                "Quick Print")
        pgiQuickPrint_pp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pgiQuickPrint_pp.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler pgiQuickPrint_pp.ItemClick, AddressOf Me.BarButtonItem_Print

        Dim bsiExportTo_pp As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bsiExportTo_pp.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pgiPDF_pp As New DevExpress.XtraBars.BarButtonItem()
        pgiPDF_pp.Caption = "PDF"
        pgiPDF_pp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pgiPDF_pp.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        bsiExportTo_pp.AddItems(pgiPDF_pp)

        popupMenu1.ItemLinks.AddRange(
            New BarItem() {pgiQuickPrint_pp})
        bsiExportTo.AddItems(pgiPDF)

        Dim pg_actionGroup As New RibbonPageGroup("Action")
        pg_actionGroup.ShowCaptionButton = False
        pg_actionGroup.AllowTextClipping = False
        pg_actionGroup.ItemLinks.AddRange(
            New BarItem() {pgiRpt})

        Dim pgiRefresh As New DevExpress.XtraBars.BarButtonItem()
        pgiRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pgiRefresh.Caption = "Refresh"
        pgiRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim pg_refreshGroup As New RibbonPageGroup("Refresh")
        pg_refreshGroup.ShowCaptionButton = False
        pg_refreshGroup.AllowTextClipping = False
        pg_refreshGroup.ItemLinks.AddRange(
            New BarItem() {pgiRefresh})
        ' Refresh runs the same query again with the dates currently in the two date editors.
        AddHandler pgiRefresh.ItemClick, AddressOf Me.BarButtonItem_Refresh


        Dim pg_ExpExcel As New RibbonPageGroup("Export To Excel")
        pg_ExpExcel.ShowCaptionButton = False
        pg_ExpExcel.AllowTextClipping = False

        Dim pgiExportToExcel As New DevExpress.XtraBars.BarButtonItem()

        With pgiExportToExcel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With

        ' Export To Excel writes the grid's current view to an .xls file through ExporttoItem.
        AddHandler pgiExportToExcel.ItemClick, AddressOf Me.BarButtonItem_ExporttoSaleItemRpt
        pg_ExpExcel.ItemLinks.AddRange(
            New BarItem() {pgiExportToExcel})


        Dim pgiClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These three glyphs come by key from ImageCollection1, not from files on disk.
        pgiClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        pgiClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pgiClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        pgiClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        pgiClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pgiClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        pgiClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        pgiClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim pg_additionalGroup As New RibbonPageGroup("Additional")
        pg_additionalGroup.ShowCaptionButton = False
        pg_additionalGroup.AllowTextClipping = False
        pg_additionalGroup.ItemLinks.AddRange(
            New BarItem() {pgiClearGroup, pgiClearSort, pgiClearFilter})

        ' Each Clear handler also calls refresh, so the data is fetched from the database again
        ' after the grid setting is reset.
        AddHandler pgiClearFilter.ItemClick, AddressOf Me.BarButtonItem_ClearFilter
        AddHandler pgiClearSort.ItemClick, AddressOf Me.BarButtonItem_ClearSort
        AddHandler pgiClearGroup.ItemClick, AddressOf Me.BarButtonItem_ClearGroup

        Dim Fixedbareditem As New BarEditItem
        ' The box starts checked whatever the grid's AllowFixedGroups value is. The first click
        ' therefore reads True in the handler and turns fixed groups off, and the second click
        ' reads False and turns them on.
        Fixedbareditem.EditValue = True
        Fixedbareditem.EditWidth = 110
        Fixedbareditem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim FixedEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        FixedEdit.GlyphAlignment = HorzAlignment.Default
        FixedEdit.Caption = "Fixed Group Top"
        FixedEdit.AllowFocused = False
        Fixedbareditem.Edit = FixedEdit
        rbiFixedGroup = Fixedbareditem
        rbiFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        ' The handler is attached to the repository check edit, not to the bar item, and it reads
        ' the bar item's EditValue through the captured local rbiFixedGroup.
        AddHandler rbiFixedGroup.Edit.EditValueChanged, Sub()
                                                            Dim OneItem As New f(Sub()
                                                                                     ' EditValue still holds the value from before the
                                                                                     ' click, so False means the box has just been checked.
                                                                                     If rbiFixedGroup.EditValue = False Then
                                                                                         Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                                     Else
                                                                                         Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                                     End If
                                                                                 End Sub)
                                                            OneItem.Invoke()
                                                        End Sub

        Dim ShowFooterbareditem As New BarEditItem
        ' Checked at start, which matches the designer's ShowFooter = True.
        ShowFooterbareditem.EditValue = True
        ShowFooterbareditem.EditWidth = 110
        ShowFooterbareditem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim ShowFooterEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        ShowFooterEdit.GlyphAlignment = HorzAlignment.Default
        ShowFooterEdit.Caption = "Show Footer"
        ShowFooterEdit.AllowFocused = False
        ShowFooterbareditem.Edit = ShowFooterEdit
        rbiShowFooter = ShowFooterbareditem

        rbiShowFooter.Edit.Appearance.BackColor = Color.Transparent
        ' For example, the first click reads True and hides the footer, and a second click reads
        ' False and shows it again.
        AddHandler rbiShowFooter.Edit.EditValueChanged, Sub()
                                                            Dim OneItem As New f(Sub()
                                                                                     ' False is the value from before the click: the box
                                                                                     ' has just been checked, so the footer is shown.
                                                                                     If rbiShowFooter.EditValue = False Then
                                                                                         Me.GridView1.OptionsView.ShowFooter = True
                                                                                     Else
                                                                                         Me.GridView1.OptionsView.ShowFooter = False
                                                                                     End If
                                                                                 End Sub)
                                                            OneItem.Invoke()
                                                        End Sub

        Dim SmoothScrollingbareditem As New BarEditItem
        ' The box starts checked whatever the grid's AllowPixelScrolling value is, so the first
        ' click reads True and turns pixel scrolling off.
        SmoothScrollingbareditem.EditValue = True
        SmoothScrollingbareditem.EditWidth = 110
        SmoothScrollingbareditem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim rbsmoothScroll As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        rbsmoothScroll.GlyphAlignment = HorzAlignment.Default
        rbsmoothScroll.Caption = "Smooth Scrolling"
        rbsmoothScroll.AllowFocused = False
        SmoothScrollingbareditem.Edit = rbsmoothScroll
        rbiSmoothScrolling = SmoothScrollingbareditem
        rbiSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler rbiSmoothScrolling.Edit.EditValueChanged, Sub()
                                                                 Dim OneItem As New f(Sub()
                                                                                          ' False is the value from before the click: the box
                                                                                          ' has just been checked. The box starts checked.
                                                                                          If rbiSmoothScrolling.EditValue = False Then
                                                                                              Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                                          Else
                                                                                              Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                                          End If
                                                                                      End Sub)
                                                                 OneItem.Invoke()
                                                             End Sub


        Dim pg_viewGroup As New RibbonPageGroup("View")
        pg_viewGroup.ShowCaptionButton = False
        pg_viewGroup.AllowTextClipping = False
        ' The items appear in this order: Show Footer, Fixed Group Top, Smooth Scrolling.
        pg_viewGroup.ItemLinks.AddRange(
                   New BarItem() {rbiShowFooter, rbiFixedGroup, rbiSmoothScrolling})

        Dim ps_Send As New DevExpress.XtraBars.BarButtonItem()
        ps_Send.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ps_Send.Caption = "Send" & vbNewLine & "Message"
        ps_Send.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        AddHandler ps_Send.ItemClick, AddressOf Me.BarButtonItem_Sms

        Dim pgiMail As New BarSubItem

        pgiMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        pgiMail.Caption = "Mail"
        pgiMail.LargeGlyph = New Bitmap("Images\CheckNames.png")

        Dim rbiOnlyMail As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        rbiOnlyMail.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True

        rbiOnlyMail.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler rbiOnlyMail.ItemClick, AddressOf Me.BarButtonItem_MailInvoiceOnly

        ' The caption uses DevExpress HTML tags for a larger title and a gray second line.
        ' AllowHtmlText makes the tags render, and the NoWrap settings below keep each line whole
        ' in the menu.
        Dim rbirbiMailMessage As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        rbirbiMailMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        rbirbiMailMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        ' This item leads to Reporting in MAIL_RECEIPT_ALSO_MESSAGE mode, so it needs a focused
        ' row with a positive Item_Code.
        AddHandler rbirbiMailMessage.ItemClick, AddressOf Me.BarButtonItem_MailInvoiceAlsoMessage

        rbiOnlyMail.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap
        rbirbiMailMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = WordWrap.NoWrap

        Dim pg_MailExcel As New RibbonPageGroup("Notify")

        ' Only the Notify group shows a caption button, and clicking it opens the Shared mail and
        ' SMS settings popup.
        pg_MailExcel.ShowCaptionButton = True
        pg_MailExcel.AllowTextClipping = False
        AddHandler pg_MailExcel.CaptionButtonClick, AddressOf BarButtonItemMail_Setting

        ' Only the Receipt With Message item is added to the Mail drop-down.
        pgiMail.AddItems(rbirbiMailMessage)
        pg_MailExcel.ItemLinks.AddRange(
              New BarItem() {pgiMail})
        ' Groups appear left to right in this order: Action, Refresh, Export To Excel, View,
        ' Additional, Notify.
        page.Groups.AddRange(New RibbonPageGroup() {pg_actionGroup, pg_refreshGroup,
                                                   pg_ExpExcel, pg_viewGroup,
                                                   pg_additionalGroup, pg_MailExcel})

        ' The category is added only after its page holds every group. Selecting the page brings
        ' this report's tab to the front.
        Startup.RibbonControl1.PageCategories.Add(pageCategory)
        Startup.RibbonControl1.SelectedPage = page

    End Sub
    ''' <summary>
    ''' The Function has no declared return type and no Return, so callers receive Nothing; every
    ''' handler ignores the result.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        Try
            Dim Item_Code As Integer = 0
            ' Item_Code only gates the action. The report is built from the company code and the
            ' two dates, not from this code. A missing value converts to 0 and reaches the message
            ' in the Else branch; a DBNull value cannot be converted and ends in the Catch.
            Item_Code = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Item_Code")
            If Item_Code > 0 Then
                GlobalModule.WaitStart()
                Dim PrtRpt As DevExpress.XtraReports.UI.XtraReport

                ' In SMS mode PrtRpt stays Nothing, which is harmless because the SMS case below
                ' does nothing with it.
                If Mode <> LanroVel.Reporting.SMS Then
                    PrtRpt = New Rpt_SaleReturn_ItemWIse(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)
                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                GlobalModule.WaitStop()

                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        ' ReportPrintTool.Print sends the report to the default printer without
                        ' showing a print dialog.
                        Dim Pt As New ReportPrintTool(PrtRpt)
                        GlobalModule.WaitStop()
                        Pt.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim Pt As New ReportPrintTool(PrtRpt)
                        GlobalModule.WaitStop()
                        Pt.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory, and Seek(0) rewinds the stream so that the
                        ' reader starts at the first byte rather than at the end where the export
                        ' stopped.
                        Dim mailstream As New MemoryStream
                        PrtRpt.ExportToPdf(mailstream)
                        mailstream.Seek(0, SeekOrigin.Begin)
                        ' The open stream is handed to the new form through Child and is not
                        ' disposed here, so it stays usable after this method returns.
                        Child(New frmSalesReturnItemwiseReport(GlobalModule._CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, mailstream), False)

                    Case LanroVel.Reporting.CSV
                        Dim extension = LanroVel.Reporting.CSV.ToString
                        ' The suggested file name is today's short date string followed by the
                        ' mode name, for example the date followed by CSV. The path SaveFile
                        ' returns is used both for the export and for the folder prompt.
                        Dim p = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        PrtRpt.ExportToCsv(p)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' The folder is started through the shell, with the saved file's name
                            ' passed as the argument.
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(p), System.IO.Path.GetFileName(p))
                        End If
                    ' IMAGE follows the same save, alert and open-folder sequence as CSV, with
                    ' ExportToImage writing the file.
                    Case LanroVel.Reporting.IMAGE
                        Dim extension = LanroVel.Reporting.IMAGE.ToString
                        Dim p = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        PrtRpt.ExportToImage(p)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(p), System.IO.Path.GetFileName(p))
                        End If

                    ' PDF follows the same sequence, with ExportToPdf writing the file at the
                    ' chosen path.
                    Case LanroVel.Reporting.PDF
                        Dim extension = LanroVel.Reporting.PDF.ToString

                        Dim p = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        PrtRpt.ExportToPdf(p)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(p), System.IO.Path.GetFileName(p))
                        End If

                    ' WEBPAGE follows the same sequence, with ExportToHtml writing the file.
                    Case LanroVel.Reporting.WEBPAGE
                        Dim extension = LanroVel.Reporting.WEBPAGE.ToString
                        Dim p = SaveFile(extension, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        PrtRpt.ExportToHtml(p)
                        GlobalModule.alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(p), System.IO.Path.GetFileName(p))
                        End If
                    ' MAIL_RECEIPT and SMS have empty case bodies. After the row check, and for
                    ' MAIL_RECEIPT after the report is built, nothing else happens.
                    Case LanroVel.Reporting.MAIL_RECEIPT
                    Case LanroVel.Reporting.SMS
                End Select
            Else
                GlobalModule.Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' WaitStop runs here as well, so a failure while the report is being built does not
            ' leave the wait indicator showing.
            GlobalModule.WaitStop()
            Dim file = Application.StartupPath & "\\Setting\\log.txt"
            ' The log entry is a blank line, a section title and the full exception text, followed
            ' by the tail of StackTrace from its last "c". If writing the log fails, that
            ' exception leaves Reporting.
            System.IO.File.AppendAllText(file, Environment.NewLine & "SALES RETURN ITEM WISE REPORTING" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' The export writes the grid as it is shown, with its current sorting, grouping and filter,
    ''' and does nothing when the grid has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then


                Dim filename As String
                filename = "ExportToSaleItemRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleItemRpt"
                ' The default name runs the year straight into a 12-hour hour with no AM/PM
                ' marker, so a morning export and an afternoon export at the same clock time
                ' suggest the same name.
                SaveFileDialog1.FileName = "ExportToSaleItemRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If Me.SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' Process.Start with the file path opens the file in whatever program is
                    ' registered for .xls files.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString)
                    End If


                End If


            End If
        Catch ex As Exception
            ' This handler shows the error to the user and logs only ex.Message, not the full
            ' exception text.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim file = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(file, Environment.NewLine & " SALES RETURN ITEM WISE REPORT  Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' The parameters are set by position: 0 is the company code, 1 the start date and 2 the end
    ''' date. That order must match the query's parameter list. Fill runs on the calling thread, and
    ''' no Try surrounds it when it is called from the ribbon Refresh or Clear buttons.
    ''' </summary>
    Public Sub refresh()
        ' The XpoProvider prefix tells DevExpress data access which provider to use; the rest is
        ' the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The task is not awaited, so this Try only covers starting it. Anything thrown inside
            ' the task body is caught and logged inside the task and never reaches the Catch below.
            Dim t = Task.Run(
           Sub()


               ' Me.Invoke sends the lambda back to the UI thread, so all control and ribbon work
               ' happens there while the pool thread waits for it to finish.
               Me.Invoke(New f(
                         Sub()
                             Try
                                 ' Both dates are set to today before refresh reads them, so the
                                 ' first query covers a single day.
                                 DateEdit2.DateTime = Now.Date
                                 DateEdit1.DateTime = Now.Date

                                 ' The Name ctrSalesReturnItemReport is the one CreateOwnPage
                                 ' matches to remove this screen's earlier category.
                                 CreateOwnPage(New String(1) {"SaleReturnItemWiseReport", "ctrSalesReturnItemReport"}, Color.FromArgb(146, 200, 152), New String(1) {"Sale Return Item Wise Report", "pagesforSalesReturnItemReport"})
                                 refresh()
                             Catch ex As Exception
                                 Dim file = Application.StartupPath & "\\Setting\\log.txt"
                                 System.IO.File.AppendAllText(file, Environment.NewLine & "SALES RETURN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                             Finally
                                 ' Runs after the page is built and the first fill has returned, or after either fails.
                                 StopAnimation()
                             End Try
                         End Sub))
           End Sub)
        Catch ex As Exception
            Dim file = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(file, Environment.NewLine & "SALES RETURN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Search fills the grid again using whatever dates the user has typed into the two editors.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim file = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(file, Environment.NewLine & "SALES RETURN ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' This prints the grid itself, not Rpt_SaleReturn_ItemWIse, and does the same as
    ''' BarButtonItem_Print.
    ''' </summary>
    Private Sub BarButtonItemPrint(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       Me.GridView1.Print()
                   End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' This shows the grid's print preview, and it is the handler for the Action group's Report
    ''' button.
    ''' </summary>
    Private Sub BarButtonItemPreview(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       Me.GridView1.ShowPrintPreview()
                   End Sub)
        OneItem.Invoke()

    End Sub
    Private Sub BarButtonItem_Print(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        Dim OneItem As New f(
                   Sub()

                       Me.GridView1.Print()

                   End Sub)
        OneItem.Invoke()


    End Sub
    Private Sub BarButtonItem_Refresh(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       refresh()

                   End Sub)
        OneItem.Invoke()

    End Sub
    Private Sub BarButtonItem_ExporttoSaleItemRpt(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       Me.ExporttoItem()

                   End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' Sorting is cleared before the fill, and the fill does not bring the sorting back.
    ''' </summary>
    Private Sub BarButtonItem_ClearSort(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                  Sub()

                      Me.GridView1.ClearSorting()
                      refresh()
                  End Sub)
        OneItem.Invoke()

    End Sub
    Private Sub BarButtonItem_ClearGroup(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                  Sub()

                      Me.GridView1.ClearGrouping()
                      refresh()
                  End Sub)
        OneItem.Invoke()

    End Sub
    Private Sub BarButtonItem_ClearFilter(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                  Sub()

                      ' An empty filter string removes the grid's active filter before the data is
                      ' loaded again.
                      DirectCast(Me.GridView1, ColumnView).ActiveFilterString = ""
                      refresh()
                  End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' SMS mode passes the row check, then reaches an empty case in Reporting.
    ''' </summary>
    Private Sub BarButtonItem_Sms(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       Me.Reporting(LanroVel.Reporting.SMS)

                   End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' MAIL_RECEIPT mode builds the report, then reaches an empty case in Reporting.
    ''' </summary>
    Private Sub BarButtonItem_MailInvoiceOnly(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                   Sub()

                       Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT)

                   End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' This mode exports the report as a PDF in memory and opens the email form with it.
    ''' </summary>
    Private Sub BarButtonItem_MailInvoiceAlsoMessage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim OneItem As New f(
                  Sub()

                      Me.Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

                  End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' The popup and its items are built on the first click and shown at the mouse position on
    ''' every click. It is Shared because it uses no instance state.
    ''' </summary>
    Private Shared Sub BarButtonItemMail_Setting(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        Dim OneItem As New f(
            Sub()
                If mailSettingPopup IsNot Nothing Then
                    mailSettingPopup.ShowPopup(Control.MousePosition)
                    Return
                End If
                ' The popup belongs to the manager of Startup.RibbonControl1 and is kept in a
                ' Shared field, so it outlives any one instance of this class.
                Dim pop As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                Dim pgi16 As New DevExpress.XtraBars.BarButtonItem
                pgi16.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                pgi16.Caption = "Mail Setting"


                Dim pgi15 As New DevExpress.XtraBars.BarButtonItem
                pgi15.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                pgi15.Caption = "SMS Setting"

                AddHandler pgi15.ItemClick, AddressOf bbiMobile_Click
                AddHandler pgi16.ItemClick, AddressOf BarButtonItemEmail_Manager

                ' Mail Setting is listed above SMS Setting.
                pop.AddItem(pgi16)
                pop.AddItem(pgi15)
                ' The popup is stored before it is shown, so every later click takes the early
                ' Return above.
                mailSettingPopup = pop
                pop.ShowPopup(Control.MousePosition)
            End Sub)
        OneItem.Invoke()

    End Sub
    ''' <summary>
    ''' This field is Nothing until the first caption-button click and is shared by every instance
    ''' of the class.
    ''' </summary>
    Private Shared mailSettingPopup As DevExpress.XtraBars.PopupMenu
    Private Shared Sub bbiMobile_Click(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' RibbonClass.SMSMMANAGER takes no arguments, which is what lets it bind to f.
        Dim OneItem As New f(AddressOf RibbonClass.SMSMMANAGER)
        OneItem.Invoke()
    End Sub
    Private Shared Sub BarButtonItemEmail_Manager(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Email_Manager is opened through Child with False, the same call form Reporting uses for
        ' the mail form.
        Dim OneItem As New f(Sub() Child(Email_Manager, False))
        OneItem.Invoke()
    End Sub
End Class
