' Loads a grid report from an SQL data source, filtered by a company code and the dates in two
' date editors. It also gives the report its own colored contextual ribbon page for preview,
' print, refresh, Excel export, view options and clearing the layout. On load, the form sets both
' dates to today, builds the ribbon page through CreateOwnPage and then fills the data through
' refresh, all inside one Invoke call. The ribbon buttons are wired to the small handlers in the
' region at the end, and most of those lead into refresh or ExporttoItem. Failures in load, search
' and export are appended to a log file under the startup folder.
Imports System.IO
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Public Class SalesManItemWiseReport
    ''' <summary>
    ''' Builds a contextual ribbon category that holds one page and removes any earlier category
    ''' with the same name. It fills the page with the Action, Refresh, Export To Excel, View and
    ''' Additional groups, then adds the category to the main ribbon and selects the page. Each
    ''' array argument carries the caption at index 0 and the name at index 1, so both arrays need
    ''' at least two elements.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        Dim CategoryPage As RibbonPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        CategoryPage.AutoStretchPageHeaders = True
        CategoryPage.Name = CategoryCaptionAndName(1)

        Dim RibbonPage As RibbonPage = New RibbonPage(PageCaptionAndName(0))
        RibbonPage.Name = PageCaptionAndName(1)

        ' Matches on the category Name and removes it before the new category is added at the end,
        ' so a second call with the same name replaces the category instead of adding another.
        ' Exit For stops at the first match, so enumeration does not continue after a removal.
        For Each Allcategory As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If CBool(Allcategory.Name = CategoryPage.Name) = True Then
                Startup.RibbonControl1.PageCategories.Remove(Allcategory)
                Startup.RibbonControl1.Pages.Remove(RibbonPage)
                Exit For
            End If


        Next

        CategoryPage.Pages.Add(RibbonPage)


        Dim PreviewButton As BarButtonItem = New BarButtonItem()
        ' Holds the bar items so that groups and handlers can refer to them by index. Slots 0, 1,
        ' 2 and 4 through 8 are filled below, and their index order does not follow the order of
        ' the groups on the page.
        Dim BarItems(10) As BarItem
        PreviewButton.Caption = "Report"
        ' Each item takes a fresh id from the ribbon's bar manager, so it does not collide with
        ' the ids of items already on the ribbon.
        PreviewButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()



        ' These bitmap paths are relative to the process's current directory. The Bitmap
        ' constructor throws if the file is missing, and that aborts the rest of the page build.
        PreviewButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With Check style, each click toggles the button's pressed state and also raises
        ' ItemClick, which opens the print preview.
        PreviewButton.ButtonStyle = BarButtonStyle.Check


        PreviewButton.ActAsDropDown = False

        BarItems(0) = PreviewButton
        AddHandler BarItems(0).ItemClick, AddressOf PreviewButton_ItemClick

        Dim PreviewPopup As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)

        ' PreviewButton is reused for each new item. The earlier item is still held in BarItems,
        ' so reassigning the variable does not lose it.
        PreviewButton = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        PreviewButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PreviewButton.Glyph = New Bitmap("Images\PrintListRange (2).png")

        BarItems(1) = PreviewButton
        AddHandler BarItems(1).ItemClick, AddressOf PreviewButtonOne_ItemClick


        Dim SaveButton As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        SaveButton.Glyph = New Bitmap("Images\SaveHollow.png")

        PreviewButton = New BarButtonItem()
        PreviewButton.Caption = "PDF"
        PreviewButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        PreviewButton.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        BarItems(2) = PreviewButton
        SaveButton.AddItems(BarItems(2))
        PreviewPopup.ItemLinks.AddRange(New BarItem() {BarItems(1)})


        Dim ActionGroupPage As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        ActionGroupPage.ShowCaptionButton = False
        ActionGroupPage.AllowTextClipping = False
        ActionGroupPage.ItemLinks.AddRange(New BarItem() {BarItems(0)})


        PreviewButton = New BarButtonItem()
        PreviewButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        PreviewButton.Caption = "Refresh"
        PreviewButton.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")


        BarItems(5) = PreviewButton

        Dim RefreshGroupPage As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        RefreshGroupPage.ShowCaptionButton = False

        RefreshGroupPage.AllowTextClipping = False
        RefreshGroupPage.ItemLinks.AddRange(New BarItem() {BarItems(5)})
        AddHandler BarItems(5).ItemClick, AddressOf PreviewButtonFive_ItemClick


        Dim ExportGroupPage As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        ExportGroupPage.ShowCaptionButton = False

        ExportGroupPage.AllowTextClipping = False

        PreviewButton = New BarButtonItem()

        With PreviewButton
            .Id = Startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        BarItems(4) = PreviewButton
        AddHandler BarItems(4).ItemClick, AddressOf PreviewButtonfour_ItemClick
        ExportGroupPage.ItemLinks.AddRange(New BarItem() {BarItems(4)})

        '----------------------------Add "Sort Clear,Group Clear,Filter Clear" to Additional Ribbn Group---------------------
        Dim SortButton As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        ' The three clear buttons take their images by key from the form's ImageCollection1 rather
        ' than from files. They are later added to the Additional group in the order group, sort,
        ' filter.
        BarItems(6) = SortButton
        AddHandler BarItems(6).ItemClick, AddressOf PreviewButtonsix_ItemClick

        Dim GroupButton As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = Me.ImageCollection1.Images("GroupItems.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        BarItems(7) = GroupButton
        AddHandler BarItems(7).ItemClick, AddressOf PreviewButtonseven_ItemClick

        Dim FilterButton As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = Me.ImageCollection1.Images("FilterClear.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        BarItems(8) = FilterButton
        AddHandler BarItems(8).ItemClick, AddressOf PreviewButtoneight_ItemClick

        Dim AddditionalGroupPage As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        AddditionalGroupPage.ShowCaptionButton = False

        AddditionalGroupPage.AllowTextClipping = False
        AddditionalGroupPage.ItemLinks.AddRange(New BarItem() {BarItems(7), BarItems(6), BarItems(8)})


        ' Each View toggle starts with EditValue True. Its handler maps a value of False to
        ' turning the grid option on and any other value to turning it off.
        Dim CheckEditFixedGroupTop As New BarEditItem()

        CheckEditFixedGroupTop.EditValue = True
        ' initialized values

        CheckEditFixedGroupTop.EditWidth = 110
        CheckEditFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CheckEditFixedGroupTop.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Fixed Group Top", .AllowFocused = False}
        CheckEditFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        ' The handler is attached to the repository item, so it runs when the in-place check
        ' editor changes. It reads the bar item's EditValue to decide whether fixed group rows are
        ' allowed.
        AddHandler CheckEditFixedGroupTop.Edit.EditValueChanged, Sub()
                                                                     If CheckEditFixedGroupTop.EditValue = False Then
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                                                                     Else
                                                                         GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                                                                     End If
                                                                 End Sub


        Dim CheckEditFooter As New BarEditItem()

        ' The designer sets ShowFooter to True, so this box starts checked.
        CheckEditFooter.EditValue = True   ' initialized values

        CheckEditFooter.EditWidth = 110
        CheckEditFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CheckEditFooter.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Show Footer", .AllowFocused = False}
        CheckEditFooter.Edit.Appearance.BackColor = Color.Transparent
        ' Same pattern as above, applied to the grid's footer row.
        AddHandler CheckEditFooter.Edit.EditValueChanged, Sub()
                                                              If CheckEditFooter.EditValue = False Then
                                                                  GridView1.OptionsView.ShowFooter = True
                                                              Else
                                                                  GridView1.OptionsView.ShowFooter = False
                                                              End If
                                                          End Sub


        Dim CheckEditScroll As New BarEditItem()

        CheckEditScroll.EditValue = True       ' initialized values

        CheckEditScroll.EditWidth = 110
        CheckEditScroll.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        CheckEditScroll.Edit = New RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Smooth Scrolling", .AllowFocused = False}
        CheckEditScroll.Edit.Appearance.BackColor = Color.Transparent
        ' Same pattern again, deciding between pixel scrolling and row-by-row scrolling.
        AddHandler CheckEditScroll.Edit.EditValueChanged, Sub()
                                                              If CheckEditScroll.EditValue = False Then
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                                                              Else
                                                                  GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                                                              End If
                                                          End Sub

        Dim ViewGroupPage As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        ViewGroupPage.ShowCaptionButton = False

        ViewGroupPage.AllowTextClipping = False
        ViewGroupPage.ItemLinks.AddRange(New BarItem() {CheckEditFooter, CheckEditFixedGroupTop, CheckEditScroll})

        ' The array order here is the left-to-right order of the groups on the page. The page is
        ' selected last because it belongs to the ribbon only once its category has been added on
        ' the line before.
        RibbonPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {ActionGroupPage, RefreshGroupPage, ExportGroupPage, ViewGroupPage, AddditionalGroupPage})
        Startup.RibbonControl1.PageCategories.Add(CategoryPage)
        Startup.RibbonControl1.SelectedPage = RibbonPage


    End Sub

    ''' <summary>
    ''' Saves the grid view to an .xls file chosen in a save dialog, then offers to open it. Nothing
    ''' happens when the grid has no rows. Any error is shown to the user and also appended to the
    ''' log.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                Dim FileName As String = "EXPORTTOSALESMANITEMWISEREPORT"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOSALESMANITEMWISEREPORT"
                ' The default name is the fixed prefix, then day_month_year, then the 12-hour
                ' hour_minute, with no separator between the year and the hour.
                SaveFileDialog1.FileName = "EXPORTTOSALESMANITEMWISEREPORT" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the view as displayed, so its current sorting,
                        ' grouping and filtering carry into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' Starting a process with a file path opens the file in the program
                        ' associated with its extension.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString)
                    End If


                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Export failed: " & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log entry gets a heading line, the exception message and the stack trace from
            ' its last lowercase c onward. AppendAllText creates log.txt if it is missing, but the
            ' Setting folder must already exist.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "EXPORT TO SALESMAN ITEM WISE REPORT" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid's data. It points the data source at SQL Server using the settings
    ''' connection string with a provider prefix, binds the query parameters by position and runs
    ''' Fill. Parameter 0 is the company code, 1 is the first date editor and 2 is the second. The
    ''' query must therefore declare at least three parameters in that order. This method is called
    ''' by load, the search button, the Refresh button and all three clear buttons.
    ''' </summary>
    Public Sub refresh()

        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        Me.SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        SqlDataSource1.Fill()

    End Sub
   

    ''' <summary>
    ''' Task.Run only hops back to the UI thread through Invoke, so all of this runs on the UI
    ''' thread. The task is not awaited, so exceptions are caught and logged inside the lambda
    ''' rather than in the outer Catch.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Task.Run returns at once, so Load completes before the ribbon page and the data are
            ' ready. The pool thread then waits inside Invoke until the UI thread has run the
            ' body.
            Dim LoadDataTask = Task.Run(Sub()
                                            Invoke(Sub()
                                                       Try
                                                       ' Now.Date is today at midnight, so both editors
                                                       ' pass midnight values as parameters 1 and 2 on the
                                                       ' first fill.
                                                       DateEdit1.DateTime = Now.Date
                                                       DateEdit2.DateTime = Now.Date

                                                       ' This category name is what the removal loop in
                                                       ' CreateOwnPage matches on.
                                                       CreateOwnPage({"SalesManItemWiseReport", "ctrSalesManItemWiseReport"}, (Color.FromArgb(146, 200, 152)), {"Sale's Man Item Wise Report", "pagesforSalesManItemWiseReport"})
                                                       refresh()
                                                       Catch ex As Exception
                                                           File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                       Finally
                                                           ' StopAnimation sits in Finally so it runs whether
                                                           ' the page build and the fill succeed or throw.
                                                           StopAnimation()
                                                       End Try
                                                   End Sub)
                                        End Sub)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The search button re-runs the query with the dates currently in the editors. A failure is
    ''' written to the log and not shown to the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SALESMAN ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "SalesmanItemwise"

    ''' <summary>
    ''' The Report button opens the grid's print preview.
    ''' </summary>
    Private Sub PreviewButton_ItemClick(ByVal s As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Quick Print sends the grid straight to the printer without a preview.
    ''' </summary>
    Private Sub PreviewButtonOne_ItemClick(s As Object, e As ItemClickEventArgs)
        GridView1.Print()
    End Sub

    Private Sub PreviewButtonFive_ItemClick(s As Object, e As ItemClickEventArgs)
        refresh()
    End Sub

    Private Sub PreviewButtonfour_ItemClick(s As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub

    ''' <summary>
    ''' Clear Sort, Clear Group and Clear Filter each reset one part of the view's layout and then
    ''' call refresh, so every clear also re-runs the database query.
    ''' </summary>
    Private Sub PreviewButtonsix_ItemClick(s As Object, e As ItemClickEventArgs)
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub PreviewButtonseven_ItemClick(s As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub PreviewButtoneight_ItemClick(s As Object, e As ItemClickEventArgs)
        ' Setting an empty filter string removes the view's whole active filter at once.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

#End Region
    
End Class
