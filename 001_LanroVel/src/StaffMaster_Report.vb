Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Base


Public Class StaffMaster_Report
    ''' <summary>
    ''' Builds a ribbon category holding one page and shows it in Startup.RibbonControl1. Element 0
    ''' of each string array is the visible caption and element 1 is the Name, so both arrays need
    ''' at least two elements. All items are created first, then put into groups. The category is
    ''' added to the ribbon only after its page is filled, and then that page is selected.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)

        Hideallheader()

        Dim ItemQuickPrint As BarButtonItem
        Dim ActionsRibbonPageGroup As RibbonPageGroup
        Dim objCategory As RibbonPageCategory
        Dim objPage As RibbonPage

        objCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        objCategory.AutoStretchPageHeaders = True
        objCategory.Name = CategoryCaptionAndName(1)
        objPage = New RibbonPage(PageCaptionAndName(0))
        objPage.Name = PageCaptionAndName(1)

        ' Finds an existing category with the same Name, such as one left from an earlier load of
        ' this form, and removes it so the ribbon does not show two Staff tabs. Only the first
        ' match is removed, and the loop exits right after removing it.
        For Each c As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If c.Name = objCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(c)
                Startup.RibbonControl1.Pages.Remove(objPage)
                Exit For
            End If
        Next

        objCategory.Pages.Add(objPage)

        ' Each item takes its Id from the manager's GetNewItemId, so items added on every call get
        ' distinct ids. Bitmaps load from the relative "Images" folder. A missing file throws,
        ' which skips the rest of this method and lands in the Catch of the Load handler.
        ItemQuickPrint = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ItemQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ItemQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        ' GridView1.Print sends the grid straight to the printer, with no preview.
        AddHandler ItemQuickPrint.ItemClick, Sub() GridView1.Print()


        Dim ActionsExportPop As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ActionsExportPop.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim ActionsExportPDF As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        ActionsExportPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ActionsExportPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        ' With a DropDown button style and ActAsDropDown False, the button is split. Clicking the
        ' main part raises ItemClick and opens the print preview. The arrow opens the
        ' DropDownControl menu assigned below.
        Dim ItemReports As New DevExpress.XtraBars.BarButtonItem
        ItemReports.Caption = "Report"
        ItemReports.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ItemReports.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ItemReports.ButtonStyle = BarButtonStyle.DropDown
        ItemReports.ActAsDropDown = False
        AddHandler ItemReports.ItemClick, Sub() GridView1.ShowPrintPreview()

        Dim ReportsPopupMenu As PopupMenu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim ReportsPopupMenuQuick As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ReportsPopupMenuQuick.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ReportsPopupMenuQuick.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler ReportsPopupMenuQuick.ItemClick, Sub() GridView1.Print()

        Dim ReportsPopupMenuExportPop As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ReportsPopupMenuExportPop.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim ReportsPopupMenuExportPDF As New DevExpress.XtraBars.BarButtonItem
        ReportsPopupMenuExportPDF.Caption = "PDF"
        ReportsPopupMenuExportPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ReportsPopupMenuExportPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

        ReportsPopupMenuExportPop.AddItems(New DevExpress.XtraBars.BarButtonItem() {ReportsPopupMenuExportPDF})

        ' The drop-down menu of the Report button receives only the Quick Print item, which prints
        ' the grid the same way as the main Quick Print button.
        ReportsPopupMenu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ReportsPopupMenuQuick})
        ItemReports.DropDownControl = ReportsPopupMenu

        ActionsExportPop.AddItems(New DevExpress.XtraBars.BarButtonItem() {ActionsExportPDF})

        ' The Action group holds only the Report split button. Quick Print and Export are reached
        ' through its drop-down.
        ActionsRibbonPageGroup = New RibbonPageGroup("Action")
        ActionsRibbonPageGroup.ShowCaptionButton = False
        ActionsRibbonPageGroup.AllowTextClipping = False
        ActionsRibbonPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ItemReports})
        Dim ActionsClearSorting As New BarButtonItem
        ActionsClearSorting.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ActionsClearSorting.Caption = "Refresh"
        ActionsClearSorting.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim RefreshRibbonPageGroup1 As New RibbonPageGroup("Refresh")
        RefreshRibbonPageGroup1.ShowCaptionButton = False
        RefreshRibbonPageGroup1.AllowTextClipping = False
        RefreshRibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ActionsClearSorting})
        ' Refresh reloads the data through refresh(). Sorting, grouping and filtering stay on the
        ' view.
        AddHandler ActionsClearSorting.ItemClick, Sub() refresh()

        Dim ActionsClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ActionsClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        ActionsClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' The Clear Sort, Clear Group and Clear Filter handlers each reset one part of the view
        ' and then reload the data.
        AddHandler ActionsClearSort.ItemClick, Sub()
                                                   GridView1.ClearSorting()
                                                   refresh()
                                               End Sub

        Dim ActionsClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        ActionsClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        ActionsClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ActionsClearGroup.ItemClick, Sub()
                                                    GridView1.ClearGrouping()
                                                    refresh()
                                                End Sub

        Dim ActionsClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        ActionsClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        ActionsClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler ActionsClearFilter.ItemClick, Sub()
                                                     ' An empty ActiveFilterString removes whatever
                                                     ' filter the user built, including column filters.
                                                     GridView1.ActiveFilterString = ""
                                                     refresh()
                                                 End Sub

        Dim RibbonPageGroup1 As New RibbonPageGroup("Additional")
        RibbonPageGroup1.ShowCaptionButton = False
        RibbonPageGroup1.AllowTextClipping = False
        RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ActionsClearGroup, ActionsClearSort, ActionsClearFilter})

        ' The initial EditValue of each check item only sets the box. The grid option is left as
        ' it is until the first change.
        Dim ViewFixedGroupTopItem As New BarEditItem()
        ViewFixedGroupTopItem.EditValue = True
        ViewFixedGroupTopItem.EditWidth = 110
        ViewFixedGroupTopItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ViewFixedGroupTopItem.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}

        ViewFixedGroupTopItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ViewFixedGroupTopItem.Edit.EditValueChanged, Sub()
                                                                    ' The grid option is set to the opposite of the
                                                                    ' item's EditValue at the moment the event fires.
                                                                    ' For example, with EditValue still True on the
                                                                    ' first toggle, AllowFixedGroups becomes False. The
                                                                    ' Show Footer and Smooth Scrolling handlers follow
                                                                    ' the same inverted mapping.
                                                                    If ViewFixedGroupTopItem.EditValue = False Then
                                                                        GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                                    Else
                                                                        GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                                    End If
                                                                End Sub

        Dim ViewShowFooterItem As New BarEditItem()
        ViewShowFooterItem.EditValue = False
        ViewShowFooterItem.EditWidth = 110
        ViewShowFooterItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ViewShowFooterItem.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}

        ViewShowFooterItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ViewShowFooterItem.Edit.EditValueChanged, Sub()
                                                                 If ViewShowFooterItem.EditValue = False Then
                                                                     GridView1.OptionsView.ShowFooter = True
                                                                 Else
                                                                     GridView1.OptionsView.ShowFooter = False
                                                                 End If
                                                             End Sub


        Dim ViewSmoothScrollingItem As New BarEditItem()
        ViewSmoothScrollingItem.EditValue = True
        ViewSmoothScrollingItem.EditWidth = 110
        ViewSmoothScrollingItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ViewSmoothScrollingItem.Edit = New RepositoryItemCheckEdit() With {.GlyphAlignment = HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}

        ViewSmoothScrollingItem.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ViewSmoothScrollingItem.Edit.EditValueChanged, Sub()
                                                                      If ViewSmoothScrollingItem.EditValue = False Then
                                                                          GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                      Else
                                                                          GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                      End If
                                                                  End Sub

        Dim RibbonPageGroup2 As New RibbonPageGroup("View")
        RibbonPageGroup2.ShowCaptionButton = False
        RibbonPageGroup2.AllowTextClipping = False
        RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {ViewShowFooterItem, ViewFixedGroupTopItem, ViewSmoothScrollingItem})

        ' Clicking the caption button builds a new popup menu each time, with two setting entries,
        ' and shows it at the cursor.
        Dim RibbonPageGroup3 As New RibbonPageGroup("Notify")
        RibbonPageGroup3.ShowCaptionButton = True
        RibbonPageGroup3.AllowTextClipping = False
        AddHandler RibbonPageGroup3.CaptionButtonClick, Sub()
                                                            Dim notifyMenu As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)
                                                            Dim changeName As BarButtonItem = New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                            Dim changeDescription As BarButtonItem = New BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}

                                                            ' changeName carries the "Mail Setting" caption and
                                                            ' changeDescription carries the "SMS Setting"
                                                            ' caption, so each handler belongs to the caption
                                                            ' set just above it.
                                                            AddHandler changeDescription.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                            AddHandler changeName.ItemClick, Sub() Child(Email_Manager, False)
                                                            notifyMenu.AddItem(changeName)
                                                            notifyMenu.AddItem(changeDescription)

                                                            ' MousePosition gives screen coordinates, which is
                                                            ' what ShowPopup expects, so the menu opens where
                                                            ' the user clicked.
                                                            notifyMenu.ShowPopup(MousePosition)
                                                        End Sub

        ' The group order here is the left-to-right order on the page: Action, Refresh, View, then
        ' Additional.
        objPage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {ActionsRibbonPageGroup, RefreshRibbonPageGroup1, RibbonPageGroup2, RibbonPageGroup1})
        Startup.RibbonControl1.PageCategories.Add(objCategory)
        Startup.RibbonControl1.SelectedPage = objPage

    End Sub

    ''' <summary>
    ''' Reloads the grid's data source for the current company. The connection string is rebuilt on
    ''' every call from the provider prefix, which DevExpress SqlDataSource needs to pick the SQL
    ''' Server provider, plus the saved setting, so a changed setting takes effect on the next
    ''' refresh. The data source needs at least one query with at least one parameter. Fill runs on
    ''' the calling thread, which is the UI thread when the call comes from Load.
    ''' </summary>
    Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The first parameter of the first query receives _CompanyCode, so only that company's
        ' rows come back.
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode

        SqlDataSource2.Fill()

    End Sub

    ''' <summary>
    ''' The whole body runs on the UI thread through Invoke, after Load has returned. The pool
    ''' thread only posts the work and waits for it. The order matters: the ribbon page exists
    ''' before the first refresh, and StopAnimation runs last, once the data is filled or a
    ''' failure is logged.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Task.Run(Sub() Me.Invoke(Sub()
                                     Try
                                         ' Grid setup comes first so that later steps work on a
                                         ' grid that is already configured.
                                         GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                         ' Both arrays give the caption first and the Name second.
                                         ' The Name "ctrStaff" is the key CreateOwnPage uses to
                                         ' find and remove a previous Staff category.
                                         CreateOwnPage({"Staff", "ctrStaff"}, Color.FromArgb(146, 200, 152), {"Staff", "pagesforStaff"})
                                         ' Runs before the first refresh, so the navigation items
                                         ' list only the columns that GridView1 already has at
                                         ' this point.
                                         ApplyingNavBars()
                                         refresh()
                                     Catch ex As Exception
                                         ' The entry is appended under a "STAFF REPORT LOAD"
                                         ' header after a new line. If the write itself throws,
                                         ' Finally still runs StopAnimation before the exception
                                         ' leaves the Invoke.
                                         IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "STAFF REPORT LOAD" & Environment.NewLine & ex.ToString)
                                     Finally
                                         StopAnimation()
                                     End Try
                                 End Sub))
    End Sub

    ''' <summary>
    ''' Fills NavBarControl1 with three groups: Group, Sort (A-Z) and Sort (Z-A). Each grid column
    ''' gets one item whose caption is the column's FieldName. That item is linked into all three
    ''' groups, so a column named "Name" shows up three times. NavBarControl1_LinkClicked later
    ''' reads the group caption and the item caption to decide what to do and to which column.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim GroupGroup As DevExpress.XtraNavBar.NavBarGroup
        Dim GroupSortUp As DevExpress.XtraNavBar.NavBarGroup
        Dim GroupSortDown As DevExpress.XtraNavBar.NavBarGroup

        GroupGroup = NavBarControl1.Groups.Add()
        GroupGroup.Caption = "Group"
        GroupGroup.LargeImage = ImageCollection1.Images("GroupLevel.png")

        GroupSortUp = NavBarControl1.Groups.Add()
        GroupSortUp.Caption = "Sort (A-Z)"
        GroupSortUp.LargeImage = ImageCollection1.Images("SortUp.png")

        GroupSortDown = NavBarControl1.Groups.Add()
        GroupSortDown.Caption = "Sort (Z-A)"
        GroupSortDown.LargeImage = ImageCollection1.Images("SortDown.png")

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            ' The item caption is the FieldName, not the column's display caption, because
            ' LinkClicked uses it to look up the column.
            Dim navBarItem As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add()
            navBarItem.Caption = col.FieldName
            ' The type is compared by its full name. A column typed as System.DateTime gets the
            ' clock icon, but a nullable date column has a different type name and gets no icon.
            If col.ColumnType.ToString = "System.DateTime" Then
                navBarItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            ' FieldName is lowercased, so "ID" matches "id". The ID and company code items are
            ' still created but are linked to no group.
            Select Case col.FieldName.ToLower()
                Case "id", "company code"

                Case Else
                    GroupSortUp.ItemLinks.Add(navBarItem)
                    GroupSortDown.ItemLinks.Add(navBarItem)
                    GroupGroup.ItemLinks.Add(navBarItem)

            End Select
        Next
        NavBarControl1.Groups.Add(GroupGroup)
        NavBarControl1.Groups.Add(GroupSortUp)
        NavBarControl1.Groups.Add(GroupSortDown)

    End Sub

    ''' <summary>
    ''' The action depends on the caption of the active group, so these three strings must match the
    ''' captions set in ApplyingNavBars exactly. A renamed group would silently do nothing.
    ''' e.Link.Caption holds a FieldName and selects the column.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 makes this column the outermost grouping level. Clear Group on the
            ' ribbon undoes it.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0

        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' This sets the sort direction of the clicked column only. Clear Sort on the ribbon
            ' removes it.
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending

        End If

    End Sub

End Class
