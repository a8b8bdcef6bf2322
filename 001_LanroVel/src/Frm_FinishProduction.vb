' Lists finished-production records from SQL Server in GridView1, restricted to the current
' company code, and loads detail rows for whichever record has focus through a second SQL data
' source. On load the form styles both grids, builds its own ribbon category, fills a nav bar with
' one link per grid column, and then pulls the data, in that order. The ribbon buttons open the
' FrmFinishProduction child form in new or show mode, handing over the selected record id through
' GlobalModule.EditRecordID. They also reload, print or reshape the grid. Nav bar clicks group or
' sort GridView1 by the column the link names.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.OleDb
Imports DevExpress
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.PivotGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Drawing
Imports System.Data.Common

Public Class Frm_FinishProduction
    ''' <summary>
    ''' Strips the release build subfolder from the startup path, so a build run from
    ''' bin\x86\Release resolves to the project folder; any other startup path is kept unchanged.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GlobalModule.GblConectionString

    ''' <summary>
    ''' Opens the data-entry form in NewRow mode and then reloads the list, so a record saved there
    ''' can show up in this grid.
    ''' </summary>
    Public Sub NewRecord()
        GlobalModule.Child(New FrmFinishProduction(Mode.NewRow), False)
        ' Runs as soon as Child returns, using the same company-filtered query as the Refresh
        ' button.
        refresh()
    End Sub
    ''' <summary>
    ''' Builds a ribbon category holding one page with the groups New, Action, Refresh, View,
    ''' Additional and Notify. Index 0 of each string array is the caption and index 1 is the name.
    ''' For example, {"Finish Production", "ctrFinishProduction"} gives a category captioned Finish
    ''' Production whose Name is ctrFinishProduction.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName As String())
        GlobalModule.HideAllHeader()

        'Category and page creation
        Dim category As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        category.AutoStretchPageHeaders = True
        category.Name = CategoryCaptionAndName(1)
        Dim Page As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        Page.Name = PageCaptionAndName(1)
        ' Removes any category already registered under the same Name before adding the new one,
        ' so opening the form again replaces its tab instead of stacking a duplicate.
        For Each ribbonCategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If ribbonCategory.Name = category.Name Then
                Startup.RibbonControl1.PageCategories.Remove(ribbonCategory)
                ' Leaves the loop right after the removal, so enumeration does not continue over a
                ' collection that has just changed.
                Exit For
            End If
        Next
        'Following line used to avoid non removal of ribbon tab from ribbon bar on 'Alt+F4'
        Startup.RibbonControl1.SelectedPage = Page
        category.Pages.Add(Page)


        'Button creation & styling
        '***************************** new ***********************
        Dim btnNew As New DevExpress.XtraBars.BarButtonItem
        ' Every bar item takes its Id from the ribbon's manager, which keeps ids unique among all
        ' items the shared ribbon holds.
        btnNew.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNew.Caption = "New"
        ' Glyph files are loaded by relative path, so they resolve against the process working
        ' directory. A missing file throws here, and the exception ends up in the catch block of
        ' the Load handler.
        btnNew.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler btnNew.ItemClick, AddressOf NewRecord
        Dim grpAddNew As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New")
        grpAddNew.ShowCaptionButton = False
        grpAddNew.AllowTextClipping = False

        grpAddNew.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() _
         {btnNew})

        '***************************** Show *********************
        Dim btnShow As New DevExpress.XtraBars.BarButtonItem
        btnShow.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnShow.Caption = "Show"
        btnShow.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler btnShow.ItemClick, Sub()
                                          ' Acts only when the focused row has an ID that is
                                          ' non-negative. With no focused row the cell value is
                                          ' Nothing and nothing opens.
                                          If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) IsNot Nothing AndAlso GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
                                              ' The id is written to GlobalModule before the child
                                              ' form is constructed, so it is already in place
                                              ' when the form is created in show mode.
                                              GlobalModule.EditRecordID = Convert.ToInt32(GlobalModule.GetRowValue(GridView1, colID))
                                              GlobalModule.Child(New FrmFinishProduction(Mode.show), False)
                                          End If
                                      End Sub

        '********************* Report ********************
        Dim btnReport As New DevExpress.XtraBars.BarButtonItem
        btnReport.Caption = "Report"
        btnReport.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' As a drop-down style button that does not act as a drop-down, a click on the button
        ' itself opens the print preview, while its arrow opens the puSaveAs menu holding Quick
        ' Print.
        btnReport.ButtonStyle = BarButtonStyle.DropDown
        btnReport.ActAsDropDown = False
        AddHandler btnReport.ItemClick, Sub() GridView1.ShowPrintPreview()

        '*********************** Pop Up Menu  ******************

        Dim puSaveAs As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

        Dim btnQuickPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        btnQuickPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnQuickPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler btnQuickPrint.ItemClick, Sub() GridView1.Print()


        '*********************** ExportTo ************************************
        Dim btnExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        btnExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim btnPDF As New DevExpress.XtraBars.BarButtonItem
        btnPDF.Caption = "PDF"
        btnPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        btnExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {btnPDF})

        puSaveAs.ItemLinks.AddRange(New BarItem() {btnQuickPrint})
        ' Links the popup menu to the Report button, which makes Quick Print reachable from the
        ' Report arrow.
        btnReport.DropDownControl = puSaveAs

        Dim grpAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        grpAction.ShowCaptionButton = False
        grpAction.AllowTextClipping = False
        grpAction.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() _
       {btnShow, btnReport})
        '**************************  Refresh *********************************

        Dim btnRefresh As New DevExpress.XtraBars.BarButtonItem
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim grpRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        grpRefresh.ShowCaptionButton = False
        grpRefresh.AllowTextClipping = False
        grpRefresh.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() _
       {btnRefresh})

        ' Refresh re-runs the company-filtered query. Grid layout state such as sorting, grouping
        ' and filters lives in GridView1, not in the data source.
        AddHandler btnRefresh.ItemClick, Sub() refresh()

        Dim btnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        btnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        btnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Clears all column sorting and then reloads the data.
        AddHandler btnClearSort.ItemClick, Sub()
                                               GridView1.ClearSorting()
                                               refresh()
                                           End Sub

        Dim btnClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        btnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        btnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Removes every grouping level and then reloads the data.
        AddHandler btnClearGroup.ItemClick, Sub()
                                                GridView1.ClearGrouping()
                                                refresh()
                                            End Sub

        Dim btnFilterClear As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        btnFilterClear.Glyph = ImageCollection1.Images("FilterClear.png")
        btnFilterClear.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler btnFilterClear.ItemClick, Sub()
                                                 ' An empty filter string removes the active filter
                                                 ' entirely, after which the data is reloaded.
                                                 GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub

        ' The three check editors below start as Fixed Group Top checked, Show Footer unchecked
        ' and Smooth Scrolling checked. Each one switches a single GridView1 option in its
        ' EditValueChanged handler, based on the bar item's EditValue.
        Dim btnFixedTop As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        btnFixedTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnFixedTop.Edit = (New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False})

        With btnFixedTop
            .Edit.Appearance.BackColor = Color.Transparent
            AddHandler .Edit.EditValueChanged, Sub()
                                                   If btnFixedTop.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub
        End With
        Dim btnFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
        btnFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnFooter.Edit = (New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False})
        With btnFooter
            .Edit.Appearance.BackColor = Color.Transparent
            AddHandler .Edit.EditValueChanged, Sub()
                                                   If btnFooter.EditValue = False Then
                                                       GridView1.OptionsView.ShowFooter = True
                                                   Else
                                                       GridView1.OptionsView.ShowFooter = False
                                                   End If
                                               End Sub
        End With

        Dim btnSmooth As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
        btnSmooth.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnSmooth.Edit = (New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False})
        With btnSmooth
            .Edit.Appearance.BackColor = Color.Transparent
            AddHandler .Edit.EditValueChanged, Sub()
                                                   If btnSmooth.EditValue = False Then
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                   Else
                                                       GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                   End If
                                               End Sub
        End With


        Dim grpAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        grpAdditional.ShowCaptionButton = False
        grpAdditional.AllowTextClipping = False
        grpAdditional.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() _
         {btnClearGroup, btnClearSort, btnFilterClear})

        Dim grpView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        grpView.ShowCaptionButton = False
        grpView.AllowTextClipping = False
        grpView.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() _
         {btnFooter, btnFixedTop, btnSmooth})

        '****************************** Mail ***********************************************
        Dim btnMail As New DevExpress.XtraBars.BarSubItem()
        btnMail.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnMail.Caption = "Mail"
        btnMail.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The caption uses DevExpress HTML-like tags for size, line break and color. These tags
        ' only render because AllowHtmlText is enabled on the next line.
        Dim btnReceiptMessage As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        btnReceiptMessage.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        btnReceiptMessage.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        btnReceiptMessage.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

        Dim grpMail As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify")
        ' Turns on the caption button of the Notify group, and the CaptionButtonClick handler
        ' below responds to it.
        grpMail.ShowCaptionButton = True
        grpMail.AllowTextClipping = False

        ' Builds a new popup with Mail Setting and SMS Setting entries on every click and shows it
        ' at the current mouse position.
        AddHandler grpMail.CaptionButtonClick, Sub()
                                                   Dim btnMailSetting As DevExpress.XtraBars.BarButtonItem
                                                   Dim btnSMSSetting As DevExpress.XtraBars.BarButtonItem
                                                   Dim puSetting As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                   btnMailSetting = New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                   btnSMSSetting = New DevExpress.XtraBars.BarButtonItem() With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                   AddHandler btnSMSSetting.ItemClick, Sub() RibbonClass.SMSMMANAGER()
                                                   AddHandler btnMailSetting.ItemClick, Sub() GlobalModule.Child(Email_Manager, False)
                                                   puSetting.AddItem(btnMailSetting)
                                                   puSetting.AddItem(btnSMSSetting)
                                                   puSetting.ShowPopup(Control.MousePosition)
                                               End Sub

        ' Page groups appear in the order given in this array.
        Page.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {grpAddNew, grpAction, grpRefresh, grpView, grpAdditional, grpMail})

        ' The category is added to the ribbon only after its page and groups are complete.
        Startup.RibbonControl1.PageCategories.Add(category)

    End Sub
    ''' <summary>
    ''' Points SqlDataSource2 at SQL Server through the XpoProvider prefix plus the stored
    ''' connection string. It binds the first query parameter to the current company code and then
    ''' runs the query, so only that company's records are loaded.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource2.Connection.ConnectionString = ("XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString)
        SqlDataSource2.Queries(0).Parameters(0).Value = GlobalModule._CompanyCode
        SqlDataSource2.Fill()
    End Sub
    Private Sub FrmProduction_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The body is marshalled straight back to the UI thread with Invoke, because every step
        ' creates or changes controls, which must happen on the thread that owns them.
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   Try
                                   GlobalModule.GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                   GlobalModule.GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                   GridView2.OptionsView.ShowColumnHeaders = False
                                   GridView2.OptionsFind.AlwaysVisible = False
                                   GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                   ' The ribbon page is built before ApplyingNavBars and refresh
                                   ' run. ApplyingNavBars reads the columns GridView1 already has
                                   ' at this point, before any data is loaded.
                                   CreateOwnPage({"Finish Production", "ctrFinishProduction"}, Color.FromArgb(146, 200, 152), {"Finish Production", "pagesforFinishProdution"})
                                   ApplyingNavBars()
                                   refresh()
                                   Catch ex As Exception
                                       ' Any setup failure, such as a missing glyph file or a
                                       ' failed query, is reported in a message box and stops the
                                       ' remaining steps.
                                       MessageBox.Show(ex.Message)
                                   Finally
                                   ' StopAnimation runs whether setup succeeded or failed.
                                   GlobalModule.StopAnimation()
                                   End Try
                               End Sub)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Reloads SqlDataSource1 for the newly focused record, using that row's ID as the first query
    ''' parameter.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource1.Queries(0).Parameters(0).Value = GlobalModule.GetRowValue(GridView1, colID)
            Me.SqlDataSource1.Fill()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates three nav bar groups, Group, Sort (A-Z) and Sort (Z-A), and one nav item per
    ''' GridView1 column. The item's caption is the column's FieldName, and the click handler relies
    ''' on that to find the column again.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim NavBargroup As DevExpress.XtraNavBar.NavBarGroup
        Dim NavBargroupSort As DevExpress.XtraNavBar.NavBarGroup
        Dim NavBargroupSort_ZA As DevExpress.XtraNavBar.NavBarGroup

        NavBargroup = NavBarControl1.Groups.Add
        NavBargroup.Caption = "Group"
        NavBargroup.LargeImage = ImageCollection1.Images.Item("GroupLevel.png")

        NavBargroupSort = NavBarControl1.Groups.Add
        NavBargroupSort.Caption = "Sort (A-Z)"
        NavBargroupSort.LargeImage = ImageCollection1.Images.Item("SortUp.png")

        NavBargroupSort_ZA = NavBarControl1.Groups.Add
        NavBargroupSort_ZA.Caption = "Sort (Z-A)"
        NavBargroupSort_ZA.LargeImage = ImageCollection1.Images.Item("SortDown.png")
        Dim Navitem As DevExpress.XtraNavBar.NavBarItem

        For Each gridCol As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Navitem = NavBarControl1.Items.Add
            Navitem.Caption = gridCol.FieldName
            ' Only DateTime columns get the clock icon; all other items show no small image.
            If gridCol.ColumnType.ToString() = "System.DateTime" Then
                Navitem.SmallImage = ImageCollection1.Images.Item("Time_16x16.png")
            End If

            ' The id and company code columns still get a nav item, but no links are made for
            ' them, so they cannot be grouped or sorted from the nav bar.
            Select Case gridCol.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    ' The same item is linked into all three groups. Which action a click takes
                    ' therefore depends on the group that is active, not on the item.
                    NavBargroupSort_ZA.ItemLinks.Add(Navitem)
                    NavBargroupSort.ItemLinks.Add(Navitem)
                    NavBargroup.ItemLinks.Add(Navitem)

            End Select

        Next
        NavBarControl1.Groups.Add(NavBargroup)
        NavBarControl1.Groups.Add(NavBargroupSort)
        NavBarControl1.Groups.Add(NavBargroupSort_ZA)

    End Sub


    ''' <summary>
    ''' Picks the action from the caption of the active group and finds the column by the link
    ''' caption, which holds the FieldName. GroupIndex 0 makes that column the outermost grouping
    ''' level.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            Me.GridView1.Columns.Item(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            Me.GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            Me.GridView1.Columns.Item(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
End Class
