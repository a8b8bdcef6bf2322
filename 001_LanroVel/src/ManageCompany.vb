' Shows companies in a DevExpress grid filled from an SQL data source, and lets the user sort,
' group, filter, print and switch between list, card and carousel layouts. When the control loads,
' it marshals back onto its own thread to build a ribbon page on the startup window, fill the nav
' bar with per-column sort and group links, and load the data. The ribbon buttons open a
' NewCompany child to add or edit a row, or delete the row through a LINQ to SQL data context, and
' then call refresh so the grid shows the database again. The edit button hands the selected row's
' id to the child through the shared EditRecordID, which it sets before the child is created.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.Threading.Tasks
Imports DevExpress.XtraGrid.Views.Layout
''' <summary>
''' Owns the grid, its layout view, the nav bar and the office navigation bar. The ribbon buttons it
''' builds are placed on the main window and are cached in BltnItems under keys that start with this
''' control's Name.
''' </summary>
Public Class ManageCompany
    ''' <summary>
    ''' Applies the shared grid settings first, then gives the first item of the image combo the
    ''' value _CompanyState, so a grid cell that holds that value shows as that item.
    ''' </summary>
    Sub New()
        InitializeComponent()
        '-----------------------------------------------------------------------
        Call GridMajorProperty(GridView1, True, GridDesign.Advanced, True)
        '-----------------------------------------------------------------------
        CType(RepositoryItemImageComboBox1.Items(0), DevExpress.XtraEditors.Controls.ComboBoxItem).Value = _CompanyState
    End Sub
    ''' <summary>
    ''' Builds three nav bar groups, one per action, and links the same column items into each of
    ''' them. A click means a different action depending on which group is active, and
    ''' NavBarControl1_LinkClicked decides which action by reading that group's caption.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim groupingGroup As NavBarGroup = NavBarControl1.Groups.Add
        groupingGroup.Caption = "Group"
        groupingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        Dim sortAscGroup As NavBarGroup = NavBarControl1.Groups.Add()
        sortAscGroup.Caption = "Sort (A-Z)"
        sortAscGroup.LargeImage = SharedImageCollection1.ImageSource.Images("SortUp.png")

        Dim sortDescGroup As NavBarGroup = NavBarControl1.Groups.Add()
        sortDescGroup.Caption = "Sort (Z-A)"
        sortDescGroup.LargeImage = SharedImageCollection1.ImageSource.Images("SortDown.png")

        ' One item is made for each grid column and takes the column's FieldName as its caption.
        ' The link click later looks the column up by that caption, so the caption has to stay
        ' equal to the field name.
        For Each cl As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            ' Adding a nav. bar item
            Dim columnItem As NavBarItem = NavBarControl1.Items.Add()
            columnItem.Caption = cl.FieldName
            ' The type is compared by its full name. For example, a DateTime column gives
            ' "System.DateTime" and gets the clock icon, while a nullable DateTime column gives a
            ' different name and gets no icon.
            If cl.ColumnType.ToString = "System.DateTime" Then
                columnItem.SmallImage = SharedImageCollection1.ImageSource.Images("Time_16x16")
            End If
            Select Case cl.FieldName.ToLower
                ' The check runs on the lowercased field name. The id and company code columns
                ' still get an item, but it is linked into no group, so those columns can't be
                ' sorted or grouped from the nav bar.
                Case "id", "company code"
                Case Else
                    Dim ILnkGC As DevExpress.XtraNavBar.NavBarItemLink = sortAscGroup.ItemLinks.Add(columnItem)
                    Dim lnkGC As DevExpress.XtraNavBar.NavBarItemLink = sortDescGroup.ItemLinks.Add(columnItem)

                    Dim lnkGI As DevExpress.XtraNavBar.NavBarItemLink = groupingGroup.ItemLinks.Add(columnItem)
            End Select
        Next
        NavBarControl1.Groups.Add(groupingGroup)
        NavBarControl1.Groups.Add(sortAscGroup)
        NavBarControl1.Groups.Add(sortDescGroup)
    End Sub
    ''' <summary>
    ''' Rebuilds the connection string on every call by putting the XPO provider name in front of
    ''' the stored setting, then Fill reloads the whole data set. The ribbon actions that change
    ''' data, sorting, grouping or filtering all call this afterwards.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' The ribbon work is posted to the UI thread through the main window's BeginInvoke, so the
    ''' category, page, groups and items are all added there and a failure reaches the UI thread.
    ''' HideAllHeader runs first, on the caller's thread.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim main = Startup
        main.BeginInvoke(New MethodInvoker(Sub()

                                      Dim RPC As RibbonPageCategory
                                      Dim RP As RibbonPage
                                      ' The first element of each array is the caption. The second
                                      ' element is used only to build the page name. For example,
                                      ' {"Manage","ctrmanagecompany"} and
                                      ' {"Company","pageforcompany"} give the name
                                      ' "ctrmanagecompany-pageforcompany-Page".
                                      RPC = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
                                      main.RibbonControl1.PageCategories.Add(RPC)
                                      RP = New RibbonPage(PageCaptionAndName(0)) With {.Name = CategoryCaptionAndName(1) & "-" & PageCaptionAndName(1) & "-Page", .Text = PageCaptionAndName(0)}
                                      RPC.Pages.Add(RP)
                                      ' Selecting the new page brings this screen's commands to
                                      ' the front as soon as the control opens.
                                      main.RibbonControl1.SelectedPage = RP

                                      'Add Commnad
                                      Dim ri As RibbonPageGroup
                                      Dim rig As RibbonPageGroup
                                      Dim res As RibbonPageGroup
                                      Dim rex As RibbonPageGroup
                                      Dim bePixel As BarEditItem
                                      Dim beFixGroup As BarEditItem
                                      Dim beFooter As BarEditItem
                                      '************************************************************************************************************************************************
                                      'Common Costeme
                                      ri = New RibbonPageGroup
                                      ' The groups are added in the order List, Filter ON/OFF,
                                      ' Data, Sort, and that order is their order on the page. The
                                      ' Sort group gets no items in this method.
                                      RP.Groups.Add(ri)
                                      With ri
                                          .Text = "List"
                                      End With

                                      'Common Costeme
                                      rig = New RibbonPageGroup
                                      RP.Groups.Add(rig)
                                      With rig
                                          .Text = "Filter ON/OFF"
                                      End With
                                      '-------------------------------------
                                      res = New RibbonPageGroup
                                      RP.Groups.Add(res)
                                      With res
                                          .Text = "Data"
                                      End With

                                      rex = New RibbonPageGroup
                                      RP.Groups.Add(rex)
                                      With rex
                                          .Text = "Sort"
                                      End With

                                      ' Each glyph is made by GlobalModule.RBBL from an image
                                      ' picked by its index in the shared collection. Reordering
                                      ' that collection therefore changes the button pictures.
                                      ' Images(10) is used twice, with a different second argument
                                      ' each time.
                                      Dim bigimage2 = GlobalModule.RBBL(SharedImageCollection1.ImageSource.Images(10), 12, 200, 200)
                                      Dim bigimage3 = GlobalModule.RBBL(SharedImageCollection1.ImageSource.Images(10), 0, 200, 200)
                                      Dim bigimage4 = GlobalModule.RBBL(SharedImageCollection1.ImageSource.Images(1), 12, 200, 200)
                                      Dim bigimage5 = GlobalModule.RBBL(SharedImageCollection1.ImageSource.Images(5), 5, 200, 200)
                                      Dim bigimage6 = GlobalModule.RBBL(SharedImageCollection1.ImageSource.Images(0), 20, 200, 200)

                                      '############################################################
                                      ' The buttons an earlier opening cached are dropped, so this
                                      ' opening makes its own and a click runs once, on this screen.
                                      For Each key In BltnItems.Keys.Where(Function(k) k.StartsWith(Me.Name & "_")).ToList()
                                          BltnItems.Remove(key)
                                      Next
                                      Dim btcn As BarButtonItem = New BarButtonItem
                                      ' Buttons are cached in BltnItems under Me.Name plus a
                                      ' suffix, e.g. "ManageCompany_New". Without this check, Add
                                      ' would throw on the duplicate key.
                                      If BltnItems.ContainsKey(Me.Name & "_New") = False Then
                                          ' A new button gets its glyph, caption, name and paint
                                          ' style here. It is stored under its own Name, so the
                                          ' key and the Name always match.
                                          btcn = New BarButtonItem With {.LargeGlyph = bigimage6, .Caption = "New", .Name = Me.Name & "_New", .PaintStyle = BarItemPaintStyle.CaptionGlyph, .Enabled = True}
                                          BltnItems.Add(btcn.Name, btcn)
                                      Else
                                          btcn = BltnItems.Item(Me.Name & "_New")
                                      End If
                                      ' The click opens NewCompany as a child in Mode.NewRow.
                                      ' refresh runs once Child returns, so a row saved there
                                      ' shows up in the grid.
                                      AddHandler btcn.ItemClick, Sub()
                                                                     Child(New NewCompany(Mode.NewRow), False)
                                                                     refresh()
                                                                 End Sub
                                      ' The New, Edit, Delete, Preview and Print buttons all go
                                      ' into the group captioned Filter ON/OFF.
                                      rig.ItemLinks.Add(btcn)


                                      Dim btef As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_Edit") = False Then
                                          btef = New BarButtonItem With {.LargeGlyph = bigimage5, .Caption = "Edit", .Name = Me.Name & "_Edit", .PaintStyle = BarItemPaintStyle.CaptionGlyph, .Enabled = True}
                                          BltnItems.Add(btef.Name, btef)
                                      Else
                                          btef = BltnItems.Item(Me.Name & "_Edit")
                                      End If
                                      AddHandler btef.ItemClick, Sub()
                                                                     ' CheckRow stops the edit when there is no usable
                                                                     ' row. Otherwise the row's colid value is stored in
                                                                     ' EditRecordID before NewCompany is built in EditRow
                                                                     ' mode, and the grid is reloaded after the child
                                                                     ' returns.
                                                                     If CheckRow(GridView1) Then
                                                                         EditRecordID = GetRowValue(GridView1, colid)
                                                                         Child(New NewCompany(Mode.EditRow), False)
                                                                         refresh()
                                                                     End If
                                                                 End Sub
                                      rig.ItemLinks.Add(btef)

                                      Dim btdl As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_Delete") = False Then
                                          btdl = New BarButtonItem With {.LargeGlyph = bigimage2, .Caption = "Delete", .Name = Me.Name & "_Delete", .PaintStyle = BarItemPaintStyle.CaptionGlyph, .Enabled = True}
                                          BltnItems.Add(btdl.Name, btdl)
                                      Else
                                          btdl = BltnItems.Item(Me.Name & "_Delete")
                                      End If
                                      AddHandler btdl.ItemClick, Sub()
                                                                     ' AndAlso means the confirmation is asked only after
                                                                     ' CheckRow passes. Answering no does nothing.
                                                                     If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
                                                                         Using db As New DataClasses1DataContext()
                                                                             Dim cmp As Company
                                                                             Try
                                                                                 ' A non-numeric id makes Convert.ToInt32 throw, and
                                                                                 ' the Catch below then logs the error, shows it and
                                                                                 ' reloads the grid.
                                                                                 Dim DeleteID As Integer = Convert.ToInt32(GetRowValue(GridView1, colid))
                                                                                 ' FirstOrDefault yields Nothing when no company has
                                                                                 ' this id. DeleteOnSubmit then throws, so that case
                                                                                 ' also ends in the Catch.
                                                                                 cmp = (From i In db.Companies Where i.id = DeleteID Select i).FirstOrDefault
                                                                                 ' The grid row is removed before the database delete
                                                                                 ' is submitted. If the delete fails, the error is shown
                                                                                 ' and refresh reloads the grid.
                                                                                 GridView1.DeleteSelectedRows()
                                                                                 db.Companies.DeleteOnSubmit(cmp)
                                                                                 ' SubmitChanges sends the delete to the database.
                                                                                 ' The success alert and the reload run only if it
                                                                                 ' does not throw.
                                                                                 db.SubmitChanges()
                                                                                 alert(FindForm(), "Row Deleted", "We have succesfully deleted the row just you clicked")
                                                                                 refresh()
                                                                             Catch ex As Exception
                                                                                 ' The message and the part of the stack trace from
                                                                                 ' its last lowercase "c" are appended to log.txt in
                                                                                 ' the Setting folder under the startup path, before
                                                                                 ' the error is shown.
                                                                                 IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Comapany Delete" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                                 ErrorMessage(ex)
                                                                                 refresh()
                                                                             End Try
                                                                         End Using
                                                                     End If
                                                                 End Sub
                                      rig.ItemLinks.Add(btdl)

                                      Dim btfv As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_Prev") = False Then
                                          btfv = New BarButtonItem With {.LargeGlyph = bigimage4, .Caption = "Preview", .Name = Me.Name & "_Prev", .PaintStyle = BarItemPaintStyle.CaptionGlyph, .Enabled = True}
                                          BltnItems.Add(btfv.Name, btfv)
                                      Else
                                          btfv = BltnItems.Item(Me.Name & "_Prev")
                                      End If
                                      ' Preview needs a row that passes CheckRow, while the Print
                                      ' button below prints the grid with no such check.
                                      AddHandler btfv.ItemClick, Sub()
                                                                     If CheckRow(GridView1) Then
                                                                         GridView1.ShowPrintPreview()
                                                                     End If
                                                                 End Sub
                                      rig.ItemLinks.Add(btfv)

                                      Dim btpn As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_Print") = False Then
                                          btpn = New BarButtonItem With {.LargeGlyph = bigimage3, .Caption = "Print", .Name = Me.Name & "_Print", .PaintStyle = BarItemPaintStyle.CaptionGlyph, .Enabled = True}
                                          BltnItems.Add(btpn.Name, btpn)
                                      Else
                                          btpn = BltnItems.Item(Me.Name & "_Print")
                                      End If
                                      AddHandler btpn.ItemClick, Sub()
                                                                     GridView1.Print()
                                                                 End Sub
                                      rig.ItemLinks.Add(btpn)

                                      '############################################################
                                      Dim btcl As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_Clear_Sort") = False Then
                                          ' The three buttons in the Data group have no glyph.
                                          ' They use CaptionInMenu and a fixed width of 130.
                                          btcl = New BarButtonItem With {.Caption = "Clear Soring", .Name = Me.Name & "_Clear_Sort", .PaintStyle = BarItemPaintStyle.CaptionInMenu, .Enabled = True, .Width = 130}
                                          BltnItems.Add(btcl.Name, btcl)

                                      Else
                                          btcl = BltnItems.Item(Me.Name & "_Clear_Sort")
                                      End If
                                      AddHandler btcl.ItemClick, Sub()
                                                                     ' Each clear action changes only the view, then
                                                                     ' calls refresh, which reloads the data from the
                                                                     ' database.
                                                                     GridView1.ClearSorting()
                                                                     refresh()
                                                                 End Sub
                                      res.ItemLinks.Add(btcl)

                                      Dim btcg As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_ClearGroup") = False Then
                                          btcg = New BarButtonItem With {.Caption = "Clear Group", .Name = Me.Name & "_ClearGroup", .PaintStyle = BarItemPaintStyle.CaptionInMenu, .Enabled = True, .Width = 130}
                                          BltnItems.Add(btcg.Name, btcg)

                                      Else
                                          btcg = BltnItems.Item(Me.Name & "_ClearGroup")
                                      End If
                                      AddHandler btcg.ItemClick, Sub()
                                                                     GridView1.ClearGrouping()
                                                                     refresh()
                                                                 End Sub
                                      res.ItemLinks.Add(btcg)

                                      Dim btcf As BarButtonItem = New BarButtonItem
                                      If BltnItems.ContainsKey(Me.Name & "_ClearFilter") = False Then
                                          btcf = New BarButtonItem With {.Caption = "Clear Filter", .Name = Me.Name & "_ClearFilter", .PaintStyle = BarItemPaintStyle.CaptionInMenu, .Enabled = True, .Width = 130}
                                          BltnItems.Add(btcf.Name, btcf)

                                      Else
                                          btcf = BltnItems.Item(Me.Name & "_ClearFilter")
                                      End If
                                      AddHandler btcf.ItemClick, Sub()
                                                                     ' Setting an empty filter string removes whatever
                                                                     ' filter is active on the view.
                                                                     GridView1.ActiveFilterString = ""
                                                                     refresh()
                                                                 End Sub
                                      res.ItemLinks.Add(btcf)

                                      '############################################################
                                      Dim chFooter As New RepositoryItemCheckEdit
                                      ' The three check items start with EditValue False. Each
                                      ' handler reads the bar item's EditValue instead of the
                                      ' editor's new state, and switches its grid option on when
                                      ' that value is False and off otherwise.
                                      beFooter = New BarEditItem With {.Caption = "Show Footer", .Edit = chFooter, .EditValue = False}
                                      AddHandler chFooter.CheckedChanged, Sub()
                                                                              If beFooter.EditValue = False Then
                                                                                  GridView1.OptionsView.ShowFooter = True
                                                                              Else
                                                                                  GridView1.OptionsView.ShowFooter = False
                                                                              End If
                                                                          End Sub
                                      ' Show Footer, Fixed Groups and Pixel Scrolling all go into
                                      ' the List group.
                                      ri.ItemLinks.Add(beFooter)

                                      Dim chFixGroup As New RepositoryItemCheckEdit
                                      beFixGroup = New BarEditItem With {.Caption = "Fixed Groups", .Edit = chFixGroup, .EditValue = False}
                                      AddHandler chFixGroup.CheckedChanged, Sub()
                                                                                If beFixGroup.EditValue = False Then
                                                                                    ' AllowFixedGroups takes a DefaultBoolean, not a
                                                                                    ' Boolean, so the handler sets it explicitly to True
                                                                                    ' or False.
                                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                                Else
                                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                                End If
                                                                            End Sub
                                      ri.ItemLinks.Add(beFixGroup)

                                      Dim chPixel As New RepositoryItemCheckEdit
                                      bePixel = New BarEditItem With {.Caption = "Pixel Scrolling", .Edit = chPixel, .EditValue = False}
                                      AddHandler chPixel.CheckedChanged, Sub()
                                                                             If bePixel.EditValue = False Then
                                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                             Else
                                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                             End If
                                                                         End Sub
                                      ri.ItemLinks.Add(bePixel)
                                      '############################################################
                                  End Sub))
    End Sub

    ''' <summary>
    ''' Switches the grid's main view according to the text of the clicked item. Card and Slide
    ''' share LayoutView1 and differ only in its view mode, and any other text leaves the view as it
    ''' is.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        ' StartTransition captures the current look before the view changes, and EndTransition
        ' animates from that to the new view.
        TransitionManager1.StartTransition(Me)
        Dim sn As String = e.Item.Text
        Select Case sn
            Case "List"
                GridControl1.MainView = GridView1
            Case "Card"
                LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
                GridControl1.MainView = LayoutView1
            Case "Slide"
                LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
                GridControl1.MainView = LayoutView1
        End Select
        TransitionManager1.EndTransition()
    End Sub

    ''' <summary>
    ''' The setup is started with Task.Run but immediately invokes back onto the control's thread.
    ''' Invoke can't run until Load returns, so OfficeBarPicking below runs before the ribbon, the
    ''' nav bar and the data are set up.
    ''' </summary>
    Private Sub ManageCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ri As Task = Task.Run(Sub()
                                      '************************************************************************************************************************************************
                                      'Common Costeme
                                      Me.Invoke(Sub()

                                                    '************************************************************************************************************************************************
                                                    CreateOwnPage({"Manage", "ctrmanagecompany"}, Color.FromArgb(194, 128, 96), {"Company", "pageforcompany"})
                                                    '-------------------------------------

                                                    ApplyingNavBars()
                                                    ' refresh comes after ApplyingNavBars, because the
                                                    ' nav items come from the grid's column definitions,
                                                    ' not from loaded rows.
                                                    Call refresh()
                                                    '############################################################
                                                    colid.Visible = True
                                                    StopAnimation()
                                                    '############################################################
                                                End Sub)
                                  End Sub)
        Call GlobalModule.OfficeBarPicking(OfficeNavigationBar1)
    End Sub

    ''' <summary>
    ''' Shows the company name and state of the newly focused row in the two labels, each time the
    ''' focus moves.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        LabelControl1.Text = GridView1.GetFocusedRowCellValue(colCompanyName)
        LabelControl2.Text = GridView1.GetFocusedRowCellValue(colCompanyState)
    End Sub

    ''' <summary>
    ''' Picks the action from the active group's caption, so these strings have to match the
    ''' captions set in ApplyingNavBars exactly. The column is found by the link caption, which is
    ''' its FieldName.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then 'Colapsing Group
            ' GroupIndex 0 makes the clicked column the first grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf (NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)") Then 'Ascending
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf (NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)") Then 'Descending
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
End Class
