' Shows purchases for a chosen date range in a grid bound to a SQL data source, and gives the form
' its own colored ribbon category with print, export, refresh, grid-view and notify commands. On
' load both date pickers are set to today, CreateOwnPage builds the ribbon page, and refresh fills
' the data source with the company code and the two dates as query parameters. Ribbon buttons go
' through small handlers to grid printing, to the Excel export in ExporttoItem, or to Reporting,
' which builds a report for the same company and dates and then prints, previews, mails or saves
' it according to its mode. The settings popup behind the Notify group's caption button is held in
' a Shared field, so it is built once and reused by every instance.
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraPrinting

Public Class Purchase_DateWise_Reprot
    ''' <summary>
    ''' Both array parameters are read as caption at index 0 and name at index 1; the name is what
    ''' identifies an earlier copy of the category. This changes Startup.RibbonControl1 and selects
    ''' the new page at the end, so it has to run on the UI thread.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
#Region "Own Category"
        HideAllHeader()
        '######################## OWN Catagories #################################
        Dim OwnCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        OwnCategory.AutoStretchPageHeaders = True
        OwnCategory.Name = CategoryCaptionAndName(1)
        Dim OwnRibbonPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        OwnRibbonPage.Name = PageCaptionAndName(1)
        '######################## OWN Catagories #################################
        '#########################################################################
#End Region

        ' A category left over from an earlier opening of this form has the same Name, so it is
        ' removed before the new one is added; without this step each load would stack another
        ' copy on the shared ribbon. Exit For stops the enumeration straight after the removal, so
        ' at most one match is removed.
        For Each item As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If item.Name = OwnCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(item)
                Startup.RibbonControl1.Pages.Remove(OwnRibbonPage)
                Exit For
            End If
        Next

        OwnCategory.Pages.Add(OwnRibbonPage)

#Region "Page >> OWN CUSTOM GROUP "
        ' Items are created against the shared ribbon's Manager and take their Id from
        ' GetNewItemId, which keeps them from clashing with items already on the main ribbon.
        Dim bbig1 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        bbig1.Id = Startup.RibbonControl1.Manager.GetNewItemId
        bbig1.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler bbig1.ItemClick, AddressOf Edit_Print
        Dim bbsub_Print As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bbsub_Print.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim bbsub_Export_Print As BarSubItem = bbsub_Print
        Dim bbig2 As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        bbig2.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        bbig2.Id = Startup.RibbonControl1.Manager.GetNewItemId
        Dim bbig_Export2_Print As BarButtonItem = bbig2
        Dim bbig3 As New BarButtonItem()
        bbig3.Caption = "Report"
        bbig3.Id = Startup.RibbonControl1.Manager.GetNewItemId
        bbig3.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown False splits the button. Clicking its body raises
        ' ItemClick, which calls Edit_Report for a grid print preview, while its arrow opens
        ' popupMenuview1 and its Quick Print item.
        bbig3.ButtonStyle = BarButtonStyle.DropDown
        bbig3.ActAsDropDown = False
        Dim bbig_Rpt_Print As BarButtonItem = bbig3
        AddHandler bbig_Rpt_Print.ItemClick, AddressOf Edit_Report
        Dim popupMenuview1 As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim bbig1_view As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        bbig1_view.Id = Startup.RibbonControl1.Manager.GetNewItemId
        bbig1_view.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler bbig1_view.ItemClick, AddressOf Print_R_Pre
        Dim bbsub_Print1 As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        bbsub_Print1.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim bbsub_Export_Print1 As BarSubItem = bbsub_Print1
        Dim bbig2_view As New BarButtonItem()
        bbig2_view.Caption = "PDF"
        bbig2_view.Id = Startup.RibbonControl1.Manager.GetNewItemId
        bbig2_view.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim bbig_Export2_Print1 As BarButtonItem = bbig2_view
        bbsub_Export_Print1.AddItems(New BarItem() {bbig2_view})
        popupMenuview1.ItemLinks.AddRange({bbig1_view})
        bbig_Rpt_Print.DropDownControl = popupMenuview1
        bbsub_Export_Print.AddItems(New BarItem() {bbig2})

#Region "Page>>OWN CUSTOM GROUP>>Action"
        Dim actionGroup1 As New Ribbon.RibbonPageGroup("Action")
        actionGroup1.ShowCaptionButton = False
        actionGroup1.AllowTextClipping = False
        actionGroup1.ItemLinks.AddRange({bbig_Rpt_Print})

#End Region

#Region "Page>>OWN CUSTOM GROUP>>Refresh"
        Dim bbig_Rfrsh As New BarButtonItem()
        bbig_Rfrsh.Id = Startup.RibbonControl1.Manager.GetNewItemId
        bbig_Rfrsh.Caption = "Refresh"
        bbig_Rfrsh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim actionGroup2 As New Ribbon.RibbonPageGroup("Refresh")
        actionGroup2.ShowCaptionButton = False
        actionGroup2.AllowTextClipping = False
        actionGroup2.ItemLinks.AddRange({bbig_Rfrsh})
        ' Refresh reruns the query with the current picker dates, so a changed date range appears
        ' only after this button or the search button is used.
        AddHandler bbig_Rfrsh.ItemClick, AddressOf Refesh_Data

#End Region

#Region "Page>>OWN CUSTOM GROUP>>Export To Excel / All"
        Dim actionExportGroup3 As New Ribbon.RibbonPageGroup("Export To Excel")
        actionExportGroup3.ShowCaptionButton = False
        actionExportGroup3.AllowTextClipping = False
        Dim BBTN_Export_Excel As New BarButtonItem()
        With BBTN_Export_Excel
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler BBTN_Export_Excel.ItemClick, AddressOf Button_Export_Click
        actionExportGroup3.ItemLinks.AddRange({BBTN_Export_Excel})

#End Region

#Region "Page>>OWN CUSTOM GROUP>>Additional"
        Dim BCI_Clear_All_Sort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These three glyphs are looked up by key in the form's ImageCollection1, whereas the
        ' other items load their images from files under an Images folder relative to the working
        ' directory.
        BCI_Clear_All_Sort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BCI_Clear_All_Sort.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BCI_Clear_All_Sort.ItemClick, AddressOf BTN_Clr_All_Sort_Filtr_Group

        Dim BCI_ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BCI_ClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        BCI_ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BCI_ClearGroup.ItemClick, AddressOf Btn_Clr_Grp

        Dim BCI_Clear_Filter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BCI_Clear_Filter.Glyph = ImageCollection1.Images("FilterClear.png")
        BCI_Clear_Filter.Id = Startup.RibbonControl1.Manager.GetNewItemId
        AddHandler BCI_Clear_Filter.ItemClick, AddressOf BTN_Clr_Filtr
        Dim actionGroup4 As New Ribbon.RibbonPageGroup("Additional")
        actionGroup4.ShowCaptionButton = False
        actionGroup4.AllowTextClipping = False
        actionGroup4.ItemLinks.AddRange({BCI_ClearGroup, BCI_Clear_All_Sort, BCI_Clear_Filter})

#End Region
#Region "Page>>OWN CUSTOM GROUP>>View"
        Dim bei2 As New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim riCheck2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        riCheck2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        riCheck2.Caption = "Fixed Group Top"
        riCheck2.AllowFocused = False
        bei2.Edit = riCheck2
        bei2.Edit.Appearance.BackColor = Color.Transparent
        ' Each View check item starts with EditValue True. The handler reads the bar item's
        ' EditValue, not the editor's, and turns the grid option on when that reads False and off
        ' otherwise.
        AddHandler bei2.Edit.EditValueChanged, Sub()
                                                   If bei2.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub


        Dim bei3 As New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim riCheck3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        riCheck3.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        riCheck3.Caption = "Show Footer"
        riCheck3.AllowFocused = False
        bei3.Edit = riCheck3
        bei3.Edit.Appearance.BackColor = Color.Transparent
        ' Uses the same pattern as the fixed-group item, here driving the grid footer.
        AddHandler bei3.Edit.EditValueChanged, Sub()
                                                   If bei3.EditValue = False Then
                                                       GridView1.OptionsView.ShowFooter = True
                                                   Else
                                                       GridView1.OptionsView.ShowFooter = False
                                                   End If
                                               End Sub

        Dim bei4 As New BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}

        Dim riCheck4 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        riCheck4.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        riCheck4.Caption = "Smooth Scrolling"
        riCheck4.AllowFocused = False
        bei4.Edit = riCheck4
        bei4.Edit.Appearance.BackColor = Color.Transparent
        ' Uses the same pattern again, here driving pixel scrolling.
        AddHandler bei4.Edit.EditValueChanged, Sub()
                                                   If bei4.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub
        Dim actionGroup5 As New Ribbon.RibbonPageGroup("View")
        actionGroup5.ShowCaptionButton = False
        actionGroup5.AllowTextClipping = False
        ' The array order (footer, fixed group, smooth scrolling) is the display order inside the
        ' View group, not the order the items were built.
        actionGroup5.ItemLinks.AddRange({bei3, bei2, bei4})

#End Region

#Region "Page>>OWN CUSTOM GROUP>>Notify"
        Dim bsi61 As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbNewLine & "Message",
            .LargeGlyph = New Bitmap("Images\custom mail 2.png")}

        AddHandler bsi61.ItemClick, AddressOf BTN_SEND_MSG


        Dim bsi62 As New BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        Dim bsi63 As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br>" & "<color=gray>Send only report/receipt to business")
        bsi63.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        bsi63.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        Dim bsi63_Mail As BarButtonItem = bsi63
        AddHandler bsi63_Mail.ItemClick, AddressOf SendMail_Recieptonly

        Dim bsi64 As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br>" & "<color=gray>Send receipt and mail merge message")
        bsi64.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        bsi64.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        Dim bsi64_Mail As BarButtonItem = bsi64
        AddHandler bsi64_Mail.ItemClick, AddressOf SendMail_Recieptwithmessage

        bsi63.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        bsi64.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap

        Dim actionGroup6 As New Ribbon.RibbonPageGroup("Notify")
        ' This is the only group with its caption button shown; clicking it opens the Mail and SMS
        ' settings popup through RibbonPageGroup1_CaptionButtonClick.
        actionGroup6.ShowCaptionButton = True
        actionGroup6.AllowTextClipping = False
        AddHandler actionGroup6.CaptionButtonClick, AddressOf RibbonPageGroup1_CaptionButtonClick
        ' The Mail submenu holds the receipt-with-message item, which calls Reporting with
        ' MAIL_RECEIPT_ALSO_MESSAGE.
        bsi62.AddItems(New BarItem() {bsi64})
        actionGroup6.ItemLinks.AddRange({bsi62})


#End Region

        ' Groups appear in this array order: Action, Refresh, Export To Excel, View, Additional,
        ' Notify.
        OwnRibbonPage.Groups.AddRange(New Ribbon.RibbonPageGroup() {actionGroup1, actionGroup2, actionExportGroup3, actionGroup5, actionGroup4, actionGroup6})
#End Region

        ' The category is added only after its page and groups are complete, and selecting the
        ' page then brings it to the front.
        Startup.RibbonControl1.PageCategories.Add(OwnCategory)
        Startup.RibbonControl1.SelectedPage = OwnRibbonPage
    End Sub

    Private Sub ExporttoItem()
        Try
            ' When the grid has no rows nothing happens: no dialog and no message.
            If GridView1.RowCount > 0 Then
                Dim ExportReportName As String = "ExportToPurchaseDateRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseDateRpt"
                ' The pattern dd_MM_yyyyhh_mm uses a 12-hour hour field, so exports at 09:05 and
                ' 21:05 on the same day both end in 09_05.
                SaveFileDialog1.FileName = "ExportToPurchaseDateRpt" + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the view as displayed, so the current sorting,
                        ' grouping and filter carry over into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in whichever program the
                        ' system associates with .xls.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Errors are appended to Setting\log.txt under the startup folder, followed by the
            ' stack trace cut from its last letter c onward.
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine + "Export To  Purchase" & Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the focused grid row has a non-empty Invoice Date; otherwise it shows a
    ''' prompt and does nothing else. The return value is never assigned, so callers get Nothing.
    ''' The enum is written as Global.LanroVel.Reporting because, inside this class, the bare name
    ''' Reporting in an expression binds to this function.
    ''' </summary>
    Function Reporting(Mode As Reporting) As Object
        Try
            Dim invoiceDate As String = ""
            ' The cell value only gates the action; the report itself is built from the date
            ' pickers, not from this row. With no focused row the string is Nothing, which
            ' compares equal to an empty string in VB, so that case also ends at the prompt.
            invoiceDate = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Invoice Date")
            If invoiceDate <> "" Then
                WaitStart()
                Dim Report As DevExpress.XtraReports.UI.XtraReport = Nothing
                ' SMS builds no report, so Report stays Nothing on that path.
                If Mode <> Global.LanroVel.Reporting.SMS Then
                    Report = New Rpt_PurchaseDateWise(_CompanyCode, Me.DateEdit1.DateTime, Me.DateEdit2.DateTime)
                End If
                ' The wait indicator covers building the report only, not the dialogs below.
                WaitStop()
                Select Case Mode
                    Case Global.LanroVel.Reporting.QUICKPRINT
                        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        WaitStop()
                        printTool.Print()
                    Case Global.LanroVel.Reporting.PRINTSHOW
                        Dim printTool1 As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                        WaitStop()
                        printTool1.ShowPreviewDialog()
                    Case Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written to memory, and the stream is rewound to position 0 so
                        ' that the form it is handed to reads from the start. The stream is passed
                        ' on and is not disposed here.
                        Dim ms As MemoryStream = New MemoryStream()
                        Report.ExportToPdf(ms)
                        ms.Seek(0, SeekOrigin.Begin)
                        Child(New frmPurchaseDatewiseReport(_CompanyCode, Me.DateEdit1.DateTime, Me.DateEdit2.DateTime, NotifyMode.Email, ms), False)
                    Case Global.LanroVel.Reporting.CSV
                        ' SaveFile gets the mode name as the file kind and, as the default name,
                        ' today's short date followed by the mode name; the path it returns
                        ' becomes the export target.
                        Dim _CSV = Global.LanroVel.Reporting.CSV.ToString()
                        Dim location = SaveFile(_CSV, Now.ToShortDateString() & Global.LanroVel.Reporting.CSV.ToString())
                        Report.ExportToCsv(location)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            ' Process.Start(directory, file name) launches the folder path and
                            ' passes the file name as the argument string.
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(location), IO.Path.GetFileName(location))
                        End If
                    Case Global.LanroVel.Reporting.IMAGE
                        Dim _Image = Global.LanroVel.Reporting.IMAGE.ToString()
                        Dim location = SaveFile(_Image, Now.ToShortDateString() & Global.LanroVel.Reporting.IMAGE.ToString())
                        Report.ExportToImage(location)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Diagnostics.Process.Start(IO.Path.GetDirectoryName(location), IO.Path.GetFileName(location))
                        End If
                    Case Global.LanroVel.Reporting.PDF
                        Dim _PDF = Global.LanroVel.Reporting.PDF.ToString()
                        Dim location = SaveFile(_PDF, Now.ToShortDateString() & Global.LanroVel.Reporting.PDF.ToString())
                        Report.ExportToPdf(location)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(location), IO.Path.GetFileName(location))
                        End If
                    Case Global.LanroVel.Reporting.WEBPAGE
                        Dim _HTML = Global.LanroVel.Reporting.WEBPAGE.ToString()
                        Dim location = SaveFile(_HTML, Now.ToShortDateString() & Global.LanroVel.Reporting.WEBPAGE.ToString())
                        Report.ExportToHtml(location)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(location), IO.Path.GetFileName(location))
                        End If
                    Case Global.LanroVel.Reporting.MAIL_RECEIPT
                    Case Global.LanroVel.Reporting.SMS
                End Select
                ' Exit Function skips the prompt below, so the prompt is reached only when no
                ' invoice date was found.
                Exit Function
            End If

            Msg("Please select one row after do action")
        Catch ex As Exception
            ' WaitStop here ends the wait indicator if building the report throws.
            WaitStop()
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine + "Purchase Invoice" & Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    Public Sub refresh()
        ' The XpoProvider prefix tells the DevExpress SqlDataSource which provider to use with the
        ' stored connection string, and it is set again on every call.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position: company code, then start date, then end date. The
        ' query's parameter order must match, and Fill then reruns it so the bound grid shows the
        ' new rows.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()
    End Sub

    Private Sub Sales_CategoryWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Task.Run only starts a thread that immediately passes the whole body back to the UI
            ' thread with Invoke. The ribbon and data work therefore run on the UI thread once
            ' Load has returned, while the background thread waits for them to finish.
            Dim STK As Task = Task.Run(Sub()
                                           Me.Invoke(Sub()
                                                         Try
                                                             ' Both pickers are set to today, so the first query
                                                             ' covers a single day.
                                                             Me.DateEdit2.DateTime = Now.Date
                                                             Me.DateEdit1.DateTime = Now.Date

                                                             ' CreateOwnPage matches on the name
                                                             ' ctrpurchaseDateReport, so reopening the form
                                                             ' replaces its category instead of adding a second
                                                             ' one.
                                                             CreateOwnPage({"PurchaseDateWiseReport", "ctrpurchaseDateReport"}, Color.FromArgb(146, 200, 152), {"Purchase Date Wise Report", "pagesforPurchaseDateReport"})
                                                             refresh()
                                                         Catch ex As Exception
                                                             System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "PURCHASE DATE WISE REPORT LOAD" & Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                         Finally
                                                             ' StopAnimation runs whether or not the setup
                                                             ' failed.
                                                             StopAnimation()
                                                         End Try
                                                     End Sub)


                                       End Sub)
        Catch ex As Exception
            ' This outer handler only sees failures in starting the task; errors inside the Invoke
            ' body are caught by the inner handler.
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine + "PURCHASE DATE WISE REPORT LOAD" & Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim path As String = Application.StartupPath & "\\Setting\\log.txt"
            System.IO.File.AppendAllText(path, Environment.NewLine + "PURCHASE DATE WISE REPORT SEARCH" & Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Common >> Sale  Report"
    ''' <summary>
    ''' Quick Print sends the grid view straight to the printer, keeping its current sort, grouping
    ''' and filter.
    ''' </summary>
    Private Sub Edit_Print(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub
    ''' <summary>
    ''' The Report button body previews the grid view, not Rpt_PurchaseDateWise.
    ''' </summary>
    Private Sub Edit_Report(sender As Object, e As ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub
    ''' <summary>
    ''' Behaves the same as Edit_Print and is reached from the Report button's dropdown.
    ''' </summary>
    Private Sub Print_R_Pre(sender As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub Refesh_Data(sender As Object, e As ItemClickEventArgs)
        Me.refresh()
    End Sub

    Private Sub Button_Export_Click(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub

    Private Sub BTN_Clr_All_Sort_Filtr_Group(sender As Object, e As ItemClickEventArgs)
        ' Each clear action changes only the view and then calls refresh, which requeries with the
        ' current dates.
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub Btn_Clr_Grp(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub BTN_Clr_Filtr(sender As Object, e As ItemClickEventArgs)
        ' An empty filter string removes every active filter criterion from the view.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub


    Private Sub BTN_SEND_MSG(sender As Object, e As ItemClickEventArgs)
        Me.Reporting(Global.LanroVel.Reporting.SMS)
    End Sub


    Private Sub SendMail_Recieptonly(sender As Object, e As ItemClickEventArgs)
        Me.Reporting(Global.LanroVel.Reporting.MAIL_RECEIPT)
    End Sub

    Private Sub SendMail_Recieptwithmessage(sender As Object, e As ItemClickEventArgs)
        Me.Reporting(Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)
    End Sub

    ''' <summary>
    ''' Shared across all instances of this form and kept after a form closes, so the popup and its
    ''' two items are created once per application run.
    ''' </summary>
    Private Shared NotifyPopup As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' This is Shared, so it uses no instance state. The popup is built on the first click and
    ''' shown at the mouse position on each click.
    ''' </summary>
    Private Shared Sub RibbonPageGroup1_CaptionButtonClick(sender As Object, e As DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs)
        If NotifyPopup IsNot Nothing Then
            NotifyPopup.ShowPopup(System.Windows.Forms.Control.MousePosition)
            Return
        End If
        Dim popupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim MailSetting As New DevExpress.XtraBars.BarButtonItem()
        With MailSetting
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
            .Caption = "Mail Setting"
        End With

        Dim SMSSetting As New DevExpress.XtraBars.BarButtonItem()
        With SMSSetting
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
            .Caption = "SMS Setting"
        End With

        ' Both handlers are Shared methods, so the cached popup holds no reference to any form
        ' instance.
        AddHandler SMSSetting.ItemClick, AddressOf SMSS
        AddHandler MailSetting.ItemClick, AddressOf MailS

        popupMenu1.AddItem(MailSetting)
        popupMenu1.AddItem(SMSSetting)
        ' The field is set before the first ShowPopup, so later clicks take the early return
        ' above.
        NotifyPopup = popupMenu1
        popupMenu1.ShowPopup(System.Windows.Forms.Control.MousePosition)
    End Sub

    Private Shared Sub SMSS(sender As Object, e As ItemClickEventArgs)
        RibbonClass.SMSMMANAGER()
    End Sub

    Private Shared Sub MailS(sender As Object, e As ItemClickEventArgs)
        Child(Email_Manager, False)
    End Sub
#End Region
End Class
