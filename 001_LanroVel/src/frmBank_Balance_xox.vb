' Builds a ribbon page for a bank-balance grid form and loads that grid's data for the current
' company. On load, the form sets up GridView1 and calls CreateOwnPage, which finds or creates a
' named category and page on the main window's RibbonControl1. CreateOwnPage then rebuilds three
' button groups on that page and wires their clicks to the handlers at the end of the class: the
' entry handlers open child forms, and the view handlers print, clear sorting, grouping or
' filtering, or toggle GridView1 options. Load then points two SQL data sources at one connection
' string, sets their query parameters and fills them.
Imports DevExpress.XtraBars

Public Class frmBank_Balance_xox
    ''' <summary>
    ''' Each array holds the caption at index 0 and the lookup name at index 1. Lookups go by name,
    ''' so repeated calls with the same names reuse the existing category and page instead of adding
    ''' duplicates. The method returns as soon as the task is queued, before any ribbon change is
    ''' made.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' Called before Task.Run, so it runs on the calling thread ahead of any ribbon work.
        HideAllHeader()

        ' This body runs on a thread-pool thread. Only the calls wrapped in the main window's Invoke run
        ' on the UI thread. The main window is taken here: on the worker, Startup would be a new one.
        Dim main = Startup
        Task.Run(Sub()
                     ' Both variables are declared outside the If so either branch can fill them,
                     ' and the later Invoke lambdas capture whichever objects were found or
                     ' created.
                     Dim Category As Ribbon.RibbonPageCategory = Nothing, UserbalanceRespage As Ribbon.RibbonPage = Nothing
                     ' Nothing here means no category has that name yet. The category and its page
                     ' are then built together, and the page is already inside the category when
                     ' the category is added to the ribbon.
                     If main.RibbonControl1.PageCategories.Item(CategoryCaptionAndName(1)) Is Nothing Then
                         Category = New Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor) With {.Name = CategoryCaptionAndName(1)}
                         UserbalanceRespage = New Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                         Category.Pages.AddRange(New Ribbon.RibbonPage() {UserbalanceRespage})
                         main.Invoke(Sub() main.RibbonControl1.PageCategories.Add(Category))
                     Else
                         Category = main.RibbonControl1.PageCategories.Item(CategoryCaptionAndName(1))
                         ' The page is looked up by name inside this category only, so a page with
                         ' the same name under another category is not found.
                         UserbalanceRespage = Category.Pages.Item(PageCaptionAndName(1))
                         ' Covers a category that exists without this page, for example one
                         ' created earlier by a call that passed the same category name with a
                         ' different page name.
                         If UserbalanceRespage Is Nothing Then
                             UserbalanceRespage = New Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                             main.Invoke(Sub() Category.Pages.Add(UserbalanceRespage))
                         End If
                     End If

                     ' Any groups left from an earlier opening are removed, so the buttons are
                     ' built again and their handlers act on this instance rather than a closed one.
                     main.Invoke(Sub() UserbalanceRespage.Groups.Clear())
                     ' After the Clear above, this branch builds a fresh set of groups on every
                     ' call.
                     If UserbalanceRespage.Groups.Count = 0 Then
                         ' Three groups are built: "Business Ledger" with four entry buttons,
                         ' "Bank Book" with one, and "View" with five buttons and three check-box
                         ' editors.
                         Dim UserLedgerRibbonPageGroup As Ribbon.RibbonPageGroup = New Ribbon.RibbonPageGroup("Business Ledger")

                         Dim NewBankLedger As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                         ' vbCrLf splits the caption into two lines under the large glyph.
                         NewBankLedger.Caption = "Deposite" & vbCrLf & "Withdral"
                         NewBankLedger.Glyph = My.Resources.greenplus32
                         NewBankLedger.LargeGlyph = My.Resources.greenplus32

                         Dim NewExpencePurchase As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                         NewExpencePurchase.Caption = "Cash" & vbCrLf & "Deposite"
                         NewExpencePurchase.Glyph = My.Resources.purchase24
                         NewExpencePurchase.LargeGlyph = My.Resources.purchase324

                         Dim NewExpance As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                         NewExpance.Caption = "Expense"
                         NewExpance.Glyph = My.Resources.Minus32
                         NewExpance.LargeGlyph = My.Resources.Minus32

                         Dim NewExpenceList As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                         NewExpenceList.Caption = "Expense" & vbCrLf & "List"
                         NewExpenceList.Glyph = My.Resources.Newexpence
                         NewExpenceList.LargeGlyph = My.Resources.Newexpence

                         Dim TodaysCashBook As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                         TodaysCashBook.Caption = "Todays Broker Book"
                         TodaysCashBook.Glyph = My.Resources.call16
                         TodaysCashBook.LargeGlyph = My.Resources.calllargeBonus

                         Dim UserLedgerRibbonPageGroup1 As Ribbon.RibbonPageGroup = New Ribbon.RibbonPageGroup("Bank Book")

                         Dim PrintPreviewButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Print Preview"}
                         Dim PrintButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Print"}
                         Dim ClearSortButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Clear Sort"}
                         Dim ClearGroupButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Clear Group"}
                         Dim ClearFilterButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Clear Filter"}

                         ' Each BarEditItem gets a RepositoryItemCheckEdit, so it shows as a check
                         ' box whose EditValue is read by the handlers attached below.
                         Dim FixedGroupsItem As New DevExpress.XtraBars.BarEditItem() With {.Caption = "Fixed Groups", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()}
                         Dim FooterItem As New DevExpress.XtraBars.BarEditItem() With {.Caption = "Footer", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()}
                         Dim PixelScrollingItem As New DevExpress.XtraBars.BarEditItem() With {.Caption = "Pixel Scrolling", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()}

                         Dim ViewRibbonPageGroup As Ribbon.RibbonPageGroup = New Ribbon.RibbonPageGroup("View")

                         ' All items are linked into their groups before the groups are attached
                         ' to the page, so the page receives fully populated groups.
                         UserLedgerRibbonPageGroup.ItemLinks.Add(NewBankLedger)
                         UserLedgerRibbonPageGroup.ItemLinks.Add(NewExpencePurchase)
                         UserLedgerRibbonPageGroup.ItemLinks.Add(NewExpance)
                         UserLedgerRibbonPageGroup.ItemLinks.Add(NewExpenceList)

                         UserLedgerRibbonPageGroup1.ItemLinks.Add(TodaysCashBook)

                         ViewRibbonPageGroup.ItemLinks.Add(PrintPreviewButton)
                         ViewRibbonPageGroup.ItemLinks.Add(PrintButton)
                         ViewRibbonPageGroup.ItemLinks.Add(ClearSortButton)
                         ViewRibbonPageGroup.ItemLinks.Add(ClearGroupButton)
                         ViewRibbonPageGroup.ItemLinks.Add(ClearFilterButton)
                         ViewRibbonPageGroup.ItemLinks.Add(FixedGroupsItem)
                         ViewRibbonPageGroup.ItemLinks.Add(FooterItem)
                         ViewRibbonPageGroup.ItemLinks.Add(PixelScrollingItem)

                         ' All three groups are attached in one AddRange on the UI thread, and the
                         ' array order is their left-to-right order on the page.
                         main.Invoke(Sub() UserbalanceRespage.Groups.AddRange(New Ribbon.RibbonPageGroup() {UserLedgerRibbonPageGroup, UserLedgerRibbonPageGroup1, ViewRibbonPageGroup}))

                         ' The four entry handlers are Shared and do not touch form state, while
                         ' the view handlers are instance methods that act on this form's
                         ' GridView1.
                         AddHandler NewBankLedger.ItemClick, AddressOf NewBankLedger_ItemClick
                         AddHandler NewExpencePurchase.ItemClick, AddressOf NewExpencePurchase_ItemClick
                         AddHandler NewExpance.ItemClick, AddressOf NewExpance_ItemClick
                         AddHandler NewExpenceList.ItemClick, AddressOf NewExpenceList_ItemClick

                         AddHandler PrintPreviewButton.ItemClick, AddressOf PrintPreview_ItemClick
                         AddHandler PrintButton.ItemClick, AddressOf Print_ItemClick
                         AddHandler ClearSortButton.ItemClick, AddressOf ClearSort_ItemClick
                         AddHandler ClearGroupButton.ItemClick, AddressOf ClearGroup_ItemClick
                         AddHandler ClearFilterButton.ItemClick, AddressOf ClearFilter_ItemClick

                         ' Each check box maps directly to one GridView1 option: checked sets it
                         ' on, and any other value, including unchecked, sets it off.
                         ' AllowFixedGroups and AllowPixelScrolling take DefaultBoolean values,
                         ' while ShowFooter takes a plain Boolean.
                         AddHandler FixedGroupsItem.EditValueChanged, Sub()
                                                                          If FixedGroupsItem.EditValue = True Then
                                                                              GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                          Else
                                                                              GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                          End If
                                                                      End Sub
                         AddHandler FooterItem.EditValueChanged, Sub()
                                                                     If FooterItem.EditValue = True Then
                                                                         GridView1.OptionsView.ShowFooter = True
                                                                     Else
                                                                         GridView1.OptionsView.ShowFooter = False
                                                                     End If
                                                                 End Sub
                         AddHandler PixelScrollingItem.EditValueChanged, Sub()
                                                                             If PixelScrollingItem.EditValue = True Then
                                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                             Else
                                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                             End If
                                                                         End Sub
                     End If
                     ' The page is selected in the last Invoke, so it becomes active only after
                     ' its groups have been added.
                     main.Invoke(Sub() main.RibbonControl1.SelectedPage = UserbalanceRespage)
                 End Sub)

    End Sub
    ''' <summary>
    ''' The order is grid setup, then the ribbon request, then data source setup and filling. The
    ''' ribbon work continues in its task while the data loads.
    ''' </summary>
    Private Sub frmBank_Balance_xox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

        ' "ldguserbalance" and "blanacepage" are the lookup names, so reopening this form finds
        ' the same category and page.
        CreateOwnPage({"Business Ledger", "ldguserbalance"}, Color.FromArgb(196, 101, 199), {"Balance", "blanacepage"})

        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' The XpoProvider=MSSqlServer prefix tells the DevExpress data access layer to use its SQL
        ' Server provider with the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        ' The grid is bound to SqlDataSource2, whose filter "[Bank Balance Ledger.identy] = ?Parameter1"
        ' compares a bank id: the bank of the company's first ledger row (the designer value is 2002).
        SqlDataSource2.Queries(0).Parameters(0).Value = (From i In New DataClasses1DataContext().Bank_Balance_Ledgers Where i.Company_Code = _CompanyCode Order By i.id Select i.identy).FirstOrDefault()
        SqlDataSource2.Connection.ConnectionString = SqlDataSource1.Connection.ConnectionString
        ' Both fills run only after the parameters and connection strings are set. Filling earlier
        ' would run the queries with the designer values.
        SqlDataSource1.Fill()
        SqlDataSource2.Fill()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

    End Sub
    Private Sub AdvBandedGridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The three entry handlers differ only in the form handed to Child. The purchase button passes
    ''' "Purchase" to frmNew_Expenses, where the plain expense button passes an empty string.
    ''' </summary>
    Private Shared Sub NewBankLedger_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(New New_Bank_Ledger("", 0), False)
    End Sub

    Private Shared Sub NewExpencePurchase_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(New frmNew_Expenses("Purchase"), False)
    End Sub


    Private Shared Sub NewExpance_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(New frmNew_Expenses(""), False)
    End Sub

    Private Shared Sub NewExpenceList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
    Private Sub PrintPreview_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Works on GridView1 as it currently stands, so any sorting, grouping and filtering still
        ' in place show up in the output.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub Print_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.Print()
    End Sub
    Private Sub ClearSort_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearSorting()
        ' Refresh is the form's own redraw, which runs after the view change in this handler and
        ' in the two clear handlers below.
        Refresh()
    End Sub
    Private Sub ClearGroup_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ClearGrouping()
        Refresh()
    End Sub
    ''' <summary>
    ''' The filter is removed by assigning ActiveFilterString directly rather than by calling a
    ''' clear method like the sort and group handlers do.
    ''' </summary>
    Private Sub ClearFilter_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        GridView1.ActiveFilterString = ""
        Refresh()
    End Sub

End Class
