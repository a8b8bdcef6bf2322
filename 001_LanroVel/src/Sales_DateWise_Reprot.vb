' Builds a sales-by-date screen: a grid filled from a SQL query over a company code and a
' start/end date range, plus its own ribbon page in the shared Startup ribbon that drives it. Load
' sets both date pickers to today, builds the page through CreateOwnPage and runs refresh, which
' pushes the company code and dates into the data source and refills it. The search button, the
' Refresh item and the clear-sort/group/filter items all run refresh again. Print, preview and
' Excel export work on the grid itself, while Reporting builds a separate XtraReport4 over the
' same date range to print, preview, export or pass as a PDF stream to an email form. Errors are
' caught locally, then shown or appended to Setting\log.txt under the application folder, and are
' not rethrown.
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon

''' <summary>
''' Both refresh and Reporting read _CompanyCode and the DateEdit1/DateEdit2 range. The grid and the
''' report therefore cover the same company and dates only while the pickers are left unchanged
''' between a refresh and a report.
''' </summary>
Public Class Sales_DateWise_Reprot
    ''' <summary>
    ''' Each array is {caption, name}: index 0 is the visible text and index 1 the Name used to find
    ''' an earlier copy. For example, {"SaleDateWiseReport", "ctrSalesDateReport"} gives a category
    ''' captioned SaleDateWiseReport, and the Name ctrSalesDateReport is what the next call matches
    ''' on.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim CategoryPage As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim MyNewPage As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
        Dim chk As RibbonPageCategory
        ' Looks for a category already in the ribbon with the same Name, so opening the screen
        ' again drops the earlier category before the new one is added at the end. Exit For stops
        ' at the first match, so at most one old category is removed per call.
        For Each chk In Startup.RibbonControl1.TotalPageCategory
            If chk.Name = CategoryPage.Name Then
                Startup.RibbonControl1.PageCategories.Remove(chk)
                Startup.RibbonControl1.Pages.Remove(MyNewPage)
                Exit For
            End If
        Next
        CategoryPage.Pages.Add(MyNewPage) '...and add it to the PageCategory
        Dim PrintItem As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' Each item takes a fresh Id from the manager's GetNewItemId; the same step is repeated
        ' for every item built below.
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        ' Bitmap paths are relative and resolve against the process's current directory. A missing
        ' file throws from the Bitmap constructor, which ends CreateOwnPage before the category is
        ' added to the ribbon.
        PrintItem.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler PrintItem.ItemClick, AddressOf PrintItem_ItemClick

        Dim ExportType As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportType.Glyph = New Bitmap("Images\SaveHollow.png")
        PrintItem = New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        PrintItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim pdfexport = PrintItem

        PrintItem = New BarButtonItem
        PrintItem.Caption = "Report"
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        PrintItem.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown False splits the button. Clicking its body raises
        ' ItemClick (report_ItemClick, a grid print preview), while its arrow opens
        ' DropDownControl, the PopUp assigned below.
        PrintItem.ButtonStyle = BarButtonStyle.DropDown
        PrintItem.ActAsDropDown = False
        Dim report = PrintItem

        AddHandler report.ItemClick, AddressOf report_ItemClick
        Dim PopUp As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        PrintItem = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        PrintItem.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim QuickPrint2 = PrintItem

        AddHandler QuickPrint2.ItemClick, AddressOf PrintItem_ItemClick2


        Dim ExportType2 As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportType2.Glyph = New Bitmap("Images\SaveHollow.png")
        PrintItem = New BarButtonItem
        PrintItem.Caption = "PDF"
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        PrintItem.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim pdfexport2 = PrintItem
        ExportType2.AddItems(pdfexport2)
        ' The popup's only link is QuickPrint2, which prints the grid through
        ' PrintItem_ItemClick2.
        PopUp.ItemLinks.AddRange(New BarItem() {QuickPrint2})
        report.DropDownControl = PopUp

        ExportType.AddItems(pdfexport)
        ' The Action group links only the Report button; Quick Print is reached through that
        ' button's arrow.
        Dim printAndReport As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        printAndReport.ItemLinks.AddRange(New BarItem() {report})

        PrintItem = New BarButtonItem
        PrintItem.Id = Startup.RibbonControl1.Manager.GetNewItemId
        PrintItem.Caption = "Refresh"
        PrintItem.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim refresh = PrintItem

        Dim refresh_meth As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        refresh_meth.ItemLinks.AddRange(New BarItem() {refresh})

        AddHandler refresh.ItemClick, AddressOf refresh_ItemClick


        Dim ExportToExcel As New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim ExportToExcelItem As BarButtonItem = New BarButtonItem()
        With ExportToExcelItem
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler ExportToExcelItem.ItemClick, AddressOf ExportToExcelItem_ItemClick

        ExportToExcel.ItemLinks.AddRange(New BarItem() {ExportToExcelItem})

        Dim clearsort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' The Additional group's glyphs come from ImageCollection1 by key, not from files under
        ' Images.
        clearsort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        clearsort.Id = Startup.RibbonControl1.Manager.GetNewItemId

        AddHandler clearsort.ItemClick, AddressOf clearsort_ItemClick
        Dim cleargroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        cleargroup.Glyph = ImageCollection1.Images("GroupItems.png")
        cleargroup.Id = Startup.RibbonControl1.Manager.GetNewItemId

        AddHandler cleargroup.ItemClick, AddressOf cleargroup_ItemClick
        Dim clearfilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        clearfilter.Glyph = ImageCollection1.Images("FilterClear.png")
        clearfilter.Id = Startup.RibbonControl1.Manager.GetNewItemId

        AddHandler clearfilter.ItemClick, AddressOf clearfilter_ItemClick
        Dim additionaloption As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        additionaloption.ItemLinks.AddRange(New BarItem() {cleargroup, clearsort, clearfilter})
        Dim ChangeFixedGroup As New BarEditItem()
        With ChangeFixedGroup
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        End With
        ChangeFixedGroup.Edit.Appearance.BackColor = Color.Transparent
        ' Each View check box starts checked (EditValue True). Its handler compares the bar item's
        ' EditValue with False and sets the grid option to the opposite: a held value of True
        ' turns AllowFixedGroups off, and False turns it on.
        AddHandler ChangeFixedGroup.Edit.EditValueChanged, Sub()
                                                               If ChangeFixedGroup.EditValue = False Then ' FOR FIXED GROUP TOP CHANGE
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                               Else
                                                                   GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                               End If
                                                           End Sub
        Dim ShowFooter As New BarEditItem()
        With ShowFooter
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        End With
        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        ' Same pattern: a held value of False shows the grid footer, and True hides it.
        AddHandler ShowFooter.Edit.EditValueChanged, Sub()
                                                         If ShowFooter.EditValue = False Then ' FOR Show Footer CHANGE
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub
        Dim FillByDisplayedRows As New BarEditItem()
        With FillByDisplayedRows
            .EditValue = True
            .EditWidth = 110
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        End With
        FillByDisplayedRows.Edit.Appearance.BackColor = Color.Transparent
        ' Same pattern, acting on AllowPixelScrolling, which is the option the Smooth Scrolling
        ' caption refers to.
        AddHandler FillByDisplayedRows.Edit.EditValueChanged, Sub()
                                                                  If FillByDisplayedRows.EditValue = False Then ' FOR Smooth Scrolling CHANGE
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub
        ' The View group shows the boxes in this array's order: Show Footer, Fixed Group Top,
        ' Smooth Scrolling.
        Dim _View_ As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        _View_.ItemLinks.AddRange(New BarItem() {ShowFooter, ChangeFixedGroup, FillByDisplayedRows})
        Dim SendMessage As New BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}
        AddHandler SendMessage.ItemClick, AddressOf SendMessage_ItemClick
        Dim mailgroup = New BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        ' The tags render only because AllowHtmlText is True: a larger first line, then a gray
        ' description line after the <br>.
        Dim OnlyReceipt As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True}
        OnlyReceipt.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler OnlyReceipt.ItemClick, AddressOf OnlyReceipt_ItemClick
        Dim ReceiptWithMessage = New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True}
        ReceiptWithMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler ReceiptWithMessage.ItemClick, AddressOf ReceiptWithMessage_ItemClick
        ' NoWrap keeps each HTML line of the two mail captions on one line in the menu.
        OnlyReceipt.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ReceiptWithMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        ' ShowCaptionButton is True only for this group, so Notify alone shows the corner button
        ' that opens the shared settings popup in Notifypg_CaptionButtonClick.
        Dim Notifypag As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}

        AddHandler Notifypag.CaptionButtonClick, AddressOf Notifypg_CaptionButtonClick
        ' The Mail sub-menu links only ReceiptWithMessage, which leads to Reporting in
        ' MAIL_RECEIPT_ALSO_MESSAGE mode.
        mailgroup.AddItems(ReceiptWithMessage)
        Notifypag.ItemLinks.AddRange(New BarItem() {mailgroup})
        ' Groups appear left to right in this order: Action, Refresh, Export To Excel, View,
        ' Additional, Notify.
        MyNewPage.Groups.AddRange({printAndReport, refresh_meth, ExportToExcel, _View_, additionaloption, Notifypag})
        ' The category is added only once its page and groups are complete, and selecting
        ' MyNewPage switches the ribbon to this screen's tab.
        Startup.RibbonControl1.PageCategories.Add(CategoryPage)
        Startup.RibbonControl1.SelectedPage = MyNewPage


    End Sub
    ''' <summary>
    ''' Exports the grid as currently shown to an .xls file the user picks. Nothing happens on an
    ''' empty grid (RowCount 0) or when the dialog is cancelled; any error is both shown and logged.
    ''' </summary>
    Private Sub ExporttoItem()
        Try

            If GridView1.RowCount > 0 Then
                Dim Filename = "ExportToSaleDateRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleDateRpt"
                ' The suggested name appends dd_MM_yyyy directly followed by hh_mm on the 12-hour
                ' clock with no AM/PM marker, so 02:45 and 14:45 on the same day suggest the same
                ' name.
                SaveFileDialog1.FileName = "ExportToSaleDateRpt" + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If (SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        ' Process.Start with a file path opens it with whatever program the shell
                        ' associates with .xls.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)

            ' Each Catch in this class appends to the same Setting\log.txt: a heading, then the
            ' exception text, then the stack trace from its last letter c onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Export To " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Builds XtraReport4 for the company and the DateEdit range and routes it by Mode. The focused
    ''' row only gates the action: its Invoice Date must be non-empty, but that value is never
    ''' passed to the report. There is no return type and no result is assigned, so callers get
    ''' Nothing.
    ''' </summary>
    Function Reporting(Mode As LanroVel.Reporting)
        Dim report As XtraReport
        Try
            Dim invoiceDate = ""
            invoiceDate = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Invoice Date")
            ' With no focused row, GetFocusedRowCellValue yields Nothing, and VB compares Nothing
            ' as equal to "". That case takes the Else branch and shows the select-a-row message.
            If invoiceDate <> "" Then
                WaitStart()

                ' SMS mode skips building the report. No Case below handles SMS or MAIL_RECEIPT,
                ' so those modes end once the wait indicator stops.
                If Mode <> LanroVel.Reporting.SMS Then
                    report = New XtraReport4(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)

                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                WaitStop()

                Select Case Mode
                    Case LanroVel.Reporting.QUICKPRINT
                        ' ReportPrintTool.Print sends the report to the default printer without a
                        ' dialog, while ShowPreviewDialog below opens a modal preview.
                        Dim printTool = New ReportPrintTool(report)
                        WaitStop()
                        printTool.Print()

                    Case LanroVel.Reporting.PRINTSHOW
                        Dim print = New ReportPrintTool(report)
                        WaitStop()
                        print.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim s1 As New MemoryStream()
                        report.ExportToPdf(s1)
                        ' ExportToPdf leaves the stream positioned at its end. Rewinding to 0 lets
                        ' the receiving form read the PDF from its first byte; without it, reading
                        ' would return nothing. The stream is handed over still open and is not
                        ' disposed here.
                        s1.Seek(0, SeekOrigin.Begin)
                        Child(New frmSalesDatewiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, s1), False)


                    Case LanroVel.Reporting.CSV

                        ' SaveFile gets the mode name and a default file name made of today's
                        ' short date followed by that mode name; the export then writes to
                        ' whatever path it returns.
                        Dim filename = SaveFile(LanroVel.Reporting.CSV.ToString, Now.ToShortDateString & LanroVel.Reporting.CSV.ToString)
                        report.ExportToCsv(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")

                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            ' Starts the folder path through the shell, with the bare file name as
                            ' the argument string, rather than opening the exported file itself.
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If


                    ' IMAGE, PDF and WEBPAGE repeat the CSV steps, differing only in the export
                    ' call and the mode name.
                    Case LanroVel.Reporting.IMAGE
                        Dim filename = SaveFile(LanroVel.Reporting.IMAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.IMAGE.ToString)
                        report.ExportToImage(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")

                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                    Case LanroVel.Reporting.PDF
                        Dim filename = SaveFile(LanroVel.Reporting.PDF.ToString, Now.ToShortDateString & LanroVel.Reporting.PDF.ToString)
                        report.ExportToPdf(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")

                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                    Case LanroVel.Reporting.WEBPAGE

                        Dim filename = SaveFile(LanroVel.Reporting.WEBPAGE.ToString, Now.ToShortDateString & LanroVel.Reporting.WEBPAGE.ToString)
                        report.ExportToHtml(filename)
                        alert(FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")

                        If Question("Do you want to Open location of just now saved " + Mode.ToString.ToUpper + "?") Then
                            Process.Start(Path.GetDirectoryName(filename), Path.GetFileName(filename))
                        End If
                End Select
            Else
                Msg("Please select one row after do action")
                Exit Function
            End If

        Catch ex As Exception
            ' Stops the wait indicator in case the failure came while the report was being built.
            ' The error is only logged, under Sale Invoice, and not shown to the user.
            WaitStop()
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
    ''' <summary>
    ''' Reconnects and reruns the grid's query on every call. Parameters are set by position, so the
    ''' query's first three parameters must be company code, start date and end date, in that order;
    ''' Fill then reloads the rows with these values.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider=MSSqlServer prefix is the DevExpress connection-string form that selects
        ' the SQL Server provider; the stored settings string follows it.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run returns at once and the delegate marshals everything back with Invoke, so
            ' Load finishes before the page is built. All control and ribbon work still happens on
            ' the UI thread. The Catch below sees only errors from starting the task; errors
            ' inside the delegate are logged by its own Catch.
            Dim t As Task = Task.Run(Sub()
                                         Invoke(Sub()
                                                    Try
                                                        ' Both bounds start as today at midnight, so the
                                                        ' first refresh asks for a single day.
                                                        DateEdit2.DateTime = Now.Date
                                                        DateEdit1.DateTime = Now.Date
                                                        CreateOwnPage({"SaleDateWiseReport", "ctrSalesDateReport"}, Color.FromArgb(146, 200, 152), {"Sale Date Wise Report", "pagesforSalesDateReport"})
                                                        refresh()
                                                    Catch ex As Exception
                                                        File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SALES Date WISE REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                    Finally
                                                        ' StopAnimation sits in Finally so it runs whether
                                                        ' the setup succeeds or throws.
                                                        StopAnimation()
                                                    End Try
                                                End Sub)
                                     End Sub)
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SALES Date WISE REPORT LOAD" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Reruns refresh with whatever dates are now in the pickers; errors are logged under the
    ''' SEARCH heading and not shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            refresh()

        Catch ex As Exception

            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SALES Date WISE REPORT SEARCH" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Prints GridView1 as displayed, with its current grouping, sorting and filter, not
    ''' XtraReport4. PrintItem_ItemClick2 below does the same for the drop-down's Quick Print.
    ''' </summary>
    Private Sub PrintItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub report_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub PrintItem_ItemClick2(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub refresh_ItemClick(sender As Object, e As ItemClickEventArgs)
        refresh()
    End Sub

    Private Sub ExportToExcelItem_ItemClick(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub

    ''' <summary>
    ''' Clearing sorting, grouping or the filter (an empty ActiveFilterString) only changes the
    ''' view; each of these three handlers then calls refresh, which reruns the query and reloads
    ''' the rows.
    ''' </summary>
    Private Sub clearsort_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub cleargroup_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub clearfilter_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    Private Sub SendMessage_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.SMS)
    End Sub

    Private Sub OnlyReceipt_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT)
    End Sub

    ''' <summary>
    ''' Sends a PDF of XtraReport4 to the email form through Reporting's MAIL_RECEIPT_ALSO_MESSAGE
    ''' case; a grid row with an Invoice Date must be focused first.
    ''' </summary>
    Private Sub ReceiptWithMessage_ItemClick(sender As Object, e As ItemClickEventArgs)
        Reporting(LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

    End Sub
    ''' <summary>
    ''' Shared, so one popup and its two items live for the whole process and are reused by every
    ''' instance of this screen. They stay tied to the Startup ribbon manager they were created
    ''' with.
    ''' </summary>
    Private Shared NotifyPopup As PopupMenu
    ''' <summary>
    ''' Shared, because it uses only Startup and the cursor position. The popup and its two items
    ''' are built on the first click and shown at the mouse position on every click.
    ''' </summary>
    Private Shared Sub Notifypg_CaptionButtonClick(sender As Object, e As RibbonPageGroupEventArgs)
        ' Later clicks take this early return, so the settings items are created and their
        ' handlers attached only once.
        If NotifyPopup IsNot Nothing Then
            NotifyPopup.ShowPopup(MousePosition)
            Return
        End If
        Dim pop = New PopupMenu(Startup.RibbonControl1.Manager)
        Dim MailSetting = New BarButtonItem With
        {
        .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
        .Caption = "Mail Setting"
                }
        Dim SMSSetting = New BarButtonItem With
        {
        .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True,
        .Caption = "SMS Setting"
                }
        AddHandler SMSSetting.ItemClick, AddressOf SMSSetting_ItemClick
        AddHandler MailSetting.ItemClick, AddressOf MailSetting_item_Click
        pop.AddItem(MailSetting)
        pop.AddItem(SMSSetting)
        ' Stored before showing, so a click while this popup is open takes the reuse path above.
        NotifyPopup = pop
        pop.ShowPopup(MousePosition)
    End Sub
    ''' <summary>
    ''' Shared like the popup that raises it; it opens the SMS settings through RibbonClass without
    ''' touching any instance of this screen.
    ''' </summary>
    Private Shared Sub SMSSetting_ItemClick(sender As Object, e As ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()

    End Sub
    ''' <summary>
    ''' Opens Email_Manager through Child with False, the same helper Reporting uses to show
    ''' frmSalesDatewiseReport.
    ''' </summary>
    Private Shared Sub MailSetting_item_Click(sender As Object, e As ItemClickEventArgs)

        Child(Email_Manager, False)

    End Sub


End Class
