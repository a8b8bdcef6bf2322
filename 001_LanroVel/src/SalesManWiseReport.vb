''' <summary>
''' Shows a salesman report for a date range in a DevExpress grid, and gives it its own page on the
''' shared ribbon in Startup.RibbonControl1. On load, both date editors are set to today.
''' CreateOwnPage then builds and selects the ribbon page, and refresh fills SqlDataSource1 from SQL
''' Server using the company code and the two dates. The ribbon buttons call back into this class:
''' print preview, quick print, Excel export through ExporttoItem, a plain refresh, and clearing
''' sort, grouping or filter before refreshing. Errors from load, search and export are appended to
''' log.txt under the startup folder's Setting directory.
''' </summary>
Public Class SalesManWiseReport

    ''' <summary>
    ''' Builds a ribbon category holding one page and adds them to the shared ribbon. In each array,
    ''' index 0 is the visible caption and index 1 is the Name used to find an earlier copy, so both
    ''' arrays need at least two elements. The page gets five groups: Action, Refresh, Export To
    ''' Excel, View and Additional. Every button gets its handler here, so the page only works while
    ''' this instance is alive.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)

        GlobalModule.HideAllHeader()
        Dim catname As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        catname.AutoStretchPageHeaders = True
        catname.Name = CategoryCaptionAndName(1)
        Dim pagename As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        pagename.Name = PageCaptionAndName(1)

        ' Matching is by Name alone. If the category already exists from an earlier load, it is
        ' removed first so opening the report again leaves one category, not two. Only the first
        ' match is removed, because of the Exit For.
        For Each result As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If result.Name = catname.Name Then
                Startup.RibbonControl1.PageCategories.Remove(result)
                Startup.RibbonControl1.Pages.Remove(pagename)
                Exit For
            End If
        Next
        ' The page is attached to the new category object, never to the removed one.
        catname.Pages.Add(pagename)

        Dim CB_ReportBuilder As New DevExpress.XtraBars.BarButtonItem
        CB_ReportBuilder.Caption = "Report"
        ' Each item takes a fresh id from the ribbon's bar manager, so items created by other
        ' reports on the same ribbon do not collide with these.
        CB_ReportBuilder.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        With CB_ReportBuilder
            ' The image paths are relative, so they resolve against the process's current
            ' directory. A missing file makes the Bitmap constructor throw, which ends the whole
            ' page build.
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            .ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
            .ActAsDropDown = False
        End With
        ' The alias keeps this first button after CB_ReportBuilder is pointed at a new item below.
        ' RibbonPageGroup1 adds it through this alias.
        Dim BarButtonItem_ReportBuilder As DevExpress.XtraBars.BarButtonItem = CB_ReportBuilder
        AddHandler CB_ReportBuilder.ItemClick, AddressOf Me.CB_ReportBuilder_ItemClick


        Dim PopupMenu1 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)


        ' Each New here makes a separate BarButtonItem. The variable is only reused, and the
        ' earlier items stay reachable through their aliases and attached handlers.
        CB_ReportBuilder = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        CB_ReportBuilder.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CB_ReportBuilder.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim BarButtonItem_print As DevExpress.XtraBars.BarButtonItem = CB_ReportBuilder
        AddHandler CB_ReportBuilder.ItemClick, AddressOf Me.BarButtonItem_print_ItemClick

        Dim BS_Print As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        BS_Print.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim BarSubItem As DevExpress.XtraBars.BarSubItem = BS_Print

        CB_ReportBuilder = New DevExpress.XtraBars.BarButtonItem()
        CB_ReportBuilder.Caption = "PDF"
        CB_ReportBuilder.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CB_ReportBuilder.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim BtnItemExcel As DevExpress.XtraBars.BarButtonItem = CB_ReportBuilder

        BarSubItem.AddItems(New DevExpress.XtraBars.BarItem() {BtnItemExcel})

        PopupMenu1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem_print})


        ' The Action group shows only the print preview button created first. Quick Print is
        ' placed in PopupMenu1 instead.
        Dim RibbonPageGroup1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        RibbonPageGroup1.ShowCaptionButton = False
        RibbonPageGroup1.AllowTextClipping = False
        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem_ReportBuilder})

        CB_ReportBuilder = New DevExpress.XtraBars.BarButtonItem()
        CB_ReportBuilder.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CB_ReportBuilder.Caption = "Refresh"
        CB_ReportBuilder.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim BarButtonItem_ToWordDocument As DevExpress.XtraBars.BarButtonItem = CB_ReportBuilder

        ' The Refresh group's button calls refresh through BarButtonItem_ToWordDocument_ItemClick
        ' and re-runs the query with the current dates.
        Dim RibbonPageGroup4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RibbonPageGroup4.ShowCaptionButton = False
        RibbonPageGroup4.AllowTextClipping = False
        RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem_ToWordDocument})

        AddHandler BarButtonItem_ToWordDocument.ItemClick, AddressOf Me.BarButtonItem_ToWordDocument_ItemClick

        Dim RibbonPageGroup12 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        RibbonPageGroup12.ShowCaptionButton = False
        RibbonPageGroup12.AllowTextClipping = False


        ' The button's caption and image are for Excel, and its click handler calls ExporttoItem,
        ' which writes an .xls file.
        Dim BarButtonItem_Export_To_PDF As New DevExpress.XtraBars.BarButtonItem()
        With BarButtonItem_Export_To_PDF
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        AddHandler BarButtonItem_Export_To_PDF.ItemClick, AddressOf Me.BarButtonItem_Export_To_PDF_ItemClick
        RibbonPageGroup12.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem_Export_To_PDF})

        ' These three buttons take their small glyphs from ImageCollection1 by key rather than
        ' from files on disk. A key that is not in the collection leaves the glyph empty.
        Dim CB_GrpClrSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        CB_GrpClrSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        CB_GrpClrSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler CB_GrpClrSort.ItemClick, AddressOf CB_GrpClrSort_ItemClick

        Dim CB_GrpClrGrp As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        CB_GrpClrGrp.Glyph = ImageCollection1.Images("GroupItems.png")
        CB_GrpClrGrp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler CB_GrpClrGrp.ItemClick, AddressOf CB_GrpClrGrp_ItemClick

        Dim CB_GrpClrFil As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        CB_GrpClrFil.Glyph = ImageCollection1.Images("FilterClear.png")
        CB_GrpClrFil.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler CB_GrpClrFil.ItemClick, AddressOf CB_GrpClrFil_ItemClick

        Dim RibbonPageGroup3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        RibbonPageGroup3.ShowCaptionButton = False
        RibbonPageGroup3.AllowTextClipping = False
        RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {CB_GrpClrGrp, CB_GrpClrSort, CB_GrpClrFil})

        ' Each View option is a BarEditItem with a check editor. Each starts with EditValue True
        ' and is 110 pixels wide. AllowFocused False keeps focus from moving to the ribbon when it
        ' is clicked.
        Dim BarEditItem1 As New DevExpress.XtraBars.BarEditItem()
        BarEditItem1.EditValue = True
        BarEditItem1.EditWidth = 110
        BarEditItem1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim BarCheckItem_FixedGroupTop As DevExpress.XtraBars.BarEditItem = BarEditItem1
        Dim RepositoryItemCheckEdit1 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        RepositoryItemCheckEdit1.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        RepositoryItemCheckEdit1.Caption = "Fixed Group Top"
        RepositoryItemCheckEdit1.AllowFocused = False
        BarCheckItem_FixedGroupTop.Edit = RepositoryItemCheckEdit1
        BarCheckItem_FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        ' The lambda captures the local BarCheckItem_FixedGroupTop, so it reads that item's
        ' EditValue whenever the editor value changes. The grid is therefore only touched on a
        ' change, never at build time.
        AddHandler BarCheckItem_FixedGroupTop.Edit.EditValueChanged, Sub()
                                                                         If BarCheckItem_FixedGroupTop.EditValue = False Then
                                                                             Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                         Else
                                                                             Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                         End If
                                                                     End Sub

        Dim BarEditItem2 As New DevExpress.XtraBars.BarEditItem()
        ' ShowFooter is already True from the designer. This checked state is not applied to the
        ' grid until it changes.
        BarEditItem2.EditValue = True
        BarEditItem2.EditWidth = 110
        BarEditItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim BarCheckItem_ShowPanel As DevExpress.XtraBars.BarEditItem = BarEditItem2
        Dim RepositoryItemCheckEdit2 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        RepositoryItemCheckEdit2.Caption = "Show Footer"
        RepositoryItemCheckEdit2.AllowFocused = False
        BarCheckItem_ShowPanel.Edit = RepositoryItemCheckEdit2
        BarCheckItem_ShowPanel.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarCheckItem_ShowPanel.Edit.EditValueChanged, Sub()
                                                                     If BarCheckItem_ShowPanel.EditValue = False Then
                                                                         Me.GridView1.OptionsView.ShowFooter = True
                                                                     Else
                                                                         Me.GridView1.OptionsView.ShowFooter = False
                                                                     End If
                                                                 End Sub

        Dim BarEditItem3 As New DevExpress.XtraBars.BarEditItem()
        BarEditItem3.EditValue = True
        BarEditItem3.EditWidth = 110
        BarEditItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        Dim BarCheckItem_SmoothScroling As DevExpress.XtraBars.BarEditItem = BarEditItem3
        Dim RepositoryItemCheckEdit3 As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        RepositoryItemCheckEdit3.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        RepositoryItemCheckEdit3.Caption = "Smooth Scrolling"
        RepositoryItemCheckEdit3.AllowFocused = False
        BarCheckItem_SmoothScroling.Edit = RepositoryItemCheckEdit3
        BarCheckItem_SmoothScroling.Edit.Appearance.BackColor = Color.Transparent
        ' Switches GridView1 between pixel scrolling and row-by-row scrolling, following the same
        ' pattern as the other two View toggles.
        AddHandler BarCheckItem_SmoothScroling.Edit.EditValueChanged, Sub()
                                                                          If BarCheckItem_SmoothScroling.EditValue = False Then
                                                                              Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                          Else
                                                                              Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                          End If
                                                                      End Sub

        Dim RibbonPageGroup10 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        RibbonPageGroup10.ShowCaptionButton = False
        RibbonPageGroup10.AllowTextClipping = False
        RibbonPageGroup10.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarCheckItem_ShowPanel, BarCheckItem_FixedGroupTop, BarCheckItem_SmoothScroling})

        ' The order of this array is the left-to-right order of the groups on the page.
        pagename.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup1, RibbonPageGroup4, RibbonPageGroup12, RibbonPageGroup10, RibbonPageGroup3})
        ' The category is added only after its page is fully populated. SelectedPage then brings
        ' the new page to the front.
        Startup.RibbonControl1.PageCategories.Add(catname)
        Startup.RibbonControl1.SelectedPage = pagename
    End Sub

    ''' <summary>
    ''' Exports the grid's visible rows to an .xls file that the user chooses, then offers to open
    ''' it. With zero rows, it does nothing and shows no message.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim strpath As String
                strpath = "EXPORTTOSALESMANWISEREPORT"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = strpath
                ' The suggested name is the fixed prefix followed by day_month_year, then
                ' hour_minute with no separator between year and hour. Because hh is a 12-hour
                ' hour, a morning export and an afternoon export at the same clock time get the
                ' same suggested name.
                SaveFileDialog1.FileName = strpath + Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes what GridView1 currently shows, so active filters,
                        ' sorting and grouping carry into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    'Open File after it was saved
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start on a file path opens it with whatever application Windows
                        ' has associated with .xls.
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The user sees the message first, and then the error is logged. If the log write
            ' itself throws, that exception leaves this method uncaught.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim _Path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            ' The log entry is a blank line, a tag naming the source, the exception message, and
            ' the part of the stack trace starting at its last "c" character.
            IO.File.AppendAllText(_Path, System.Environment.NewLine + "EXPORT TO SALESMANWISEREPORT" + System.Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the report query. It sets the connection string and all three positional parameters
    ''' before Fill, so every call uses the current company code and the dates currently in the two
    ''' editors.
    ''' </summary>
    Sub refresh()

        ' The XpoProvider prefix tells the DevExpress SqlDataSource which database provider to
        ' use. The rest of the string comes from application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The parameters are matched by index, not by name: 0 is the company code, 1 is the start
        ' date from DateEdit1, and 2 is the end date from DateEdit2. Reordering the query's
        ' parameters would silently swap these values.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime

        ' Fill runs the query on the calling thread. At load, that is the UI thread reached
        ' through Invoke, so the form waits until the data arrives.
        SqlDataSource1.Fill()

    End Sub
    ''' <summary>
    ''' Replaces every chart series with one empty bar series. Any exception is written to the
    ''' shared log and is not shown to the user.
    ''' </summary>
    Private Sub ChartFill(ByVal sender As Object)
        Try
            ChartControl1.Series.Clear()
            Dim orders As DevExpress.XtraCharts.Series = TryCast(sender, DevExpress.XtraCharts.Series)
            Dim series As New DevExpress.XtraCharts.Series("A Pie Series", DevExpress.XtraCharts.ViewType.Bar)
            ChartControl1.Series.Add(series)
            ' In the pattern, {A} is the point's argument and {V} is its value, so a point with
            ' argument "North" and value 120 is labelled "North : 120".
            series.Label.TextPattern = "{A} : {V}"
        Catch ex As Exception
            Dim _Path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            IO.File.AppendAllText(_Path, System.Environment.NewLine + "Monthly Chart ChartFill  " + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' The Load handler returns before this work runs, so the control shows first and its
            ' ribbon page and data follow. Invoke moves all the work back onto the UI thread,
            ' which the controls and the shared ribbon require. Exceptions thrown inside the
            ' queued work are caught and logged there, not by this Try.
            Task.Run(Sub()
                         Me.Invoke(Sub()
                                       Try
                                           ' Both editors get today's date with no time part, so
                                           ' the first fill covers a range that starts and ends on
                                           ' the same day.
                                           DateEdit1.DateTime = Now.Date
                                           DateEdit2.DateTime = Now.Date
                                           ' The category color is a light green given as RGB 146,
                                           ' 200, 152. The two Name values are what CreateOwnPage
                                           ' looks for when it removes an earlier copy of this
                                           ' page.
                                           CreateOwnPage({"SalesManWiseReport",
                                                                 "ctrSalesManWiseReport"}, Color.FromArgb(146, 200, 152),
                                                                 {"Sale's Man Wise Report", "pagesforSalesManWiseReport"}
                                                                )

                                           refresh()
                                       Catch ex As Exception
                                           Dim _Path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
                                           IO.File.AppendAllText(_Path, System.Environment.NewLine + "SALES MAN WISE REPORT LOAD" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                       Finally
                                           ' Called after refresh, so the loading animation stays up
                                           ' until the first fill has finished, or has failed.
                                           GlobalModule.StopAnimation()
                                       End Try
                                   End Sub)
                     End Sub)


        Catch ex As Exception
            ' This catch only sees exceptions raised while the task is being scheduled. Failures
            ' inside the queued work are logged by the inner handler.
            Dim _Path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            IO.File.AppendAllText(_Path, System.Environment.NewLine + "SALES MAN WISE REPORT LOAD" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' The search button re-runs the query with the current dates and logs any failure instead of
    ''' showing it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim _Path As String = Application.StartupPath & "\\Setting\\" & "log.txt"
            IO.File.AppendAllText(_Path, System.Environment.NewLine + "SALES MAN WISE REPORT SEARCH" + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Print Prewiew"

    Private Sub CB_ReportBuilder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ' Opens the DevExpress print preview for GridView1 with its current layout, filters and
        ' grouping.
        GridView1.ShowPrintPreview()
    End Sub

#End Region


    Private Sub BarButtonItem_print_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Prints GridView1 straight away.
        GridView1.Print()
    End Sub

    Private Sub BarButtonItem_ToWordDocument_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Despite the handler's name, this only re-runs the query.
        refresh()
    End Sub

    Private Sub BarButtonItem_Export_To_PDF_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The export goes to Excel through ExporttoItem, which has its own error handling.
        ExporttoItem()
    End Sub

    Private Sub CB_GrpClrSort_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ' Sorting is cleared before the refetch, so the new rows appear in the order the query
        ' returns them.
        GridView1.ClearSorting()
        refresh()
    End Sub
    Private Sub CB_GrpClrGrp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ' Grouping is removed from the view before the data is reloaded.
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub CB_GrpClrFil_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ' An empty filter string removes every column filter, and refresh then reloads all rows
        ' for the current dates.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub
End Class
