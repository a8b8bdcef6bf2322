' Shows a daily cash-counter report in a DevExpress grid filled from two SQL data sources, and
' gives it its own ribbon tab with print, export, refresh, view and clear actions. On load the
' form sets a one-month date range and builds the ribbon. It then calls refresh to load the report
' rows and FillCounter to load the counter list, all on the UI thread. refresh reads the company
' code, both date editors and the counter combo's text at the moment it runs, so every action that
' calls it re-queries with whatever the filters show then. Errors are appended to log.txt in the
' Setting folder under the startup path, and some handlers also show a message box.
Imports System.IO
Imports System.IO.Compression
Imports Bunifu
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors

Public Class DailyCashCounterReport_Manage
#Region "Create Own Page"
    ''' <summary>
    ''' Builds one ribbon category holding one page with five groups, attaches it to the shared
    ''' ribbon and selects that page. Each array argument carries a caption at index 0 and a name at
    ''' index 1, so an array with fewer than two elements throws IndexOutOfRangeException. The name
    ''' is what identifies an earlier copy of the category to remove, so calling this again replaces
    ''' the tab instead of adding a second one.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        Dim NewgroupCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        NewgroupCategory.AutoStretchPageHeaders = True
        NewgroupCategory.Name = CategoryCaptionAndName(1)
        Dim tab1 As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        tab1.Name = PageCaptionAndName(1)
        ' Exit For ends the loop right after the first removal, so at most one category with a
        ' matching name is removed per call.
        For Each itmf As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If itmf.Name = NewgroupCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(itmf) : Exit For
            End If
        Next
        ' The page is placed in a category here. The category joins the ribbon only at the end,
        ' after every group is built, and the page is selected then.
        NewgroupCategory.Pages.Add(tab1)
        ' Every bar item takes its Id from GetNewItemId on the ribbon's shared manager, so new
        ' items do not reuse an Id already held there. Glyph paths are relative, so they resolve
        ' against the current working directory. A missing image throws, and during load that
        ' exception reaches the load handler's inner Catch.
        Dim barbtnreportprint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        barbtnreportprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barbtnreportprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler barbtnreportprint.ItemClick, AddressOf barbtnreportprint_ItemClick1
        Dim Barexportreport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        Barexportreport.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim barbtnreportpdf As New DevExpress.XtraBars.BarButtonItem()
        barbtnreportpdf.Caption = "PDF"
        barbtnreportpdf.Id = Startup.RibbonControl1.Manager.GetNewItemId() : barbtnreportpdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.False
        Dim barbtnreportshowdesign As New DevExpress.XtraBars.BarButtonItem()
        barbtnreportshowdesign.Caption = "Report" : barbtnreportshowdesign.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barbtnreportshowdesign.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown False, clicking the button itself runs the
        ' print-preview handler, while its arrow opens PopupMenuprint, attached below, which holds
        ' the second Quick Print item.
        barbtnreportshowdesign.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        barbtnreportshowdesign.ActAsDropDown = False
        AddHandler barbtnreportshowdesign.ItemClick, AddressOf barbtnreportshowdesign_ItemClickone1
        Dim PopupMenuprint As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        ' This second Quick Print item is the one shown in the Report button's drop-down menu, and
        ' it has its own handler that also prints the grid.
        Dim barbtnreportprint11 As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        barbtnreportprint11.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barbtnreportprint11.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler barbtnreportprint11.ItemClick, AddressOf barbtnreportprint11_ItemClick
        Dim Barexportreport11 As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        Barexportreport11.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim barbtnreportpdf11 As New DevExpress.XtraBars.BarButtonItem
        barbtnreportpdf11.Caption = "PDF"
        barbtnreportpdf11.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barbtnreportpdf11.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.False
        Barexportreport11.AddItems(New DevExpress.XtraBars.BarButtonItem() {barbtnreportpdf11})
        PopupMenuprint.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barbtnreportprint11})
        barbtnreportshowdesign.DropDownControl = PopupMenuprint
        Barexportreport.AddItems(New DevExpress.XtraBars.BarButtonItem() {barbtnreportpdf})
        ' All groups built here hide the caption button and turn off text clipping, so item
        ' captions are shown in full.
        Dim groupreport As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        groupreport.ShowCaptionButton = False
        groupreport.AllowTextClipping = False
        groupreport.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barbtnreportshowdesign})
        Dim barbtnreportrefresh1 As New DevExpress.XtraBars.BarButtonItem()
        barbtnreportrefresh1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        barbtnreportrefresh1.Caption = "Refresh" : barbtnreportrefresh1.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        ' The Refresh group's button re-runs refresh, which re-queries the database with the
        ' current company, dates and counter text.
        Dim groupeditdelete1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        groupeditdelete1.ShowCaptionButton = False : groupeditdelete1.AllowTextClipping = False
        groupeditdelete1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barbtnreportrefresh1})
        AddHandler barbtnreportrefresh1.ItemClick, AddressOf barbtnreportrefresh1_ItemClick
        Dim group8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        group8.ShowCaptionButton = False : group8.AllowTextClipping = False
        Dim barbtnExportToexcel01 As New DevExpress.XtraBars.BarButtonItem
        With barbtnExportToexcel01
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler barbtnExportToexcel01.ItemClick, AddressOf barbtnExportToexcel01_ItemClick
        group8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barbtnExportToexcel01})
        ' The three Additional items are created directly on the ribbon manager with a caption,
        ' and their glyphs come from the form's ImageCollection1, looked up by key.
        Dim BtnAllSortClear = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        BtnAllSortClear.Glyph = ImageCollection1.Images.Item("SortRemoveAllSorts.png")
        BtnAllSortClear.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BtnAllSortClear.ItemClick, AddressOf BtnAllSortClear_ItemClick
        Dim barbtnclearallgroup = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        barbtnclearallgroup.Glyph = ImageCollection1.Images.Item("GroupItems.png")
        barbtnclearallgroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler barbtnclearallgroup.ItemClick, AddressOf barbtnclearallgroup_ItemClick
        Dim BtnClearAllFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BtnClearAllFilter.Glyph = ImageCollection1.Images.Item("FilterClear.png")
        BtnClearAllFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BtnClearAllFilter.ItemClick, AddressOf BtnClearAllFilter_ItemClick
        Dim group3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        group3.ShowCaptionButton = False : group3.AllowTextClipping = False : group3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {barbtnclearallgroup, BtnAllSortClear, BtnClearAllFilter})
        ' The three View check items follow one pattern: a starting value of True, a width of 110,
        ' and a handler on the repository editor's EditValueChanged that reads the bar item's
        ' EditValue and sets one GridView1 option.
        Dim FixedGroupItem As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem
        FixedGroupItem.EditValue = True : FixedGroupItem.EditWidth = 110 : FixedGroupItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        FixedGroupItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        Dim btnfixedgroup As DevExpress.XtraBars.BarEditItem = FixedGroupItem
        btnfixedgroup.Edit.Appearance.BackColor = Color.Transparent
        ' The handler is attached only after EditValue is set to True. That starting value
        ' therefore changes nothing in the grid, and the grid keeps its own setting until the box
        ' is toggled for the first time.
        AddHandler btnfixedgroup.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            CType(Sub()
                                                                      ' EditValue is an Object, so this comparison with
                                                                      ' False is resolved at run time. When the box is
                                                                      ' unchecked, fixed group rows are turned off. When
                                                                      ' it is checked, they are turned on.
                                                                      If btnfixedgroup.EditValue = False Then
                                                                          GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                      Else
                                                                          GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                      End If
                                                                  End Sub, Action).Invoke()
                                                        End Sub
        Dim ShowFooterItem As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem
        ShowFooterItem.EditValue = True : ShowFooterItem.EditWidth = 110 : ShowFooterItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ShowFooterItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        Dim btnshowfooter As DevExpress.XtraBars.BarEditItem = ShowFooterItem
        btnshowfooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btnshowfooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                            CType(Sub()
                                                                      If btnshowfooter.EditValue = False Then
                                                                          GridView1.OptionsView.ShowFooter = True
                                                                      Else
                                                                          GridView1.OptionsView.ShowFooter = False
                                                                      End If
                                                                  End Sub, Action).Invoke()
                                                        End Sub
        Dim SmoothScrollingItem As DevExpress.XtraBars.BarEditItem = New DevExpress.XtraBars.BarEditItem
        SmoothScrollingItem.EditValue = True : SmoothScrollingItem.EditWidth = 110 : SmoothScrollingItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        SmoothScrollingItem.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        Dim btnslider As DevExpress.XtraBars.BarEditItem = SmoothScrollingItem
        btnslider.Edit.Appearance.BackColor = Color.Transparent
        AddHandler btnslider.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                        CType(Sub()
                                                                  ' When the box is unchecked, pixel scrolling is
                                                                  ' turned off, so the grid scrolls row by row. When
                                                                  ' it is checked, pixel scrolling is turned back on.
                                                                  If btnslider.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  End If
                                                              End Sub, Action).Invoke()
                                                    End Sub
        Dim groupView As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        groupView.ShowCaptionButton = False : groupView.AllowTextClipping = False
        groupView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnshowfooter, btnfixedgroup, btnslider})
        ' The order of this array sets the left-to-right order of the groups on the page: Action,
        ' Refresh, Export To Excel, View, Additional.
        tab1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {groupreport, groupeditdelete1, group8, groupView, group3})
        Startup.RibbonControl1.PageCategories.Add(NewgroupCategory)
        Startup.RibbonControl1.SelectedPage = tab1
    End Sub
#End Region
#Region "Export To Excel Code"
    ''' <summary>
    ''' Exports the grid's current view to an .xls file chosen in the save dialog, then asks whether
    ''' to open it. When the grid has no rows, nothing happens and no message is shown.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "DailyCashCounterReport"
                ' The default name appends the time with no separator between the year and the
                ' hour. Because hh is the 12-hour clock, a save at 14:07 gives a name ending in
                ' the four-digit year followed by 02_07.
                SaveFileDialog1.FileName = "DailyCashCounterReport" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start on a file path opens it in whatever application Windows
                        ' has associated with .xls files.
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' After the message box, the error is appended to the log file. In Visual Basic the
            ' doubled backslashes in the path are literal, and Windows path parsing treats them as
            ' single separators. AppendAllText creates log.txt if it is missing, but the Setting
            ' folder must already exist.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            ' Only the tail of the stack trace is logged, starting at its last lowercase c.
            File.AppendAllText(path, Environment.NewLine & "Export To  Daily Cash Counter Report" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "Refresh"
    ''' <summary>
    ''' Fills the second data source's first query, with the company code as its only parameter. The
    ''' XpoProvider prefix tells the DevExpress connection which database provider to use with the
    ''' connection string kept in the application settings.
    ''' </summary>
    Sub FillCounter()
        Dim ConnectionString As String = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Connection.ConnectionString = ConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub
    ''' <summary>
    ''' Loads the report rows. The four parameters are set by position: company code, start date,
    ''' end date, then the counter combo's text. Their order must match the order of the parameters
    ''' in the query.
    ''' </summary>
    Sub refresh()
        Dim ConnectionString As String = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = ConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Queries(0).Parameters(3).Value = CmbCounter.Text
        SqlDataSource1.Fill()
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. It fills the date editors, builds the ribbon, loads the data
    ''' and stops the animation, in that order.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Task.Run returns at once and the Invoke marshals the whole block back onto the UI
            ' thread, so the work runs there anyway. This Try only covers starting the task: an
            ' exception inside the block is logged by the Catch inside the block.
            Dim task121 = System.Threading.Tasks.Task.Run(Sub()
                                                              Me.Invoke(Sub()
                                                                            Try
                                                                            ' Sets the default range from one month ago to
                                                                            ' today, with both dates at midnight because of
                                                                            ' .Date. AddMonths clamps to the last valid day, so
                                                                            ' a load on the 31st, when the previous month has 30
                                                                            ' days, starts the range on the 30th.
                                                                            DateEdit1.DateTime = Now.Date.AddMonths(-1)
                                                                            DateEdit2.DateTime = Now.Date
                                                                            CreateOwnPage({"DailyCashCounterReport", "ctrDailyCashCounterReport"}, Color.FromArgb(146, 200, 152), {"Daily Cash Counter Report", "pagesforDailyCashCounterReport"})
                                                                            ' refresh runs before FillCounter, so the first
                                                                            ' report query uses whatever text the counter combo
                                                                            ' holds before its list has been loaded.
                                                                            refresh()
                                                                            FillCounter()
                                                                            ' StopAnimation is called on both the success path
                                                                            ' and the failure path, so the animation ends
                                                                            ' however the load turns out.
                                                                            StopAnimation()
                                                                            Catch exLoad As Exception
                                                                                StopAnimation()
                                                                                Dim pathLoad As String = Application.StartupPath & "\\Setting\\" & "log.txt"
                                                                                File.AppendAllText(pathLoad, Environment.NewLine & "DAILY CASH COUNTER REPORT LOAD" & Environment.NewLine & exLoad.ToString & exLoad.StackTrace.Substring(exLoad.StackTrace.LastIndexOf("c")))
                                                                            End Try
                                                                        End Sub)
                                                          End Sub)
        Catch ex As Exception
            ' Logs under the same heading as the inner Catch, so a failure to start the task and a
            ' failure inside the load block look alike in the log.
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(path, Environment.NewLine & "DAILY CASH COUNTER REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "Searching Result"
    ''' <summary>
    ''' Re-runs the report query with the current dates and counter text. Errors here are only
    ''' logged, and no message is shown to the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(path, Environment.NewLine & "DAILY CASH COUNTER REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "Print Button"
    ''' <summary>
    ''' Opens the grid's print preview. On failure the user sees the exception message, and the
    ''' error is also logged under a PRINT heading.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            GridView1.ShowPrintPreview()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            File.AppendAllText(path, Environment.NewLine & "DAILY CASH COUNTER REPORT PRINT" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
#Region "RibbonControl"
    ''' <summary>
    ''' Each ribbon handler wraps its call in a lambda cast to Action and invokes it at once. This
    ''' runs synchronously on the clicking thread, exactly as a direct call would. Quick Print calls
    ''' Print on the grid, while the Report button opens the preview instead.
    ''' </summary>
    Private Sub barbtnreportprint_ItemClick1(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub() GridView1.Print(), Action).Invoke()
    End Sub
    Private Sub barbtnreportshowdesign_ItemClickone1(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub() GridView1.ShowPrintPreview(), Action).Invoke()
    End Sub
    Private Sub barbtnreportprint11_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub() GridView1.Print(), Action).Invoke()
    End Sub
    ''' <summary>
    ''' Runs the same query as the search button, using the filter values showing when the item is
    ''' clicked.
    ''' </summary>
    Private Sub barbtnreportrefresh1_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub() refresh(), Action).Invoke()
    End Sub
    Private Sub barbtnExportToexcel01_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub() ExporttoItem(), Action).Invoke()
    End Sub
    ''' <summary>
    ''' Clearing the sort changes only the grid view. The following refresh then reloads the rows,
    ''' and grouping and filter are left as they were.
    ''' </summary>
    Private Sub BtnAllSortClear_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub()
                  GridView1.ClearSorting()
                  refresh()
              End Sub, Action).Invoke()
    End Sub
    ''' <summary>
    ''' Removes all grouping from the view and then reloads the data. Sorting and the active filter
    ''' are left unchanged.
    ''' </summary>
    Private Sub barbtnclearallgroup_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub()
                  GridView1.ClearGrouping()
                  refresh()
              End Sub, Action).Invoke()
    End Sub
    Private Sub BtnClearAllFilter_ItemClick(ByVal Sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        CType(Sub()
                  ' Setting ActiveFilterString to an empty string removes the grid's active
                  ' filter. The following refresh then reloads the rows with the current date and
                  ' counter parameters.
                  GridView1.ActiveFilterString = ""
                  refresh()
              End Sub, Action).Invoke()
    End Sub
#End Region
End Class
