' Shows a company's production items in a master grid with a per-row detail grid, and gives them
' their own ribbon tab and a side navigation bar. On load, the form styles both grids, builds a
' "Production" ribbon category whose buttons are wired to the handlers further down, fills the
' navigation bar from GridView1's columns, and then loads the master data through refresh. Moving
' the focused row reloads the detail source for that row's ID. New, Edit and Delete all work from
' the focused row's ID. New and Edit open a Frm_Production child through Child and reload the grid
' when that call returns. Delete runs direct SQL against the master and detail tables, scoped by
' _CompanyCode.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports System.Data.SqlClient

Public Class FrmProduction
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")

    ''' <summary>
    ''' Plain ADO.NET connection string, used only by the delete commands; the grid data sources
    ''' build their own string from My.Settings in refresh and FocusedRowChanged.
    ''' </summary>
    Dim con As String = GlobalModule.GblConectionString
    ''' <summary>
    ''' Opens the focused production item in Frm_Production with the given mode. It does nothing
    ''' unless the focused row has a non-Nothing ID of zero or more, so an empty grid or a group row
    ''' is ignored.
    ''' </summary>
    Public Sub EditRecord(ByVal action As Mode)
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) IsNot Nothing AndAlso GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            ' EditRecordID is set before the child form is constructed, so it holds the focused
            ' row's ID when Frm_Production(action) is created.
            EditRecordID = Convert.ToInt32(GetRowValue(GridView1, colID))

            Child(New Frm_Production(action), False)
            ' Reloads the master grid after Child returns, so the list reflects any change made in
            ' the child form.
            refresh()
        End If

    End Sub

    ''' <summary>
    ''' Opens Frm_Production in NewRow mode without needing a focused row, then reloads the master
    ''' grid after Child returns.
    ''' </summary>
    Public Sub NewRecord()
        Child(New Frm_Production(Mode.NewRow), False)
        refresh()
    End Sub

    ''' <summary>
    ''' Builds a ribbon category holding one page and replaces any category with the same Name. The
    ''' arrays are positional: index 0 is the caption and index 1 is the control Name, for both the
    ''' category and the page.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        GlobalModule.HideAllHeader()

        Dim ctrCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        ctrCategory.AutoStretchPageHeaders = True
        ctrCategory.Name = CategoryCaptionAndName(1)
        Dim tabPage As New RibbonPage(PageCaptionAndName(0))
        tabPage.Name = PageCaptionAndName(1)

        Dim oldCategory As RibbonPageCategory = Nothing
        ' Scans every existing category by Name; if several match, the last one wins. Removing it
        ' afterwards means calling this method again, for example on reopening the form, gives one
        ' category rather than duplicates.
        For Each ctrCat As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If ctrCat.Name = ctrCategory.Name Then
                oldCategory = ctrCat
            End If
        Next
        If oldCategory IsNot Nothing Then
            Startup.RibbonControl1.PageCategories.Remove(oldCategory)
        End If
        Startup.RibbonControl1.SelectedPage = tabPage
        ctrCategory.Pages.Add(tabPage)

        Dim btnNewProcess As New BarButtonItem()
        ' Each bar item takes a fresh ID from the shared ribbon manager so its ID does not collide
        ' with items already on the ribbon.
        btnNewProcess.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNewProcess.Caption = "New"

        ' These relative image paths are resolved against the process's current directory. A
        ' missing file makes the Bitmap constructor throw, and during Load that exception is
        ' caught and shown in a message box.
        btnNewProcess.LargeGlyph = New Bitmap("Images\Version_32x32.png")
        AddHandler btnNewProcess.ItemClick, AddressOf Me.barbtn_New_ItemClick
        Dim groupProcess As New RibbonPageGroup("New")
        groupProcess.ShowCaptionButton = False
        groupProcess.AllowTextClipping = False
        groupProcess.ItemLinks.AddRange({btnNewProcess})

        ' btnNewProcess is reused for each new button. The New button is already linked into
        ' groupProcess, so reassigning the variable leaves that link in place.
        btnNewProcess = New BarButtonItem()
        btnNewProcess.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNewProcess.Caption = "Remove"

        btnNewProcess.LargeGlyph = New Bitmap("Images\Delete_32x32.png")
        AddHandler btnNewProcess.ItemClick, AddressOf Me.barbtn_Delete_ItemClick
        Dim groupDelete As New RibbonPageGroup("Delete")
        groupDelete.ShowCaptionButton = False
        groupDelete.AllowTextClipping = False
        groupDelete.ItemLinks.AddRange({btnNewProcess})


        btnNewProcess = New BarButtonItem()
        btnNewProcess.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNewProcess.Caption = "Edit"

        btnNewProcess.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
        AddHandler btnNewProcess.ItemClick, AddressOf Me.barbtn_Edit_ItemClick


        Dim ExportDrop As New BarButtonItem()
        ExportDrop.Caption = "Report"
        ExportDrop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ExportDrop.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' DropDown style with ActAsDropDown False splits the button in two. Clicking the main part
        ' raises ItemClick, which opens the print preview, while the arrow opens the popup menu
        ' assigned below.
        ExportDrop.ButtonStyle = BarButtonStyle.DropDown
        ExportDrop.ActAsDropDown = False


        AddHandler ExportDrop.ItemClick, AddressOf Me.barbtn_Export_ItemClick

        Dim ImportExportmenuDrop As New PopupMenu(Startup.RibbonControl1.Manager)


        Dim menuChartIs As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        menuChartIs.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        menuChartIs.Glyph = New Bitmap("Images\PrintListRange (2).png")
        AddHandler menuChartIs.ItemClick, AddressOf Me.barbtn_Quick_ItemClick
        Dim ExportGrid As New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportGrid.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim BtnX As BarButtonItem
        BtnX = New BarButtonItem
        BtnX.Caption = "PDF"
        BtnX.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BtnX.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        ExportGrid.AddItems(New BarButtonItem() {BtnX})
        ' Quick Print is the only entry added to the Report popup.
        ImportExportmenuDrop.ItemLinks.AddRange({menuChartIs})
        ExportDrop.DropDownControl = ImportExportmenuDrop


        Dim GroupContactChart As New RibbonPageGroup("Action")
        GroupContactChart.ShowCaptionButton = False
        GroupContactChart.AllowTextClipping = False

        ' By this point btnNewProcess holds the Edit button, so the "Action" group contains Edit
        ' followed by Report.
        GroupContactChart.ItemLinks.AddRange({btnNewProcess, ExportDrop})

        Dim btnNewProcess4 As New BarButtonItem()
        btnNewProcess4.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnNewProcess4.Caption = "Refresh"

        btnNewProcess4.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim Group139 As New RibbonPageGroup("Refresh")
        Group139.ShowCaptionButton = False
        Group139.AllowTextClipping = False
        Group139.ItemLinks.AddRange({btnNewProcess4})

        AddHandler btnNewProcess4.ItemClick, AddressOf Me.barbtn_Refresh_ItemClick


        Dim BtnClearSort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        BtnClearSort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        BtnClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BtnClearSort.ItemClick, AddressOf Me.BarbtnClearSort_ItemClick

        Dim BtnClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        BtnClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        BtnClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BtnClearGroup.ItemClick, AddressOf Me.barbtnClearGroup_ItemClick
        Dim BtnClearFilter As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        BtnClearFilter.Glyph = ImageCollection1.Images("FilterClear.png")
        BtnClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler BtnClearFilter.ItemClick, AddressOf Me.BarbtnClearfilter_ItemClick

        Dim groupsort As New RibbonPageGroup("Additional")
        groupsort.ShowCaptionButton = False
        groupsort.AllowTextClipping = False
        ' These three items reset the grid layout and then reload the data; see their handlers
        ' near the end of the class.
        groupsort.ItemLinks.AddRange({BtnClearGroup, BtnClearSort, BtnClearFilter})


        '' checkedit item
        Dim bareditItemCheckFixedGroupTop As New BarEditItem()
        ' Starting values for the View check boxes: Fixed Group Top checked, Show Footer
        ' unchecked, Smooth Scrolling checked.
        bareditItemCheckFixedGroupTop.EditValue = True
        bareditItemCheckFixedGroupTop.EditWidth = 110
        bareditItemCheckFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()


        bareditItemCheckFixedGroupTop.Edit = New RepositoryItemCheckEdit()
        TryCast(bareditItemCheckFixedGroupTop.Edit, RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        TryCast(bareditItemCheckFixedGroupTop.Edit, RepositoryItemCheckEdit).Caption = "Fixed Group Top"
        bareditItemCheckFixedGroupTop.Edit.AllowFocused = False
        bareditItemCheckFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bareditItemCheckFixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                             ' The handler reads the bar item's EditValue when
                                                                             ' the event fires and sets the grid option to the
                                                                             ' opposite of that value; the footer and
                                                                             ' smooth-scrolling handlers below follow the same
                                                                             ' pattern.
                                                                             If bareditItemCheckFixedGroupTop.EditValue = False Then
                                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                             Else
                                                                                 GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                             End If
                                                                         End Sub

        Dim bareditItemCheckFooterview As New BarEditItem()
        bareditItemCheckFooterview.EditValue = False
        bareditItemCheckFooterview.EditWidth = 110
        bareditItemCheckFooterview.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bareditItemCheckFooterview.Edit = New RepositoryItemCheckEdit()
        TryCast(bareditItemCheckFooterview.Edit, RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        TryCast(bareditItemCheckFooterview.Edit, RepositoryItemCheckEdit).Caption = "Show Footer"
        bareditItemCheckFooterview.Edit.AllowFocused = False
        bareditItemCheckFooterview.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bareditItemCheckFooterview.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                          If bareditItemCheckFooterview.EditValue = False Then
                                                                              GridView1.OptionsView.ShowFooter = True
                                                                          Else
                                                                              GridView1.OptionsView.ShowFooter = False
                                                                          End If
                                                                      End Sub


        Dim bareditItemCheckFlyingAnimation As New BarEditItem()
        bareditItemCheckFlyingAnimation.EditValue = True
        bareditItemCheckFlyingAnimation.EditWidth = 110
        bareditItemCheckFlyingAnimation.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bareditItemCheckFlyingAnimation.Edit = New RepositoryItemCheckEdit()
        TryCast(bareditItemCheckFlyingAnimation.Edit, RepositoryItemCheckEdit).GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        TryCast(bareditItemCheckFlyingAnimation.Edit, RepositoryItemCheckEdit).Caption = "Smooth Scrolling"
        bareditItemCheckFlyingAnimation.Edit.AllowFocused = False
        bareditItemCheckFlyingAnimation.Edit.Appearance.BackColor = Color.Transparent
        AddHandler bareditItemCheckFlyingAnimation.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                               If bareditItemCheckFlyingAnimation.EditValue = False Then
                                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                               Else
                                                                                   GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                               End If
                                                                           End Sub


        Dim groupViewCommand As New RibbonPageGroup("View")
        groupViewCommand.ShowCaptionButton = False
        groupViewCommand.AllowTextClipping = False
        groupViewCommand.ItemLinks.AddRange({bareditItemCheckFooterview, bareditItemCheckFixedGroupTop, bareditItemCheckFlyingAnimation})

        Dim _SMS As New BarSubItem
        _SMS.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        _SMS.Caption = "Mail"
        _SMS.LargeGlyph = New Bitmap("Images\CheckNames.png")

        ' The caption uses DevExpress HTML tags, a larger title line and a gray subtitle, which
        ' render only because AllowHtmlText is set on the next line.
        Dim BtnMailWithData As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        BtnMailWithData.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BtnMailWithData.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        BtnMailWithData.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Dim groupNotifySetting As New RibbonPageGroup("Notify")
        ' The caption button is enabled so the Notify group shows its corner button, which opens
        ' the settings popup through grpGroup_Captionbartbn_Notify_ItemClick.
        groupNotifySetting.ShowCaptionButton = True
        groupNotifySetting.AllowTextClipping = False

        AddHandler groupNotifySetting.CaptionButtonClick, AddressOf grpGroup_Captionbartbn_Notify_ItemClick


        ' The order of this array is the left-to-right order of the groups on the tab.
        tabPage.Groups.AddRange({groupProcess, groupDelete, GroupContactChart, Group139, groupViewCommand, groupsort, groupNotifySetting})
        ' The category is attached to the ribbon only after its page and groups are complete.
        Startup.RibbonControl1.PageCategories.Add(ctrCategory)
    End Sub

    ''' <summary>
    ''' Reloads the master grid's data for the current company. The "XpoProvider=MSSqlServer;"
    ''' prefix selects the SQL Server provider for the DevExpress data source, and the first
    ''' parameter of the first query receives _CompanyCode before Fill runs the query.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Fill()
    End Sub

    Private Sub FrmProduction_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Task.Run returns at once, so Load finishes before any setup runs. Invoke then marshals
        ' the whole body back to the UI thread, which the grid, ribbon and navbar calls need.
        Task.Run(Sub()
                     'do some work
                     Invoke(Sub()
                                Try
                                ' The order of steps matters: ApplyingNavBars reads
                                ' GridView1.Columns, and refresh fills data into grids that have
                                ' already been styled.
                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                GridView2.OptionsView.ShowColumnHeaders = False
                                GridView2.OptionsFind.AlwaysVisible = False
                                GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

                                CreateOwnPage({"Production", "ctrProduction"}, Color.FromArgb(146, 200, 152), {"Production", "pagesforProdution"})

                                ApplyingNavBars()
                                refresh()
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message)
                                Finally
                                ' StopAnimation runs whether setup succeeds or fails.
                                StopAnimation()
                                End Try
                            End Sub)

                 End Sub)
    End Sub
    ''' <summary>
    ''' Reloads the detail data source for the newly focused master row, using that row's ID as the
    ''' first query parameter. Any exception is caught and discarded, so a failed load shows no
    ''' message.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try

            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colID)
            SqlDataSource1.Fill()

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Fills the navigation bar with three groups, Group, Sort (A-Z) and Sort (Z-A). Each GridView1
    ''' column becomes one item, and that item is linked into all three groups.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim grpGrouping As NavBarGroup = NavBarControl1.Groups.Add()
        grpGrouping.Caption = "Group"
        grpGrouping.LargeImage = ImageCollection1.Images("GroupLevel.png")

        Dim grpSorting As NavBarGroup = NavBarControl1.Groups.Add()
        grpSorting.Caption = "Sort (A-Z)"
        grpSorting.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim grpSortDesc As NavBarGroup = NavBarControl1.Groups.Add()
        grpSortDesc.Caption = "Sort (Z-A)"
        grpSortDesc.LargeImage = ImageCollection1.Images("SortDown.png")

        Dim CurrentCol As GridColumn
        For Each CurrentCol In GridView1.Columns
            Dim navItem As NavBarItem = NavBarControl1.Items.Add()
            ' The item caption is the column's FieldName, which NavBarControl1_LinkClicked uses as
            ' the key to find the column again.
            navItem.Caption = CurrentCol.FieldName
            If CurrentCol.ColumnType.ToString = "System.DateTime" Then
                navItem.SmallImage = ImageCollection1.Images("Time_16x16")
            End If
            ' The match is case-insensitive through ToLower. The "id" and "company code" columns
            ' still get a NavBarItem, but it is linked into no group, so those columns cannot be
            ' sorted or grouped from the bar.
            Select Case CurrentCol.FieldName.ToLower()
                Case "id", "company code"
                Case Else
                    grpSorting.ItemLinks.Add(navItem)
                    grpSortDesc.ItemLinks.Add(navItem)
                    grpGrouping.ItemLinks.Add(navItem)
            End Select
        Next
        NavBarControl1.Groups.Add(grpGrouping)
        NavBarControl1.Groups.Add(grpSorting)
        NavBarControl1.Groups.Add(grpSortDesc)
    End Sub
    ''' <summary>
    ''' Chooses the action from the active group's caption text. These strings must match the
    ''' captions set in ApplyingNavBars exactly, otherwise a click does nothing.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' Grouping
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' Sorting ASC
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            ' Sorting Desc
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
    ''' <summary>
    ''' Handler for the ribbon New button.
    ''' </summary>
    Private Sub barbtn_New_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        NewRecord()

    End Sub

    ''' <summary>
    ''' Deletes the focused production item after the user confirms. The master row is deleted
    ''' first, and only when at least one master row matched ID and company are the item's detail
    ''' rows in Production_Row_Detail deleted. If no master row matched, no message appears and the
    ''' grid is not reloaded.
    ''' </summary>
    Private Sub barbtn_Delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            If Question("Are you Sure To Delete This Production Item ?") Then
                Dim MoneyReciveID As String = GetRowValue(GridView1, colID).ToString()
                Dim ID As Integer = Convert.ToInt32(GetRowValue(GridView1, colID))
                ' One connection serves both commands and is closed when the Using block ends.
                Using sqlCon As New SqlConnection(con)
                sqlCon.Open()
                Dim deleteMaster As New SqlCommand("Delete From Producttion_Master where ID = @ID and Company_ID = @CompanyID", sqlCon)
                deleteMaster.Parameters.AddWithValue("@ID", ID)
                deleteMaster.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                Dim rowsAffected As Integer = deleteMaster.ExecuteNonQuery()

                If rowsAffected > 0 Then
                    ' Detail rows are linked to their master through P_ItemID and are also
                    ' filtered by company, so only this company's rows for the item are removed.
                    Dim deleteDetail As New SqlCommand("Delete From Production_Row_Detail where P_ItemID = @ID and Company_ID = @CompanyID", sqlCon)
                    deleteDetail.Parameters.AddWithValue("@ID", ID)
                    deleteDetail.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                    deleteDetail.ExecuteNonQuery()
                    ' The success message and the reload follow the master delete, whether or not
                    ' the item had ingredient rows.
                    MessageBox.Show("Delete Record Successfull.....")
                    refresh()


                End If
                End Using

            End If

        End If
    End Sub

    ''' <summary>
    ''' Handler for the ribbon Edit button. EditRecord repeats the ID check and the assignment made
    ''' here.
    ''' </summary>
    Private Sub barbtn_Edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        If GridView1.GetFocusedRowCellValue(GridView1.Columns("ID")) >= 0 Then
            EditRecordID = Convert.ToInt32(GetRowValue(GridView1, colID))
            EditRecord(Mode.EditRow)
        End If
    End Sub

    Private Sub barbtn_Export_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' The main part of the Report split button opens the grid's print preview.
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub barbtn_Quick_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Quick Print sends the grid straight to printing.
        GridView1.Print()
    End Sub
    '' Refresh
    Private Sub barbtn_Refresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        refresh()

    End Sub
    '' Sort
    Private Sub BarbtnClearSort_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Each Clear button resets one view setting and then reloads the data from the database.
        GridView1.ClearSorting()
        refresh()
    End Sub


    Private Sub barbtnClearGroup_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub BarbtnClearfilter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        ' An empty filter string removes the grid's active filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

#Region "group button"
    ''' <summary>
    ''' Builds a new popup menu on every click of the Notify group's corner button and shows it at
    ''' the mouse's screen position. Its two entries open the SMS and mail settings.
    ''' </summary>
    Private Sub grpGroup_Captionbartbn_Notify_ItemClick(sender As Object, e As RibbonPageGroupEventArgs)
        Dim pm As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim menuItemCheck As New BarButtonItem
        menuItemCheck.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        menuItemCheck.Caption = "Mail Setting"

        Dim menuItems As New BarButtonItem
        menuItems.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        menuItems.Caption = "SMS Setting"

        AddHandler menuItems.ItemClick, AddressOf menuItems_sms_ItemClick
        AddHandler menuItemCheck.ItemClick, AddressOf menuItemCheck_Click

        pm.AddItem(menuItemCheck)
        pm.AddItem(menuItems)
        pm.ShowPopup(MousePosition)
    End Sub
    Private Sub menuItems_sms_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Handler for the SMS Setting menu entry.
        RibbonClass.SMSMMANAGER()
    End Sub
    Private Sub menuItemCheck_Click(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

        ' Passes the Email_Manager reference to Child without creating a new instance.
        Child(Email_Manager, False)

    End Sub

#End Region
End Class
