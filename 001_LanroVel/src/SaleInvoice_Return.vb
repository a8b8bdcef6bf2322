' Drives a list screen of sale returns: GridView1 shows the returns loaded by SqlDataSource2 for
' the current company code, and SqlDataSource1 is reloaded with the id of whichever return row has
' the focus. On load, the grids are styled, a ribbon category and page of its own are built, a nav
' bar of per-column group and sort links is filled, and then the list is loaded. The ribbon
' buttons and nav links act on GridView1 in different ways. Some open entry forms through Child,
' some print or export the focused return through Reporting, and others change grouping, sorting,
' filtering and view options. The focused row of GridView1 is the shared state: it supplies the id
' for editing, reporting and the second query, and EditRecordID is set from it before an edit form
' opens.
Imports DevExpress.XtraGrid.Columns
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI

''' <summary>
''' Screen class whose ribbon page is created at run time on Startup.RibbonControl1 rather than
''' owned by the class, so every call to CreateOwnPage changes the shared ribbon.
''' </summary>
Public Class SaleInvoice_Return

    ''' <summary>
    ''' Opens the entry form for the focused return in the given mode and then reloads the list, so
    ''' changes made in the form show up in the grid. Nothing happens when CheckRow rejects
    ''' GridView1. The function always returns Nothing; it is a Function only so callers can treat
    ''' it like NewRecord.
    ''' </summary>
    Function EditRecord(ByVal action As Mode)
        If CheckRow(GridView1) Then
            ' EditRecordID must be set before the form is constructed, because it is the only way
            ' the focused row's id reaches FrmSaleInvoice_Return1 here.
            EditRecordID = CInt(GetRowValue(GridView1, colid))
            ' refresh on the next line runs after Child returns, so the reload follows whatever
            ' Child does with the form.
            Child(New FrmSaleInvoice_Return1(action), False)
            refresh()
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no parameters yet is wired to ItemClick, which Visual Basic allows through relaxed
    ''' delegate conversion: the sender and event arguments are dropped and the returned Nothing is
    ''' discarded.
    ''' </summary>
    Function NewRecord()
        Dim editrow As Integer = GridView1.FocusedRowHandle
        ' A new return uses FrmSaleInvoice_Return in NewRow mode. Editing uses
        ' FrmSaleInvoice_Return1, so the two actions open different form classes.
        Child(New FrmSaleInvoice_Return(Mode.NewRow), False)
        refresh()
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds the screen's ribbon category and page from scratch. Both string arrays hold a caption
    ''' at index 0 and a name at index 1. Each ribbon item gets an Id from the shared bar manager,
    ''' and each handler closes over GridView1 or Me, so the buttons stay tied to this instance. Any
    ''' image file missing from the relative Images folder makes the Bitmap constructor throw, which
    ''' aborts the rest of the page.
    ''' </summary>
    Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()
        Dim RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        RibbonPageCategory1.AutoStretchPageHeaders = True
        RibbonPageCategory1.Name = CategoryCaptionAndName(1)
        Dim RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        RibbonPage1.Name = PageCaptionAndName(1)
        ' Looks up an existing category by Name, not by caption. Calling this method again, for
        ' example on a second load, removes the earlier category instead of stacking a duplicate.
        ' Exit For stops after the first match.
        For Each item2 As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If item2.Name = RibbonPageCategory1.Name Then
                Startup.RibbonControl1.PageCategories.Remove(item2)
                Startup.RibbonControl1.Pages.Remove(RibbonPage1)
                Exit For
            End If
        Next
        RibbonPageCategory1.Pages.Add(RibbonPage1)


        Dim actNewGroup__1 = New DevExpress.XtraBars.BarButtonItem()
        ' Ids come from the ribbon's shared manager so they never clash with items created by
        ' other screens on the same ribbon.
        actNewGroup__1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actNewGroup__1.Caption = "New"
        actNewGroup__1.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        Dim btnNew As DevExpress.XtraBars.BarButtonItem
        btnNew = actNewGroup__1

        ' Passes NewRecord directly, unlike the lambdas below. It works only because NewRecord
        ' takes no parameters (see its comment).
        AddHandler btnNew.ItemClick, AddressOf Me.NewRecord

        Dim ActionGroup As RibbonPageGroup
        ActionGroup = New RibbonPageGroup("New")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup1 = ActionGroup


        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnNew})


        Dim actRemoveGroup__6 = New DevExpress.XtraBars.BarButtonItem()
        actRemoveGroup__6.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actRemoveGroup__6.Caption = "Remove"
        actRemoveGroup__6.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        Dim btnRemove As DevExpress.XtraBars.BarButtonItem
        btnRemove = actRemoveGroup__6

        AddHandler btnRemove.ItemClick, (Sub()
                                         End Sub)


        ActionGroup = New RibbonPageGroup("Delete")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup2 = ActionGroup


        RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRemove})


        Dim actEditGroup__2 = New DevExpress.XtraBars.BarButtonItem()
        actEditGroup__2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actEditGroup__2.Caption = "Edit"
        actEditGroup__2.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        Dim btnEdit As DevExpress.XtraBars.BarButtonItem
        btnEdit = actEditGroup__2

        ' CheckRow and EditRecordID are handled here before EditRecord, which repeats the same
        ' check and assignment. An edit therefore needs a focused row with a readable colid value.
        AddHandler btnEdit.ItemClick, (Sub()
                                           If CheckRow(GridView1) Then
                                               EditRecordID = CInt(GetRowValue(GridView1, colid))
                                               EditRecord(Mode.EditRow)
                                           End If
                                       End Sub)

        Dim actInvoice_ = New DevExpress.XtraBars.BarButtonItem()
        actInvoice_.Caption = "Invoice"
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actInvoice_.LargeGlyph = ImageCollection2.Images("FileInternetFax.png")
        actInvoice_.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        actInvoice_.ActAsDropDown = False
        actInvoice_.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Dim btnsaleinvoice As DevExpress.XtraBars.BarButtonItem
        btnsaleinvoice = actInvoice_
        AddHandler btnsaleinvoice.ItemClick, (Sub()
                                                  Me.Reporting(LanroVel.Reporting.PRINTSHOW)
                                              End Sub)

        Dim bar1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        ' actInvoice_ is reused for each new item. Every item is first copied into its own
        ' variable, so later reassignments do not affect the items already wired.
        actInvoice_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actInvoice_.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim bbiQuickPrint As DevExpress.XtraBars.BarItem = actInvoice_

        AddHandler bbiQuickPrint.ItemClick, (Sub()
                                                 Me.Reporting(LanroVel.Reporting.QUICKPRINT)
                                             End Sub)

        Dim miExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        miExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        actInvoice_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        actInvoice_.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim bbiPDF As DevExpress.XtraBars.BarButtonItem = actInvoice_

        AddHandler bbiPDF.ItemClick, (Sub()
                                          Me.Reporting(LanroVel.Reporting.PDF)
                                      End Sub)

        actInvoice_ = New DevExpress.XtraBars.BarButtonItem()
        actInvoice_.Caption = "Report"
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actInvoice_.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        actInvoice_.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        actInvoice_.ActAsDropDown = False
        Dim btnreport As DevExpress.XtraBars.BarButtonItem
        btnreport = actInvoice_
        ' Prints the grid view as displayed, including the current grouping, sorting and filter.
        ' The single-return report file is not used here.
        AddHandler btnreport.ItemClick, (Sub()
                                             GridView1.ShowPrintPreview()
                                         End Sub)

        ' Popup for the Report button. Its Quick Print sends GridView1 straight to the printer
        ' without a preview.
        Dim bar5 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        actInvoice_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actInvoice_.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim bbiQuickPrint_ As DevExpress.XtraBars.BarItem = actInvoice_

        AddHandler bbiQuickPrint_.ItemClick, (Sub()
                                                  GridView1.Print()
                                              End Sub)

        Dim miExportTo_ As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        miExportTo_.Glyph = New Bitmap("Images\SaveHollow.png")

        actInvoice_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        actInvoice_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actInvoice_.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim bbiPDF_ As DevExpress.XtraBars.BarButtonItem = actInvoice_

        miExportTo_.AddItems(New DevExpress.XtraBars.BarItem() {bbiPDF_})
        bar5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bbiQuickPrint_})

        miExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {bbiPDF})
        bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bbiQuickPrint, miExportTo})

        ' The popups are attached only after their links are added, so each drop-down arrow opens
        ' a menu that is already complete.
        btnreport.DropDownControl = bar5
        btnsaleinvoice.DropDownControl = bar1


        ActionGroup = New RibbonPageGroup("Action")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup5 = ActionGroup


        ' The Action group holds Edit, Report and Invoice, in that order.
        RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnEdit, btnreport, btnsaleinvoice})


        Dim actSaleRefresh = New DevExpress.XtraBars.BarButtonItem()
        actSaleRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        actSaleRefresh.Caption = "Refresh"
        actSaleRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim btnRefresh As DevExpress.XtraBars.BarButtonItem
        btnRefresh = actSaleRefresh

        ActionGroup = New RibbonPageGroup("Refresh")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup6 = ActionGroup


        RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnRefresh})


        ' Reloads the list with the current settings and company code. Grid layout such as sorting
        ' and grouping is not reset.
        AddHandler btnRefresh.ItemClick, (Sub()
                                              refresh()
                                          End Sub)


        Dim actClearSort_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        actClearSort_.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        actClearSort_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnClearSort As DevExpress.XtraBars.BarButtonItem = actClearSort_

        ' Each Clear button resets one layout aspect of GridView1 and then reloads the data
        ' through refresh.
        AddHandler btnClearSort.ItemClick, (Sub()
                                                GridView1.ClearSorting()
                                                refresh()
                                            End Sub)

        Dim actClearGroup_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        actClearGroup_.Glyph = ImageCollection1.Images("GroupItems.png")
        actClearGroup_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnClearGroup As DevExpress.XtraBars.BarButtonItem = actClearGroup_

        AddHandler btnClearGroup.ItemClick, (Sub()
                                                 GridView1.ClearGrouping()
                                                 refresh()
                                             End Sub)

        Dim actClearFilter_ = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        actClearFilter_.Glyph = ImageCollection1.Images("FilterClear.png")
        actClearFilter_.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim btnClearFilter As DevExpress.XtraBars.BarButtonItem = actClearFilter_

        AddHandler btnClearFilter.ItemClick, (Sub()
                                                  ' Clears the whole active filter, including any
                                                  ' find-panel or column filter condition it holds.
                                                  GridView1.ActiveFilterString = ""
                                                  refresh()
                                              End Sub)


        ActionGroup = New RibbonPageGroup("Additional")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup3 = ActionGroup


        RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnClearGroup, btnClearSort, btnClearFilter})


        ' The three check items below are built in the same way: a BarEditItem hosting a
        ' RepositoryItemCheckEdit, with a handler on the repository item's EditValueChanged.
        Dim be4 As New DevExpress.XtraBars.BarEditItem
        be4.EditValue = True
        be4.EditWidth = 110
        be4.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim chkFixedGroupTop As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        chkFixedGroupTop.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        chkFixedGroupTop.Caption = "Fixed Group Top"
        chkFixedGroupTop.AllowFocused = False
        be4.Edit = chkFixedGroupTop
        Dim bbiFixed_Group_Top As DevExpress.XtraBars.BarEditItem = be4
        bbiFixed_Group_Top.Edit.Appearance.BackColor = Color.Transparent
        ' Subscribe to the EditValueChanged event.
        AddHandler bbiFixed_Group_Top.Edit.EditValueChanged, (Sub()
                                                                  ' Reads the bar item's stored EditValue inside the
                                                                  ' editor's change event. A stored value of False
                                                                  ' turns fixed groups on, and any other value turns
                                                                  ' them off.
                                                                  If bbiFixed_Group_Top.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub)

        Dim EditItemsF As DevExpress.XtraBars.BarEditItem
        Dim EditItemsA As DevExpress.XtraBars.BarEditItem

        EditItemsF = New DevExpress.XtraBars.BarEditItem()
        EditItemsF.EditValue = False
        EditItemsF.EditWidth = 110
        EditItemsF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim chkShowFooter As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        chkShowFooter.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        chkShowFooter.Caption = "Show Footer"
        chkShowFooter.AllowFocused = False
        EditItemsF.Edit = chkShowFooter
        Dim bbiShow_Footer As DevExpress.XtraBars.BarEditItem = EditItemsF
        bbiShow_Footer.Edit.Appearance.BackColor = Color.Transparent
        ' Subscribe to the EditValueChanged event.
        AddHandler bbiShow_Footer.Edit.EditValueChanged, (Sub()
                                                              If bbiShow_Footer.EditValue = False Then
                                                                  GridView1.OptionsView.ShowFooter = True
                                                              Else
                                                                  GridView1.OptionsView.ShowFooter = False
                                                              End If
                                                          End Sub)


        EditItemsA = New DevExpress.XtraBars.BarEditItem()
        EditItemsA.EditValue = True
        EditItemsA.EditWidth = 110
        EditItemsA.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim chkSmoothScrolling As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        chkSmoothScrolling.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        chkSmoothScrolling.Caption = "Smooth Scrolling"
        chkSmoothScrolling.AllowFocused = False
        EditItemsA.Edit = chkSmoothScrolling
        Dim bbiSmooth_Scrolling As DevExpress.XtraBars.BarEditItem = EditItemsA
        bbiSmooth_Scrolling.Edit.Appearance.BackColor = Color.Transparent
        ' Subscribe to the EditValueChanged event.
        AddHandler bbiSmooth_Scrolling.Edit.EditValueChanged, (Sub()
                                                                   If bbiSmooth_Scrolling.EditValue = False Then
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                   Else
                                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                   End If
                                                               End Sub)

        'View group

        ActionGroup = New RibbonPageGroup("View")
        ActionGroup.ShowCaptionButton = False
        ActionGroup.AllowTextClipping = False
        Dim RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup4 = ActionGroup


        RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bbiShow_Footer, bbiFixed_Group_Top, bbiSmooth_Scrolling})
        ' This array sets the order of the groups on the page: New, Action, Refresh, View, then
        ' Additional.
        RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1, RibbonPageGroup5, RibbonPageGroup6, RibbonPageGroup4, RibbonPageGroup3})

        ' Adding the category last, after all groups are filled, and then selecting its page
        ' brings this screen's tab to the front.
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory1)
        Startup.RibbonControl1.SelectedPage = RibbonPage1
    End Sub
    ''' <summary>
    ''' Reloads the returns list. The connection string is rebuilt from settings on each call, and
    ''' the first parameter of the first query is set to _CompanyCode before Fill runs. Callers on
    ''' the UI thread block until Fill completes.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix tells the data source which provider to use. The rest comes
        ' unchanged from My.Settings, so any connection error surfaces from Fill.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    ''' <summary>
    ''' Task.Run only hands the work back through Me.Invoke, so the whole setup runs on the UI
    ''' thread while Load itself returns at once. The order matters: GridView1 is styled first, then
    ''' the ribbon page is built, ApplyingNavBars reads GridView1's columns, and refresh loads the
    ''' data last.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim t As Task = Task.Run(Sub()
                                     Me.Invoke(Sub()
                                                   Try
                                                   ' GridView1 gets the Advanced layout. GridView2 gets
                                                   ' a simpler one with column headers, the find panel
                                                   ' and horizontal lines then switched off.
                                                   GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                                   GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                                   GridView2.OptionsView.ShowColumnHeaders = False
                                                   GridView2.OptionsFind.AlwaysVisible = False
                                                   GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                                   ' The category name ctrinvsaleReturn is the key that
                                                   ' CreateOwnPage uses to find and replace an earlier
                                                   ' copy of this category.
                                                   CreateOwnPage({"InvoiceReturn", "ctrinvsaleReturn"}, Color.FromArgb(146, 200, 152), {"Sale Return", "pagesforsaleReturn"})
                                                   ApplyingNavBars()
                                                   refresh()
                                                   Catch ex As Exception
                                                       ' Any failure in styling, ribbon building, nav bar
                                                       ' filling or loading stops the remaining steps and
                                                       ' is shown to the user through Msg.
                                                       Msg(ex.Message)
                                                   Finally
                                                       ' StopAnimation runs whether setup succeeded or
                                                       ' failed, so a loading animation never stays up
                                                       ' because of an exception.
                                                       StopAnimation()
                                                   End Try
                                               End Sub)
                                 End Sub)
    End Sub
    ''' <summary>
    ''' Prints, previews, mails or exports the report for the focused return, with Mode choosing the
    ''' output. The id comes from the "id" cell of the focused row. With no focused row the cell
    ''' value is Nothing, CType turns that into 0, and the method only shows a message.
    ''' </summary>
    Function Reporting(Mode As Reporting)
        ' Records whether WaitStart has been called and not yet matched. Finally then calls
        ' WaitStop exactly once on every path, including paths that throw.
        Dim waiting As Boolean = False
        Try
            Dim id As Integer = 0
            id = CType(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id"), Integer)

            ' An id must be positive. For example, an id of 0 from an empty selection skips all
            ' report work.
            If id > 0 Then
                WaitStart()
                waiting = True
                Dim report As XtraReport
                If Mode <> LanroVel.Reporting.SMS Then
                    ' The layout is loaded from a file relative to the working folder.
                    ' FilterString "id=" & id, for example "id=42", narrows the report to that one
                    ' return.
                    report = XtraReport.FromFile("Report\Sale_Retrun_Report.repx", True)
                    report.FilterString = "id=" & id.ToString
                End If
                Select Case Mode
                    ' Both print paths clear waiting and stop the wait indicator before Print or
                    ' ShowPreviewDialog. This keeps the indicator from staying up behind the print
                    ' dialog or the modal preview.
                    Case LanroVel.Reporting.QUICKPRINT
                        Dim prt As New ReportPrintTool(report)
                        waiting = False
                        WaitStop()
                        prt.Print()
                    Case LanroVel.Reporting.PRINTSHOW
                        Dim prt As New ReportPrintTool(report)
                        waiting = False
                        WaitStop()
                        prt.ShowPreviewDialog()
                    Case LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is rendered into memory instead of a file, and the stream is
                        ' passed to the notify form along with the id and NotifyMode.Email.
                        Dim mstream As New MemoryStream()
                        report.ExportToPdf(mstream)
                        ' Rewinds the stream after ExportToPdf leaves the position at the end.
                        ' Without this, a reader starting at the current position would see no
                        ' bytes.
                        mstream.Seek(0, SeekOrigin.Begin)
                        Child(New frmsaleinvoicenotify(id, NotifyMode.Email, mstream), False)
                    Case LanroVel.Reporting.SMS
                        Child(New frmsaleinvoicenotify(id, NotifyMode.SMS, Nothing), False)
                    Case LanroVel.Reporting.CSV
                        Dim extension As String = LanroVel.Reporting.CSV.ToString
                        ' SaveFile gets the mode name as the extension and a suggested name made
                        ' of today's short date followed by the mode name. Its result is used
                        ' directly as the export path.
                        Dim fileN As Object = SaveFile(extension, Date.Now.ToShortDateString + LanroVel.Reporting.CSV.ToString)
                        report.ExportToCsv(fileN)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If (Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper() + "?") = True) Then
                            ' Starts the saved file's folder, passing the file name as the
                            ' argument. This runs only when the user answers yes to Question.
                            Process.Start(Path.GetDirectoryName(fileN), Path.GetFileName(fileN))
                        End If
                    Case LanroVel.Reporting.IMAGE
                        Dim extension As String = LanroVel.Reporting.IMAGE.ToString
                        Dim fileN As Object = SaveFile(extension, Date.Now.ToShortDateString + LanroVel.Reporting.IMAGE.ToString)
                        report.ExportToImage(fileN)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If (Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper() + "?") = True) Then
                            Process.Start(Path.GetDirectoryName(fileN), Path.GetFileName(fileN))
                        End If
                    Case LanroVel.Reporting.PDF
                        Dim extension As String = LanroVel.Reporting.PDF.ToString
                        Dim fileN As Object = SaveFile(extension, Date.Now.ToShortDateString + LanroVel.Reporting.PDF.ToString)
                        report.ExportToPdf(fileN)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If (Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper() + "?") = True) Then
                            Process.Start(Path.GetDirectoryName(fileN), Path.GetFileName(fileN))
                        End If
                    Case LanroVel.Reporting.WEBPAGE
                        Dim extension As String = LanroVel.Reporting.WEBPAGE.ToString
                        Dim fileN As Object = SaveFile(extension, Date.Now.ToShortDateString + LanroVel.Reporting.WEBPAGE.ToString)
                        report.ExportToHtml(fileN)
                        alert(Me.FindForm, Mode.ToString + " Exported !", Mode.ToString + " has been saved succesfully to the location.")
                        If (Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper() + "?") = True) Then
                            Process.Start(Path.GetDirectoryName(fileN), Path.GetFileName(fileN))
                        End If
                    Case LanroVel.Reporting.MAIL_RECEIPT
                End Select
            Else
                ' This is the only user-facing message. Errors below are logged, not shown.
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' An exception in any mode is appended to Setting\log.txt under the program's startup
            ' folder, headed "Sale Invoice". The user sees no message, and Finally still stops the
            ' wait indicator.
            Dim logFile As String = Application.StartupPath & "\\Setting\\log.txt"
            File.AppendAllText(logFile, Environment.NewLine & "Sale Invoice" & Environment.NewLine _
                                             & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        Finally
            If waiting Then
                WaitStop()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Reloads the item list for the newly focused return. Its id fills Parameter1, which is
    ''' matched against Invoice Code. Any failure is reported to the user, as the previous item rows
    ''' stay on screen.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ' Uses the same settings value and provider prefix as refresh, so both data sources
            ' connect to the same database.
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
            SqlDataSource1.Fill()
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills NavBarControl1 with three groups, Group, Sort (A-Z) and Sort (Z-A). Each group links
    ''' to one item per GridView1 column, so it must run after the grid's columns exist. The group
    ''' captions are the exact strings that NavBarControl1_LinkClicked compares against.
    ''' </summary>
    Private Sub ApplyingNavBars()
        'Make group
        Dim navGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        navGroup.Caption = "Group"
        navGroup.LargeImage = ImageCollection1.Images("GroupLevel.png")

        'Make sort asc
        Dim navSortAsc As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        With navSortAsc
            .Caption = "Sort (A-Z)"
            .LargeImage = ImageCollection1.Images("SortUp.png")
        End With

        'Make sort desc
        Dim navSortDesc As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add()
        With navSortDesc
            .Caption = "Sort (Z-A)"
            .LargeImage = ImageCollection1.Images("SortDown.png")
        End With

        ' Item captions are the columns' FieldName values, because the click handler later finds
        ' the column by that same string.
        For Each item As GridColumn In GridView1.Columns
            ' An item is created for every column before the skip check below. The id and company
            ' code columns therefore still get items, but these are never linked into any group.
            Dim navItem As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add()
            navItem.Caption = item.FieldName
            ' DateTime columns get a clock icon, which is shared by every group's link to that
            ' item.
            If item.ColumnType.ToString = "System.DateTime" Then
                navItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            ' The match ignores case because FieldName is lowered first, so "ID" or "Company Code"
            ' are skipped as well.
            Select Case item.FieldName.ToLower
                Case "id", "company code"
                    Continue For
            End Select


            'Add to sort asc
            navSortAsc.ItemLinks.Add(navItem)

            'Add to sort desc
            navSortDesc.ItemLinks.Add(navItem)

            'Add to group
            navGroup.ItemLinks.Add(navItem)
        Next
        NavBarControl1.Groups.Add(navGroup)
        NavBarControl1.Groups.Add(navSortAsc)
        NavBarControl1.Groups.Add(navSortDesc)
    End Sub
    ''' <summary>
    ''' Dispatches on the caption of the active group, which must match the captions set in
    ''' ApplyingNavBars exactly. The clicked link's caption is the column's FieldName.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' Setting GroupIndex to 0 makes the clicked column the outermost grouping level.
            GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' Only the clicked column's sort direction is set here; the grid decides how it
            ' combines with any other sorted columns.
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

End Class
