' Lists the records that SqlDataSource3 returns for _CompanyCode and builds a ribbon page whose
' buttons add, edit, delete, export, print, regroup and text-message those rows. On Load,
' GridView1 is styled and filled by refresh and made the main view. Then the ribbon page is built
' on a background task and the nav bar is filled from GridView1's columns. New, Edit and Delete go
' through New_Business in a Mode, and each is followed by refresh. Focusing a row refills
' SqlDataSource1 and SqlDataSource2 with that row's colid value and opens or closes two accordion
' elements by the row counts of GridView2 and GridView3.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraNavBar
Imports System.Net
Imports System.IO
Imports DevExpress.XtraBars.Navigation

Public Class frmBusiness
    Sub New()
        InitializeComponent()
        ' The two detail views get the Simple design here, right after InitializeComponent has
        ' created them; GridView1 is given the Advanced design later, in frmBusiness_Load.
        GridMajorProperty(GridView2, True, GridDesign.Simple, True)
        GridMajorProperty(GridView3, True, GridDesign.Simple, True)
    End Sub
    ''' <summary>
    ''' Reloads the main list. It sets the first parameter of the first query to _CompanyCode and
    ''' rebuilds the connection string from the stored setting on every call before Fill, so a
    ''' changed setting is picked up on the next refresh. The buttons that can change rows, sorting,
    ''' grouping or filtering call it afterwards.
    ''' </summary>
    Sub refresh()
        SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
        ' The XpoProvider=MSSqlServer; prefix tells the DevExpress data source which provider to
        ' use; the text after it is a plain SQL Server connection string.
        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource3.Fill()
    End Sub

    ''' <summary>
    ''' Exports GridView1 to an .xls file the user picks, and does nothing when the view has no
    ''' rows. The default name is ExportToContact followed by the day_month_year and then
    ''' hour_minute, using the 12-hour hh format.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = ("ExportToContact")
                SaveFileDialog1.FileName = (("ExportToContact" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")))
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the view as it currently appears, including its
                        ' active sorting, grouping and filtering.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in whatever program the
                        ' shell associates with .xls.
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch exception As Exception
            ' Any failure during export is appended to log.txt in the Setting folder under
            ' Application.StartupPath. The entry holds the message plus the tail of the stack
            ' trace starting at its last "c".
            Dim path As String = Application.StartupPath & "\\" & "Setting" & "\\" & "log.txt"
            File.AppendAllText(path, (((Environment.NewLine + "Export To ") + Environment.NewLine) + exception.Message.ToString()) + exception.StackTrace.Substring(exception.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Builds the ribbon category, page and buttons for this screen. The objects are created inside
    ''' Task.Run, and only the steps that touch Startup.RibbonControl1 are marshalled with the main
    ''' window's Invoke (taken before the task: there, Startup would be the worker thread's own new
    ''' window). The click handlers run when the buttons are clicked, not while the task runs.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' HideAllHeader runs on the UI thread before the task starts, so it finishes before any
        ' ribbon object is built.
        HideAllHeader()
        Dim main = Startup
        Task.Run(Sub()
                     Dim RibbonPageCategory1 As New DevExpress.XtraBars.Ribbon.RibbonPageCategory
                     With RibbonPageCategory1
                         .Text = CategoryCaptionAndName(0)
                         .Name = CategoryCaptionAndName(1)
                         .Color = CategoryColor
                     End With
                     Dim RibbonPage1 As New DevExpress.XtraBars.Ribbon.RibbonPage
                     With RibbonPage1
                         .Text = PageCaptionAndName(0)
                         .Name = PageCaptionAndName(1)
                     End With
                     ' The page joins the category while neither is attached to the ribbon yet;
                     ' only the later Invoke calls touch the live RibbonControl1.
                     RibbonPageCategory1.Pages.Add(RibbonPage1)

                     Dim selectPage = Sub() Startup.RibbonControl1.SelectedPage = RibbonPage1

                     ' The single group on the page reuses the page caption, and every button and
                     ' check item below is linked into it in the order it is created.
                     Dim PageGroup1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup With {.Text = PageCaptionAndName(0)}
                     RibbonPage1.Groups.Add(PageGroup1)

                     Dim NewItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "New"}
                     AddHandler NewItem.ItemClick, Sub()
                                                       ' Passes -1 in place of a row id because NewRow
                                                       ' needs no existing record. refresh runs only once
                                                       ' Child has returned, and every dialog on this page
                                                       ' passes False as Child's second argument.
                                                       Child(New New_Business(Mode.NewRow, -1), False)
                                                       refresh()
                                                   End Sub
                     PageGroup1.ItemLinks.Add(NewItem)

                     Dim ExportItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Export"}
                     AddHandler ExportItem.ItemClick, Sub()
                                                          ExporttoItem()
                                                      End Sub
                     PageGroup1.ItemLinks.Add(ExportItem)

                     Dim DeleteItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Delete"}
                     AddHandler DeleteItem.ItemClick, Sub()
                                                          ' AndAlso short-circuits, so the confirmation is
                                                          ' asked only when CheckRow passes. The id comes from
                                                          ' GridView1's colid column through GetRowValue and
                                                          ' is stored in the shared EditRecordID before the
                                                          ' DeleteRow dialog opens.
                                                          If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
                                                              EditRecordID = CInt(GetRowValue(GridView1, colid))
                                                              Child(New New_Business(Mode.DeleteRow, EditRecordID), False)
                                                              refresh()
                                                          End If
                                                      End Sub
                     PageGroup1.ItemLinks.Add(DeleteItem)

                     Dim EditItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Edit"}
                     AddHandler EditItem.ItemClick, Sub()
                                                        If CheckRow(GridView1) Then
                                                            ' Edit follows the same path as Delete but skips the
                                                            ' confirmation and opens New_Business in EditRow
                                                            ' mode.
                                                            EditRecordID = CInt(GetRowValue(GridView1, colid))
                                                            Child(New New_Business(Mode.EditRow, EditRecordID), False)
                                                            refresh()
                                                        End If
                                                    End Sub
                     PageGroup1.ItemLinks.Add(EditItem)

                     Dim PreviewItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Print Preview"}
                     AddHandler PreviewItem.ItemClick, Sub()
                                                           ' Preview and Print both act on GridView1 itself,
                                                           ' not on the current main view, so they print the
                                                           ' list layout even while the card or slide view is
                                                           ' shown.
                                                           GridView1.ShowPrintPreview()
                                                       End Sub
                     PageGroup1.ItemLinks.Add(PreviewItem)

                     Dim PrintItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Print"}
                     AddHandler PrintItem.ItemClick, Sub()
                                                         GridView1.Print()
                                                     End Sub
                     PageGroup1.ItemLinks.Add(PrintItem)

                     Dim GroupItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Business Group"}
                     AddHandler GroupItem.ItemClick, Sub()
                                                         ' The group dialog is not followed by refresh, so
                                                         ' the list is not reloaded after it closes.
                                                         Child(New frmBusiness_Group(), False)
                                                     End Sub
                     PageGroup1.ItemLinks.Add(GroupItem)

                     Dim RefreshItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Refresh"}
                     AddHandler RefreshItem.ItemClick, Sub()
                                                           refresh()
                                                       End Sub
                     PageGroup1.ItemLinks.Add(RefreshItem)

                     Dim ClearSortingItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Clear Sorting"}
                     AddHandler ClearSortingItem.ItemClick, Sub()
                                                                GridView1.ClearSorting()
                                                                refresh()
                                                            End Sub
                     PageGroup1.ItemLinks.Add(ClearSortingItem)

                     Dim ClearGroupingItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Clear Grouping"}
                     AddHandler ClearGroupingItem.ItemClick, Sub()
                                                                 GridView1.ClearGrouping()
                                                                 refresh()
                                                             End Sub
                     PageGroup1.ItemLinks.Add(ClearGroupingItem)

                     Dim ClearFilterItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Clear Filter"}
                     AddHandler ClearFilterItem.ItemClick, Sub()
                                                               ' An empty filter string removes every filter
                                                               ' condition from the view; refresh then reloads the
                                                               ' data.
                                                               GridView1.ActiveFilterString = ""
                                                               refresh()
                                                           End Sub
                     PageGroup1.ItemLinks.Add(ClearFilterItem)

                     Dim SmsItem As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Send SMS"}
                     AddHandler SmsItem.ItemClick, Sub()
                                                       ' Asks for one message and sends it to each selected
                                                       ' row's mobile number, with one HTTP GET per row
                                                       ' built from the URL template in _SMSAPI.
                                                       Dim Message As String = ""
                                                       Message = XtraInputBox.Show("Add Message", "Message", "")
                                                       ' An empty message ends the handler before the
                                                       ' network check, so no request is made and no report
                                                       ' is shown.
                                                       If Message <> "" Then
                                                           ' The network check runs once before the loop; a
                                                           ' connection lost partway through shows up as
                                                           ' EXCEPTION counts instead.
                                                           If Not My.Computer.Network.IsAvailable Then
                                                               Msg("Internet not connected, Try after connect internet")
                                                               Return
                                                           End If
                                                           Dim ExceptionCount As Integer
                                                           Dim FailCount As Integer = 0
                                                           Dim SelectedRows As Integer()
                                                           Dim SuccessCount As Integer = 0
                                                           ExceptionCount = 0
                                                           Dim View As ColumnView = CType(GridControl1.MainView, ColumnView)
                                                           ' The rows come from GridControl1.MainView, which
                                                           ' may be GridView1 or LayoutView1 depending on the
                                                           ' navigation bar choice. The returned row handles
                                                           ' are read through that same view.
                                                           SelectedRows = View.GetSelectedRows()
                                                           WaitStart()
                                                           ' With no rows selected, the wait indicator still
                                                           ' starts and stops, but no report appears.
                                                           If SelectedRows.Length > 0 Then
                                                               Dim Report As String
                                                               For Row As Integer = 0 To SelectedRows.Length - 1
                                                                   Try
                                                                       ' A displayed mobile value of exactly "0" counts as
                                                                       ' missing. It shows a message, adds one FAIL and
                                                                       ' sends nothing for that row.
                                                                       If View.GetRowCellDisplayText(SelectedRows(Row), colMobile).ToString() = "0" Then
                                                                           Msg("Mobile Number not available")
                                                                           FailCount += 1
                                                                           Continue For
                                                                       End If
                                                                       ' Parentheses and dashes are removed from the
                                                                       ' displayed number before it replaces <MOBNO>, so
                                                                       ' (12)345-678 becomes 12345678. The message is
                                                                       ' percent-encoded by Uri.EscapeDataString before it
                                                                       ' replaces <MSG>.
                                                                       Dim Url As String = _SMSAPI.Replace("<MOBNO>", View.GetRowCellDisplayText(SelectedRows(Row), colMobile).ToString().Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", Uri.EscapeDataString(Message))
                                                                       Dim Request As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
                                                                       ' The timeout of 60000 ms is 60 seconds for each
                                                                       ' row, so five unreachable rows can take about five
                                                                       ' minutes in total.
                                                                       Request.Timeout = 60000
                                                                       Request.AllowAutoRedirect = True
                                                                       Request.PreAuthenticate = True
                                                                       Request.KeepAlive = False
                                                                       Using Response As HttpWebResponse = CType(Request.GetResponse(), HttpWebResponse)
                                                                       Dim ResponseStream As Stream = Response.GetResponseStream()
                                                                       Using Reader As New StreamReader(ResponseStream)
                                                                       Dim ResponseText As String = Reader.ReadToEnd()
                                                                       ' A row is a SUCCESS when the response body contains
                                                                       ' _SMSRESPONSE, compared case-insensitively by
                                                                       ' lowering both sides; any other body counts as
                                                                       ' FAIL.
                                                                       If ResponseText.ToLower().Contains(_SMSRESPONSE.ToLower()) Then
                                                                           SuccessCount += 1
                                                                       Else
                                                                           FailCount += 1
                                                                       End If
                                                                       Reader.Close()
                                                                       End Using
                                                                       End Using
                                                                   Catch ex As Exception
                                                                       ' Any exception is counted per row and the loop
                                                                       ' moves on. This includes timeouts and the
                                                                       ' WebException that GetResponse raises for error
                                                                       ' HTTP statuses.
                                                                       ExceptionCount += 1
                                                                   End Try
                                                               Next
                                                               ' TOTAL is the sum of the three counters. For
                                                               ' example, five selected rows with three matching
                                                               ' replies, one "0" number and one timeout give
                                                               ' SUCCESS 3, FAIL 1, EXCEPTION 1 and TOTAL 5.
                                                               Report = "SUCCESS =  " & SuccessCount & vbCrLf & "FAIL =  " & FailCount & vbCrLf & "EXCEPTION =  " & ExceptionCount & vbCrLf & "TOTAL =  " & (SuccessCount + FailCount + ExceptionCount) & vbCrLf
                                                               XtraMessageBox.Show(Report, "Information", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                                           End If
                                                           WaitStop()
                                                       End If
                                                   End Sub
                     PageGroup1.ItemLinks.Add(SmsItem)

                     ' Each check item starts unchecked, and its EditValueChanged maps the checked
                     ' state onto one GridView1 option. Fixed Groups uses DefaultBoolean True or
                     ' False instead of a plain Boolean.
                     Dim FixedGroupsCheck As New DevExpress.XtraBars.BarEditItem With {.Caption = "Fixed Groups", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler FixedGroupsCheck.EditValueChanged, Sub()
                                                                       If FixedGroupsCheck.EditValue = True Then
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                       Else
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                       End If
                                                                   End Sub
                     PageGroup1.ItemLinks.Add(FixedGroupsCheck)

                     Dim FooterCheck As New DevExpress.XtraBars.BarEditItem With {.Caption = "Footer", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler FooterCheck.EditValueChanged, Sub()
                                                                  If FooterCheck.EditValue = True Then
                                                                      ' Unlike the other two check items, ShowFooter takes
                                                                      ' a plain Boolean.
                                                                      GridView1.OptionsView.ShowFooter = True
                                                                  Else
                                                                      GridView1.OptionsView.ShowFooter = False
                                                                  End If
                                                              End Sub
                     PageGroup1.ItemLinks.Add(FooterCheck)

                     Dim PixelScrollingCheck As New DevExpress.XtraBars.BarEditItem With {.Caption = "Pixel Scrolling", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler PixelScrollingCheck.EditValueChanged, Sub()
                                                                          If PixelScrollingCheck.EditValue = True Then
                                                                              ' Pixel scrolling also takes DefaultBoolean, just
                                                                              ' like the fixed groups option above.
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                          Else
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                          End If
                                                                      End Sub
                     PageGroup1.ItemLinks.Add(PixelScrollingCheck)

                     ' addCategory is invoked before selectPage so that the page belongs to a
                     ' category already in the ribbon when it is selected.
                     Dim addCategory = Sub() Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory1)
                     main.Invoke(addCategory)
                     main.Invoke(selectPage)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Creates three nav bar groups (grouping, ascending sort and descending sort) and one item per
    ''' GridView1 column, captioned with that column's FieldName. The same item is linked into all
    ''' three groups. NavBarControl1_LinkClicked then takes the action from the active group's
    ''' caption and the column from the link caption, so those captions must stay identical in both
    ''' methods.
    ''' </summary>
    Private Sub ApplyingNavBars()

        Dim group As NavBarGroup
        Dim i As NavBarItem
        group = NavBarControl1.Groups.Add()
        group.Caption = "Group"
        group.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim navBarGroup1 As NavBarGroup
        navBarGroup1 = NavBarControl1.Groups.Add()
        navBarGroup1.Caption = "Sort (A-Z)"
        navBarGroup1.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim navBarGroup As NavBarGroup
        navBarGroup = NavBarControl1.Groups.Add()
        navBarGroup.Caption = "Sort (Z-A)"
        navBarGroup.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns()
            i = NavBarControl1.Items.Add()
            i.Caption = col.FieldName
            ' The type is compared by its full name, so only columns whose ColumnType is exactly
            ' System.DateTime get the clock icon.
            If (col.ColumnType.ToString() = "System.DateTime") Then
                i.SmallImage = ImageCollection1.Images("Time_16x16")
            End If
            Dim fname As String = col.FieldName.ToLower()
            Select Case fname
                ' The field name is lowercased first, so a field called Company Code in any letter
                ' case gets an item that is linked into no group and never appears.
                Case "company code"
                Case Else
                    navBarGroup1.ItemLinks.Add(i)
                    navBarGroup.ItemLinks.Add(i)
                    group.ItemLinks.Add(i)
            End Select
        Next
        NavBarControl1.Groups.Add(group)
        NavBarControl1.Groups.Add(navBarGroup1)
        NavBarControl1.Groups.Add(navBarGroup)
    End Sub


    Private Sub frmBusiness_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GridView1 gets the Advanced design before its data is loaded and before it becomes the
        ' main view.
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        refresh()
        GridControl1.MainView = GridView1
        ' Element 0 of each array is the visible caption and element 1 is the Name: the category
        ' shows Contact Add and is named rcbusiness, and the page shows Contact.
        CreateOwnPage(New String() {"Contact Add", "rcbusiness"}, Color.FromArgb(208, 64, 98), New String() {"Contact", "pageforpeoplebusiness"})
        ' ApplyingNavBars runs after refresh and after GridView1 becomes the main view, and builds
        ' its items from whatever columns GridView1 holds at this point.
        ApplyingNavBars()
        colid.Visible = True
        StopAnimation()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
        SqlDataSource1.Fill()
        SqlDataSource2.Fill()
    End Sub

    Private Sub NavBarControl1_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        ' Item captions are FieldNames, so Columns(e.Link.Caption) looks the column up by field
        ' name. GroupIndex 0 makes it the first grouping level.
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

    ''' <summary>
    ''' Card and Slide both show LayoutView1, in MultiColumn and Carousel modes respectively, while
    ''' List returns to GridView1. Any other item text changes nothing except running the
    ''' transition.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        ' StartTransition captures the form before the view changes, and EndTransition animates to
        ' the new state.
        TransitionManager1.StartTransition(Me)
        If e.Item.Text = "List" Then
            GridControl1.MainView = GridView1
        ElseIf e.Item.Text = "Card" Then
            LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiColumn
            GridControl1.MainView = LayoutView1
        ElseIf e.Item.Text = "Slide" Then
            LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
            GridControl1.MainView = LayoutView1
        End If
        TransitionManager1.EndTransition()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
        ' Every click on the grid hands the Office navigation bar to OfficeBarPicking.
        OfficeBarPicking(OfficeNavigationBar1)
    End Sub

    ''' <summary>
    ''' Refills both detail sources with the newly focused row's colid as text. Each accordion
    ''' element is expanded only when its grid has at least one row after the fill, so GridView2
    ''' with 0 rows collapses AccordionControlElement2.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged_1(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString()
            SqlDataSource1.Fill()
            If GridView2.DataRowCount = 0 Then
                AccordionControlElement2.Expanded = False
            Else
                AccordionControlElement2.Expanded = True
            End If

            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString()
            ' The second fill runs only if the first one succeeded. Any exception is ignored,
            ' which leaves each accordion element in whatever state it had reached.
            SqlDataSource2.Fill()
            If GridView3.DataRowCount = 0 Then
                AccordionControlElement3.Expanded = False
            Else
                AccordionControlElement3.Expanded = True
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
