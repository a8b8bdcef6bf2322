' Lists purchase invoices for the current company in GridView1 and refills a second data source
' with the focused row's id each time the focus moves. On load it styles both grids, builds a
' ribbon category with record, print and view commands, builds a nav bar of per-column group and
' sort links, then fills the list and stops the loading animation. The ribbon buttons open child
' forms for new, edit and change-attention work, delete an invoice and its item rows when no
' ledger entry refers to it, and print, refresh or reset the grid layout. Before a child form is
' created for an existing row, that row's id is stored in EditRecordID. A nav bar link carries a
' column's field name, and the caption of the group it was clicked in decides whether that column
' is grouped or sorted.
Imports DevExpress.Export
Imports DevExpress.DataAccess.Sql
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Layout
Imports System.Data.OleDb
Imports System.ComponentModel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars

Public Class frm_Purchase_Invoice
    ''' <summary>
    ''' Builds three nav bar groups and one item per GridView1 column, captioned with the column's
    ''' field name. The same item is linked into all three groups, so a column appears once under
    ''' each. The group captions are matched literally in NavBarControl1_LinkClicked, so a caption
    ''' changed here must be changed there too.
    ''' </summary>
    Private Sub ApplyingNavBars()

        Dim oGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        oGroup.Caption = "Group"
        oGroup.LargeImage = ImageCollection1.Images("GroupLevel.png")

        Dim oSortUpGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        oSortUpGroup.Caption = "Sort (A-Z)"
        oSortUpGroup.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim oSortDownGroup As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        oSortDownGroup.Caption = "Sort (Z-A)"
        oSortDownGroup.LargeImage = ImageCollection1.Images("SortDown.png")

        Dim col As DevExpress.XtraGrid.Columns.GridColumn
        For Each col In GridView1.Columns
            Dim oItem As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add
            oItem.Caption = col.FieldName

            ' The type is compared by its full name, so only DateTime columns get the clock icon;
            ' a nullable DateTime column's type name differs and gets none.
            If col.ColumnType.ToString = "System.DateTime" Then
                oItem.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If

            ' The match is case-insensitive through ToLower, so "ID" or "Company Code" columns are
            ' also left out. Their items are still created in Items but are linked into no group,
            ' so they never show.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    oSortUpGroup.ItemLinks.Add(oItem)
                    oSortDownGroup.ItemLinks.Add(oItem)
                    oGroup.ItemLinks.Add(oItem)
            End Select
        Next
        NavBarControl1.Groups.Add(oGroup)
        NavBarControl1.Groups.Add(oSortUpGroup)
        NavBarControl1.Groups.Add(oSortDownGroup)
    End Sub

    ''' <summary>
    ''' Points the list source at the configured SQL Server database by prefixing the provider key
    ''' to the stored connection string. It then puts the current company code into the first
    ''' parameter of the first query and refills. Every ribbon view command and each child-form
    ''' action calls this again, so the list is always re-read rather than patched.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Used by the Change Attention button: it re-checks that a row is focused, stores its id and
    ''' opens the purchase-order child form in the given mode. The list is refilled as soon as Child
    ''' returns.
    ''' </summary>
    Public Function InvoiceRecord(ByVal action As Mode)

        If CheckRow(GridView1) Then

            EditRecordID = GetRowValue(GridView1, colid)
            Child(New FrmNewPurchase_Order1(action), False)
            refresh()

        End If
    End Function
    Public Sub NewRecord()
        ' The new-invoice form gets Mode.NewRow and no record id, and the list is refilled once
        ' Child returns. The ribbon's New button is wired straight to this method.
        Child(New New_Purchase_Invoice(Mode.NewRow), True)
        refresh()
    End Sub

    ''' <summary>
    ''' Both string arrays hold the caption at index 0 and the Name at index 1, so each needs at
    ''' least two elements. The ribbon objects are built on a worker task; the main window is taken
    ''' before it (there, Startup would be the worker thread's own new window).
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim main = Startup
        Task.Run(Sub()
                     Dim oCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
                     oCategory.Name = CategoryCaptionAndName(1)
                     Dim oPage As New RibbonPage(PageCaptionAndName(0))
                     oPage.Name = PageCaptionAndName(1)
                     oCategory.Pages.Add(oPage)

                     Dim oRecordGroup As New RibbonPageGroup("Record")
                     Dim oPrintGroup As New RibbonPageGroup("Print")
                     Dim oViewGroup As New RibbonPageGroup("View")
                     oPage.Groups.Add(oRecordGroup)
                     oPage.Groups.Add(oPrintGroup)
                     oPage.Groups.Add(oViewGroup)

                     Dim itemNew As New BarButtonItem() With {.Caption = "New"}
                     ' VB's relaxed delegate conversion lets the parameterless NewRecord handle
                     ' ItemClick; the sender and event arguments are dropped.
                     AddHandler itemNew.ItemClick, AddressOf NewRecord
                     oRecordGroup.ItemLinks.Add(itemNew)

                     Dim itemDelete As New BarButtonItem() With {.Caption = "Delete"}
                     AddHandler itemDelete.ItemClick, Sub()
                                                          If CheckRow(GridView1) Then
                                                              Dim db As New DataClasses1DataContext
                                                              If Question("Are you sure to delete this Purchase?Series does not maintain.") Then
                                                                  ' Ledger entries are matched on the invoice number
                                                                  ' column, while the delete below works on the
                                                                  ' numeric id column of the same row.
                                                                  Dim InvoiceNo As String = GetRowValue(GridView1, colInvoiceID)
                                                                  ' Only whether a ledger row exists matters here;
                                                                  ' taking the highest id just picks one of them. The
                                                                  ' balance ledger is filtered by company code, but
                                                                  ' the inventory ledger lookup below matches on the
                                                                  ' document number alone.
                                                                  Dim oLedger As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Doc_No = InvoiceNo And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                                                                  Dim newsDb As New NewsDBMLDataContext
                                                                  Dim oInventory As tblinventoryledger = (From i In newsDb.tblinventoryledgers Where i.Doc_No = InvoiceNo Order By i.id Descending Select i).FirstOrDefault
                                                                  ' Deletion goes ahead only when both lookups return
                                                                  ' Nothing; a row in either ledger blocks it and the
                                                                  ' user is told to edit instead.
                                                                  If Not oLedger Is Nothing Or Not oInventory Is Nothing Then
                                                                      MessageBox.Show("Delete operation has failed because this Purchase maintain in Account Balance.But you can Edit.")
                                                                  Else
                                                                      Dim deleteDb As New DataClasses1DataContext
                                                                      ' Val turns the id cell into a number, giving 0 when
                                                                      ' the text does not start with digits.
                                                                      Dim RecordID As Integer = Val(GetRowValue(GridView1, colid))
                                                                      Dim oInvoice As Purchase_Invoice = (From i In deleteDb.Purchase_Invoices Where i.id = RecordID Select i).FirstOrDefault
                                                                      deleteDb.Purchase_Invoices.DeleteOnSubmit(oInvoice)
                                                                      deleteDb.SubmitChanges()
                                                                      ' AsEnumerable makes this Where run in memory over
                                                                      ' the rows read from the item table, and the header
                                                                      ' row has already been deleted and submitted before
                                                                      ' these item rows are read.
                                                                      Dim oItems As IEnumerable(Of Purchase_Invoice_Item_List) = From i In deleteDb.Purchase_Invoice_Item_Lists.AsEnumerable Where i.Invoice_Code = RecordID Select i
                                                                      For Each oItem As Purchase_Invoice_Item_List In oItems
                                                                          deleteDb.Purchase_Invoice_Item_Lists.DeleteOnSubmit(oItem)
                                                                          ' Each item deletion is submitted on its own, one
                                                                          ' round trip per item row.
                                                                          deleteDb.SubmitChanges()
                                                                      Next
                                                                      MessageBox.Show("Delete record successful.....")
                                                                      refresh()
                                                                  End If
                                                              End If
                                                          End If
                                                      End Sub
                     oRecordGroup.ItemLinks.Add(itemDelete)

                     Dim itemEdit As New BarButtonItem() With {.Caption = "Edit"}
                     AddHandler itemEdit.ItemClick, Sub()
                                                        If CheckRow(GridView1) Then
                                                            ' Unlike New and Change Attention, Edit does not
                                                            ' refill the list once the child form returns.
                                                            EditRecordID = GetRowValue(GridView1, colid)
                                                            Child(New New_Purchase_Invoice(Mode.EditRow), True)
                                                        End If
                                                    End Sub
                     oRecordGroup.ItemLinks.Add(itemEdit)

                     Dim itemAttention As New BarButtonItem() With {.Caption = "Change Attention"}
                     AddHandler itemAttention.ItemClick, Sub()
                                                             If CheckRow(GridView1) Then
                                                                 EditRecordID = GetRowValue(GridView1, colid)
                                                                 ' InvoiceRecord checks the row and sets EditRecordID
                                                                 ' again itself, then refreshes the list.
                                                                 InvoiceRecord(Mode.ChangeAttenstion)
                                                             End If
                                                         End Sub
                     oRecordGroup.ItemLinks.Add(itemAttention)

                     Dim itemPrintPreview As New BarButtonItem() With {.Caption = "Print Preview"}
                     AddHandler itemPrintPreview.ItemClick, Sub()
                                                                ' Preview and print work on GridView1 only, with its
                                                                ' current sorting, grouping and filter.
                                                                GridView1.ShowPrintPreview()
                                                            End Sub
                     oPrintGroup.ItemLinks.Add(itemPrintPreview)

                     Dim itemPrint As New BarButtonItem() With {.Caption = "Print"}
                     AddHandler itemPrint.ItemClick, Sub()
                                                         GridView1.Print()
                                                     End Sub
                     oPrintGroup.ItemLinks.Add(itemPrint)

                     Dim itemRefresh As New BarButtonItem() With {.Caption = "Refresh"}
                     AddHandler itemRefresh.ItemClick, Sub()
                                                           refresh()
                                                       End Sub
                     oViewGroup.ItemLinks.Add(itemRefresh)

                     Dim itemClearSorting As New BarButtonItem() With {.Caption = "Clear Sorting"}
                     AddHandler itemClearSorting.ItemClick, Sub()
                                                                GridView1.ClearSorting()
                                                                ' Each clear command also re-reads the list from the
                                                                ' database, so clearing sort, group or filter always
                                                                ' shows current data.
                                                                refresh()
                                                            End Sub
                     oViewGroup.ItemLinks.Add(itemClearSorting)

                     Dim itemClearGrouping As New BarButtonItem() With {.Caption = "Clear Grouping"}
                     AddHandler itemClearGrouping.ItemClick, Sub()
                                                                 GridView1.ClearGrouping()
                                                                 refresh()
                                                             End Sub
                     oViewGroup.ItemLinks.Add(itemClearGrouping)

                     Dim itemClearFilter As New BarButtonItem() With {.Caption = "Clear Filter"}
                     AddHandler itemClearFilter.ItemClick, Sub()
                                                               ' An empty filter string removes every active column
                                                               ' and find filter criterion from the view.
                                                               GridView1.ActiveFilterString = ""
                                                               refresh()
                                                           End Sub
                     oViewGroup.ItemLinks.Add(itemClearFilter)

                     ' Each check item sets its grid option from its EditValue: True switches the
                     ' option on and False switches it off.
                     Dim checkFixedGroups As New BarEditItem() With {.Caption = "Fixed Groups", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler checkFixedGroups.EditValueChanged, Sub()
                                                                       If checkFixedGroups.EditValue = True Then
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
                                                                       Else
                                                                           GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
                                                                       End If
                                                                   End Sub
                     oViewGroup.ItemLinks.Add(checkFixedGroups)

                     Dim checkFooter As New BarEditItem() With {.Caption = "Footer", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler checkFooter.EditValueChanged, Sub()
                                                                  If checkFooter.EditValue = True Then
                                                                      GridView1.OptionsView.ShowFooter = True
                                                                  Else
                                                                      GridView1.OptionsView.ShowFooter = False
                                                                  End If
                                                              End Sub
                     oViewGroup.ItemLinks.Add(checkFooter)

                     Dim checkPixelScrolling As New BarEditItem() With {.Caption = "Pixel Scrolling", .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit(), .EditValue = False}
                     AddHandler checkPixelScrolling.EditValueChanged, Sub()
                                                                          If checkPixelScrolling.EditValue = True Then
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
                                                                          Else
                                                                              GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
                                                                          End If
                                                                      End Sub
                     oViewGroup.ItemLinks.Add(checkPixelScrolling)

                     ' Only changes to the live ribbon are sent back through its Invoke. The category
                     ' is added before its page is selected, because the page is reached through
                     ' it.
                     main.Invoke(Sub() main.RibbonControl1.PageCategories.Add(oCategory))
                     main.Invoke(Sub() main.RibbonControl1.SelectedPage = oPage)
                 End Sub)

    End Sub

    ''' <summary>
    ''' Task.Run only hands the work straight back to the form's thread through Me.Invoke, so all
    ''' these steps run in order on the UI thread. The ribbon page and nav bar are built before the
    ''' first fill, and StopAnimation runs last, after refresh has returned.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                   ' GridView2 gets the simple layout and then has headers, the
                                   ' find panel and horizontal lines switched off.
                                   GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                   GridView2.OptionsView.ShowColumnHeaders = False
                                   GridView2.OptionsFind.AlwaysVisible = False
                                   GridView2.OptionsView.ShowHorizontalLines = DefaultBoolean.False
                                   CreateOwnPage(New String() {"Purchase Invoice", "ctrinvpurchase"}, Color.FromArgb(216, 110, 142), New String() {"Purchase Item", "pagesforpurchase"})
                                   ApplyingNavBars()
                                   refresh()
                                   StopAnimation()
                               End Sub)
                 End Sub)

    End Sub

    ''' <summary>
    ''' Loads the second data source for the newly focused invoice, passing its id as text to the
    ''' first query parameter. Any exception from reading the row or filling is caught and dropped,
    ''' so it never reaches the user.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try

            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString
            SqlDataSource2.Fill()

        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick

    End Sub

    ''' <summary>
    ''' Opens the new-invoice form and refreshes again; since NewRecord already refreshes, the list
    ''' is filled twice.
    ''' </summary>
    Private Sub itemPrint_ItemClick()

        NewRecord()
        refresh()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The clicked link's caption is a column field name, used to look the column up in GridView1.
    ''' Grouping puts it at group level 0, the outermost level. Sorting sets only its sort order and
    ''' keeps any other sorted columns.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

End Class
