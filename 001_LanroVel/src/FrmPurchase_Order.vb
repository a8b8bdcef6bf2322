' Lists one company's purchase orders in a main grid, with the focused order's lines in a second
' grid, and hangs the list's commands on the main window's ribbon. On load both grids are styled,
' a ribbon category and page are built on the main window, nav bar groups for grouping and sorting
' are made from the grid's columns, and the list is filled for the current company code. The new,
' invoice and delete actions fill the list again when they finish. The shared handler fields keep
' the delegates attached to the main window's items, so each newly opened list can first detach
' the ones an earlier list added.
Option Explicit On
Imports System.ComponentModel
Imports System.Reflection.Emit
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Threading.Tasks
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.FilterEditor
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Behaviors
Imports System.IO

Public Class FrmPurchase_Order
    ''' <summary>
    ''' The main window's order items keep one handler each, that of the list opened last: the one a
    ''' list opened earlier added is removed first.
    ''' </summary>
    Private Shared deleteOrderClick As DevExpress.XtraBars.ItemClickEventHandler
    ''' <summary>
    ''' These follow the same pattern as deleteOrderClick, for the three toggle items on the main
    ''' window. Each field holds the last lambda added so that a later call can pass it to
    ''' RemoveHandler.
    ''' </summary>
    Private Shared fixedGroupsChanged, footerChanged, pixelScrollingChanged As EventHandler
    ''' <summary>
    ''' Builds three nav bar groups that share one item per grid column, skipping "id" and "company
    ''' code" (matched case-insensitively). Because all three groups link the same item, LinkClicked
    ''' tells grouping from sorting only by the caption of the active group.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim groUp As DevExpress.XtraNavBar.NavBarGroup = Me.NavBarControl1.Groups.Add()
        groUp.Caption = "Group"
        groUp.LargeImage = Me.ImageCollection1.Images("GroupLevel.png")

        Dim groupSortAsce As DevExpress.XtraNavBar.NavBarGroup = Me.NavBarControl1.Groups.Add()
        groupSortAsce.Caption = "Sort (A-Z)"
        groupSortAsce.LargeImage = Me.ImageCollection1.Images("SortUp.png")

        Dim groupSortDesc As DevExpress.XtraNavBar.NavBarGroup = Me.NavBarControl1.Groups.Add()
        groupSortDesc.Caption = "Sort (Z-A)"
        groupSortDesc.LargeImage = Me.ImageCollection1.Images("SortDown.png")

        For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.GridView1.Columns

            Dim item As DevExpress.XtraNavBar.NavBarItem = Me.NavBarControl1.Items.Add()
            ' The item's caption is the column's FieldName, and LinkClicked uses it as the key
            ' into GridView1.Columns.
            item.Caption = col.FieldName
            ' The column type is matched by its full type name string, so only DateTime columns
            ' get the clock icon.
            If col.ColumnType.ToString = "System.DateTime" Then item.SmallImage = ImageCollection1.Images("Time_16x16.png")
            Select Case col.FieldName.ToLower()

                ' The empty cases still create an item for these columns, but they link it to no
                ' group, so it never shows.
                Case "id"
                Case "company code"
                Case Else
                    groupSortAsce.ItemLinks.Add(item)
                    groupSortDesc.ItemLinks.Add(item)
                    groUp.ItemLinks.Add(item)
            End Select
        Next

        Me.NavBarControl1.Groups.Add(groUp)
        Me.NavBarControl1.Groups.Add(groupSortAsce)
        Me.NavBarControl1.Groups.Add(groupSortDesc)
    End Sub
    ''' <summary>
    ''' The captions in this Select must match those set in ApplyingNavBars exactly, or a click does
    ''' nothing. GroupIndex 0 makes the clicked column the outermost grouping level.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        Select Case Me.NavBarControl1.ActiveGroup.Caption
            Case "Group"
                Me.GridView1.Columns(e.Link.Caption).GroupIndex = 0
            Case "Sort (A-Z)"
                Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            Case "Sort (Z-A)"
                Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending

        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the connection string on every call by putting the XPO provider prefix in front of
    ''' the stored setting. It then binds the first parameter of the first query to _CompanyCode
    ''' before filling, so the list holds only that company's orders.
    ''' </summary>
    Sub refresh()
        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource1.Fill()
    End Sub



    Public Function InvoiceRecord(ByVal action As Mode)
        ' Acts only when CheckRow passes. The focused row's id is stored in EditRecordID before
        ' the invoice form is opened, and the list is filled again after Child returns.
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New New_Purchase_Invoice1(action), False)
            refresh()
        End If
    End Function

    Public Sub NewRecord()
        ' Opens the new-order form in NewRow mode, then fills the list again to pick up what was
        ' saved.
        Child(New FrmNewPurchase_Order(Mode.NewRow), True)
        refresh()
    End Sub

#Region "Create Own Page"
    ''' <summary>
    ''' Index 0 of CategoryCaptionAndName is both the caption and the name of the category. Index 1
    ''' of PageCaptionAndName names an existing page that is moved into the category, with "Daily"
    ''' as the fallback. Index 0 names the page to select, looked up among the pages of the selected
    ''' page's category.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        HideAllHeader()
        ' The ribbon work is posted to the UI thread through the main window's BeginInvoke, so the
        ' live category, pages and items are changed there; the page selection and the category add
        ' are posted after it.
        Dim main = Startup
        main.BeginInvoke(New MethodInvoker(
            Sub()
                ' VB array bounds give the upper index, so with five pages this declares pages(4),
                ' which has five slots.
                Dim pages(main.RibbonControl1.Pages.Count - 1) As DevExpress.XtraBars.Ribbon.RibbonPage
                main.RibbonControl1.Pages.CopyTo(pages, 0)
                Dim FirstCategoryFirstPage As DevExpress.XtraBars.Ribbon.RibbonPage
                If PageCaptionAndName Is Nothing Then
                    FirstCategoryFirstPage = (From i In pages Where i.Name = "Daily" Select i).FirstOrDefault
                Else
                    FirstCategoryFirstPage = (From i In pages Where i.Name = PageCaptionAndName(1) Select i).FirstOrDefault
                    If FirstCategoryFirstPage Is Nothing Then FirstCategoryFirstPage = (From i In pages Where i.Name = "Daily" Select i).FirstOrDefault
                End If
                ' Looking the category up by name lets a second call reuse the category already on
                ' the ribbon instead of making another one.
                Dim cp As DevExpress.XtraBars.Ribbon.RibbonPageCategory = (From i In main.RibbonControl1.PageCategories Where i.Name = CategoryCaptionAndName(0)).FirstOrDefault
                Dim rp As DevExpress.XtraBars.Ribbon.RibbonPage = (From i In main.RibbonControl1.SelectedPage.Category.Pages Where i.Name = PageCaptionAndName(0)).FirstOrDefault
                ' The main ribbon holds no such category or page yet: the category is made here.
                If cp Is Nothing Then cp = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.Name = CategoryCaptionAndName(0)}
                ' The color is set again so that a reused category also takes the color passed in.
                cp.Color = CategoryColor
                If FirstCategoryFirstPage IsNot Nothing Then cp.Pages.Add(FirstCategoryFirstPage)
                ' Me.BeginInvoke queues this selection on the form's message loop, so it runs only
                ' after the current callback returns.
                Me.BeginInvoke(New Action(Sub()
                                              Startup.RibbonControl1.SelectedPage = rp
                                          End Sub))

                ' The delete item is found by its name in the main window's BarManager. Removing
                ' the stored delegate before adding the new one keeps one delete handler, bound to
                ' this list's grid.
                Dim deleteOrderItem As DevExpress.XtraBars.BarEditItem = (From i In main.BarManager1.Items Where i.Name = "edtDeleteOrder" Select i).FirstOrDefault
                RemoveHandler deleteOrderItem.ItemClick, deleteOrderClick
                deleteOrderClick = Sub(ByVal sender1 As Object, ByVal e1 As DevExpress.XtraBars.ItemClickEventArgs)
                                              If CheckRow(Me.GridView1) Then
                                                  If Question("Are you sure to delete this Quotation?Series does not maintain.") Then
                                                      ' Val turns the id cell into a number, and a
                                                      ' non-numeric value gives 0.
                                                      Dim _id As Integer = Val(GetRowValue(Me.GridView1, Me.colid))
                                                      Dim db1 As New DataClasses1DataContext
                                                      Dim orders = From i In db1.Purchase_Invoice_Orders Where i.id = _id Select i

                                                      ' The order header is deleted and submitted first.
                                                      ' Its lines are then found by Order_Id and each is
                                                      ' deleted with its own SubmitChanges.
                                                      db1.Purchase_Invoice_Orders.DeleteOnSubmit(orders.FirstOrDefault)
                                                      db1.SubmitChanges()
                                                      Dim itms = From i As Purchase_Invoice_Order_List In db1.Purchase_Invoice_Order_Lists Where i.Order_Id = _id Select i
                                                      If itms Is Nothing Then Exit Sub
                                                      For Each i In itms
                                                          db1.Purchase_Invoice_Order_Lists.DeleteOnSubmit(i)
                                                          db1.SubmitChanges()
                                                      Next
                                                      Msg("Delete Record Successfull.....")
                                                      Me.refresh()
                                                  End If
                                              End If
                                          End Sub
                AddHandler deleteOrderItem.ItemClick, deleteOrderClick
                Dim bei1 As DevExpress.XtraBars.BarEditItem = (From i In main.BarManager1.Items Where i.Name = "edtKeepSortApplied" Select i).FirstOrDefault
                RemoveHandler bei1.EditValueChanged, fixedGroupsChanged
                fixedGroupsChanged = Sub(ByVal sender1 As Object, ByVal e1 As EventArgs)
                                                      ' The toggle is inverted: an EditValue of False
                                                      ' turns fixed groups on, and any other value turns
                                                      ' them off. The comparison is late bound on the
                                                      ' Object value.
                                                      If bei1.EditValue = False Then Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True Else Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                  End Sub
                AddHandler bei1.EditValueChanged, fixedGroupsChanged
                Dim bei2 As DevExpress.XtraBars.BarEditItem = (From i In main.BarManager1.Items Where i.Name = "edtGroupSummary" Select i).FirstOrDefault
                RemoveHandler bei2.EditValueChanged, footerChanged
                footerChanged = Sub(ByVal sender1 As Object, ByVal e1 As EventArgs)
                                                      ' With edtGroupSummary at False, the footer is
                                                      ' shown, and any other value hides it.
                                                      If bei2.EditValue = False Then Me.GridView1.OptionsView.ShowFooter = True Else Me.GridView1.OptionsView.ShowFooter = False
                                                  End Sub
                AddHandler bei2.EditValueChanged, footerChanged
                Dim bei3 As DevExpress.XtraBars.BarEditItem = (From i In main.BarManager1.Items Where i.Name = "edtScrollByPixelInGroups" Select i).FirstOrDefault
                RemoveHandler bei3.EditValueChanged, pixelScrollingChanged
                pixelScrollingChanged = Sub(ByVal sender1 As Object, ByVal e1 As EventArgs)
                                                      ' Pixel scrolling follows the same inverted rule:
                                                      ' False enables it.
                                                      If bei3.EditValue = False Then Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True Else Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                  End Sub
                AddHandler bei3.EditValueChanged, pixelScrollingChanged
                ' Each call adds a new "Page100" page to the category.
                Dim page100 As New DevExpress.XtraBars.Ribbon.RibbonPage("Page100")
                cp.Pages.Add(page100)
                ' The list's own items on that page: a new order, the focused order made into a
                ' purchase invoice, and its print (preview or quick print).
                Dim btnNewOrder As New DevExpress.XtraBars.BarButtonItem With {.Id = main.RibbonControl1.Manager.GetNewItemId, .Caption = "New"}
                ' The parameterless lambdas ignore the sender and event arguments, which VB's
                ' relaxed delegate conversion allows.
                AddHandler btnNewOrder.ItemClick, Sub() NewRecord()
                Dim btnOrderToInvoice As New DevExpress.XtraBars.BarButtonItem With {.Id = main.RibbonControl1.Manager.GetNewItemId, .Caption = "Order To Invoice"}
                AddHandler btnOrderToInvoice.ItemClick, Sub() InvoiceRecord(Mode.ChangeAttenstion)
                Dim btnPrintOrder As New DevExpress.XtraBars.BarButtonItem With {.Id = main.RibbonControl1.Manager.GetNewItemId, .Caption = "Print"}
                AddHandler btnPrintOrder.ItemClick, Sub() Reporting(LanroVel.Reporting.PRINTSHOW)
                Dim btnQuickPrintOrder As New DevExpress.XtraBars.BarButtonItem With {.Id = main.RibbonControl1.Manager.GetNewItemId, .Caption = "Quick Print"}
                AddHandler btnQuickPrintOrder.ItemClick, Sub() Reporting(LanroVel.Reporting.QUICKPRINT)
                Dim OrderGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Order") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                OrderGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnNewOrder, btnOrderToInvoice, btnPrintOrder, btnQuickPrintOrder})
                page100.Groups.Add(OrderGroup)
                ' This is queued after the earlier posted selection of rp, and both run in order
                ' on the same message loop. So the category is added and page100 ends up as the
                ' selected page.
                Me.BeginInvoke(New Action(Sub()
                                              Startup.RibbonControl1.PageCategories.Add(cp)
                                              Startup.RibbonControl1.SelectedPage = page100
                                          End Sub))

            End Sub))
    End Sub
#End Region
    'Quick Reporting
    Public Function Reporting(ByVal Mode As LanroVel.Reporting)
        ' Prints only when the focused row's "id" converts to a positive number; otherwise a
        ' message is shown. Each mode loads its own .repx file by a relative path and filters it
        ' to that order. For example, id 42 gives the FilterString "id=42". Any exception,
        ' including a failed DirectCast or a missing report file, is appended to log.txt under the
        ' Setting folder of the startup path.
        Try
            Dim id As Integer = 0
            Dim tool As DevExpress.XtraReports.UI.ReportPrintTool
            Dim Rpt As DevExpress.XtraReports.UI.XtraReport
            id = DirectCast(Me.GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
            If id > 0 Then
                WaitStart()
                Select Case Mode
                    Case LanroVel.Reporting.PRINTSHOW
                        Rpt = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Rpt_PurchaseOrder.repx", True)
                        Rpt.FilterString = "id=" & id.ToString
                        tool = New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        ' The wait indicator is stopped before the modal preview, because
                        ' ShowPreviewDialog blocks until the preview is closed.
                        WaitStop()
                        tool.ShowPreviewDialog()
                    Case LanroVel.Reporting.QUICKPRINT
                        Rpt = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Rpt_PurchaseOrder1.repx", True)
                        Rpt.FilterString = "id=" & id.ToString
                        tool = New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        WaitStop()
                        tool.ShowPreviewDialog()
                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The task only marshals straight back to the UI thread with Invoke. The Load handler
        ' returns without waiting, so the setup runs after Load completes.
        Dim s = Task.Run(Sub()
                             Me.Invoke(New Action(Sub()
                                                      ' The grids are styled first, the ribbon is set up
                                                      ' next, and the nav bars are built from GridView1's
                                                      ' columns. The list is filled last, and only then is
                                                      ' the loading animation stopped.
                                                      GridMajorProperty(Me.GridView1, False, GridDesign.Advanced, True)
                                                      GridMajorProperty(Me.GridView2, False, GridDesign.SimpleWithHeader, True)
                                                      Me.GridView2.OptionsView.ShowColumnHeaders = False
                                                      Me.GridView2.OptionsFind.AlwaysVisible = False
                                                      Me.GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                                      ' The page named "pagesforPurchaseOrder" is moved
                                                      ' into the "PurchaseOrder" category, and a page
                                                      ' named "PurchaseOrder" is looked up for selection.
                                                      Me.CreateOwnPage({"PurchaseOrder", "ctrinvPurchaseOrder"}, Color.FromArgb(216, 110, 142), {"PurchaseOrder", "pagesforPurchaseOrder"})
                                                      Me.ApplyingNavBars()
                                                      refresh()
                                                      StopAnimation()
                                                  End Sub))
                         End Sub)
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Fills the detail grid's source with the focused order's id, passed as a string
        ' parameter. Any exception is caught and not handled.
        Try
            Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(Me.GridView1, colid).ToString
            Me.SqlDataSource2.Fill()
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick

    End Sub
    Private Sub itemPrint_ItemClick()
        ' NewRecord already fills the list again, so this call fills it a second time.
        NewRecord()
        refresh()
    End Sub

    Public Sub New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
