' Builds a sales matrix view for one chosen item: a grid fed by a SQL data source that is filtered
' by company code and by the item picked in cmdItem, plus a contextual ribbon page whose buttons
' drive that grid. On load, the item lookup table is filled, CreateOwnPage builds the ribbon page
' and refresh runs the query. The Refresh button, the search button and the three Clear buttons
' all re-query through refresh. Printing and Excel export act on GridView1 directly, while
' Reporting switches on a Reporting mode to print, preview or export an XtraReport for the focused
' row's Item_Code. Failures are appended to Setting\log.txt under the startup folder.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Public Class SpecificItemSalesMatrixcs

    ''' <summary>
    ''' Builds the contextual ribbon category and page for this view. Both array parameters are read
    ''' as caption at index 0 and name at index 1, so each must hold at least two entries. Items are
    ''' created through RibbonControl1.Manager, so their IDs come from its GetNewItemId sequence.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        HideAllHeader()
        Dim PageCategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        PageCategory.AutoStretchPageHeaders = True
        PageCategory.Name = CategoryCaptionAndName(1)

        Dim Page = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        Page.Name = PageCaptionAndName(1)


        ' A category with the same Name may be left over from an earlier opening of this view. It
        ' is removed so that repeated calls leave one category rather than stacking duplicates.
        ' Matching is by Name only, and the loop stops at the first match.
        For Each i As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
            If i.Name = PageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(i)
                Startup.RibbonControl1.Pages.Remove(Page)
                Exit For
            End If
        Next

        PageCategory.Pages.Add(Page)


        Dim btnQuickPrint = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap(Application.StartupPath & "\Images\PrintListRange (2).png")}


        ' Quick Print prints GridView1 as it currently looks, with its sorting, grouping and
        ' filter, without opening a preview.
        AddHandler btnQuickPrint.ItemClick, Sub() GridView1.Print()
        Dim btnExportTo = New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap(Application.StartupPath & "\Images\SaveHollow.png")}
        Dim btnPDF = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "PDF") With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        ' The Report button is a split button. With ActAsDropDown False, a click on its body
        ' raises ItemClick and opens the grid's print preview, while its arrow opens the
        ' DropDownMenu assigned below.
        Dim bar3 = New DevExpress.XtraBars.BarButtonItem With {
        .Caption = "Report",
        .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
        .LargeGlyph = New Bitmap(Application.StartupPath & "\Images\CreateReportInDesignView.png"),
         .ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown,
         .ActAsDropDown = False
        }
        AddHandler bar3.ItemClick, Sub() GridView1.ShowPrintPreview()

        Dim DropDownMenu = New PopupMenu(Startup.RibbonControl1.Manager)
        ' A second Quick Print item is created for the drop-down menu and prints the grid the same
        ' way as the first.
        Dim btnQuickPrint2 = New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Glyph = New Bitmap(Application.StartupPath & "\Images\PrintListRange (2).png")}


        AddHandler btnQuickPrint2.ItemClick, Sub() GridView1.Print()
        Dim btnExportTo2 = New BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap(Application.StartupPath & "\Images\SaveHollow.png")}
        Dim btnPDF2 = New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF",
                .Id = Startup.RibbonControl1.Manager.GetNewItemId(),
                .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                }
        btnExportTo2.AddItems(btnPDF2)
        DropDownMenu.ItemLinks.AddRange(New BarItem() {btnQuickPrint2})
        ' The menu is attached to the Report button only after it has been filled.
        bar3.DropDownControl = DropDownMenu
        btnExportTo.AddItems(btnPDF)
        Dim GroupAction As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False}
        GroupAction.AllowTextClipping = False
        GroupAction.ItemLinks.AddRange(New BarItem() {bar3})

        Dim btnRefresh = New DevExpress.XtraBars.BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap(Application.StartupPath & "\Images\RefreshMeetingDetails.png")}
        Dim RefreshGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False}

        RefreshGroup.AllowTextClipping = False
        RefreshGroup.ItemLinks.AddRange(New BarItem() {btnRefresh})
        ' Refresh re-runs the data source query with the current company code and cmdItem
        ' selection.
        AddHandler btnRefresh.ItemClick, Sub() refresh()

        Dim ExportItem As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False}
        ExportItem.AllowTextClipping = False
        Dim btnExportToExcel = New BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Export To Excel", .LargeGlyph = New Bitmap(Application.StartupPath & "\Images\ExportExcel.png")}
        AddHandler btnExportToExcel.ItemClick, Sub() ExporttoItem()
        ExportItem.ItemLinks.AddRange(New BarItem() {btnExportToExcel})


        Dim btnClearsort = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        ' Each Clear button resets one grid setting and then calls refresh, so the data is fetched
        ' again after the view state changes.
        AddHandler btnClearsort.ItemClick, Sub()
                                               GridView1.ClearSorting()
                                               refresh()
                                           End Sub
        Dim btnClearGroup = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = ImageCollection1.Images("GroupItems.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        AddHandler btnClearGroup.ItemClick, Sub()
                                                GridView1.ClearGrouping()
                                                refresh()
                                            End Sub

        Dim btnClearFilter = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = ImageCollection1.Images("FilterClear.png"), .Id = Startup.RibbonControl1.Manager.GetNewItemId()}

        AddHandler btnClearFilter.ItemClick, Sub()
                                                 ' An empty ActiveFilterString removes the view's
                                                 ' active filter criteria.
                                                 GridView1.ActiveFilterString = ""
                                                 refresh()
                                             End Sub

        Dim Additional As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False}
        Additional.AllowTextClipping = False
        Additional.ItemLinks.AddRange(New BarItem() {btnClearGroup, btnClearsort, btnClearFilter})


        ' The three check items below start with EditValue True. Each EditValueChanged handler
        ' branches on the bar item's EditValue and sets one GridView1 option, either fixed group
        ' rows, the footer or pixel scrolling.
        Dim FixedGroupTop = New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        FixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
                    .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
                    .Caption = "Fixed Group Top",
                    .AllowFocused = False
                    }

        FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler FixedGroupTop.Edit.EditValueChanged, Sub()
                                                            If FixedGroupTop.EditValue = False Then
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                            Else
                                                                GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                            End If
                                                        End Sub
        ' This starts checked, matching the designer setting of ShowFooter to True on the grid. The
        ' footer carries the Quantity sum.
        Dim ShowFooter = New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
        .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
        .Caption = "Show Footer",
        .AllowFocused = False
        }

        ShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ShowFooter.Edit.EditValueChanged, Sub()
                                                         If ShowFooter.EditValue = False Then
                                                             GridView1.OptionsView.ShowFooter = True
                                                         Else
                                                             GridView1.OptionsView.ShowFooter = False
                                                         End If
                                                     End Sub


        Dim ScrollingStyle = New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId()}
        ScrollingStyle.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
        .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
        .Caption = "Smooth Scrolling",
        .AllowFocused = False
         }

        ScrollingStyle.Edit.Appearance.BackColor = Color.Transparent
        AddHandler ScrollingStyle.Edit.EditValueChanged, Sub()
                                                             If ScrollingStyle.EditValue = False Then
                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                             Else
                                                                 GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                             End If
                                                         End Sub
        ' The View group holds the three check items, with ShowFooter listed first.
        Dim ViewGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False}

        ViewGroup.AllowTextClipping = False
        ViewGroup.ItemLinks.AddRange(New BarItem() {ShowFooter, FixedGroupTop, ScrollingStyle})

        ' Groups appear on the page in this order: Action, Refresh, Export To Excel, View,
        ' Additional.
        Page.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {GroupAction, RefreshGroup, ExportItem, ViewGroup, Additional})

        ' The page shows up only after its category joins the ribbon, and selecting it brings it
        ' to the front.
        Startup.RibbonControl1.PageCategories.Add(PageCategory)
        Startup.RibbonControl1.SelectedPage = Page
    End Sub
    ''' <summary>
    ''' Runs one output action for the focused grid row, chosen by Mode. The row's Item_Code must be
    ''' above zero. A missing value converts to 0 when assigned to the Integer, and that case shows
    ''' a prompt instead. The wait indicator starts before the Select Case, and the print branches
    ''' stop it before the blocking print or preview call. The Catch also stops it and logs the
    ''' exception under a "Sale Invoice" heading.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        Try

            Dim Item_Code As Integer = 0
            ' Reads the Item_Code column of the focused row in GridControl1's main view.
            Item_Code = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Item_Code")

            If Item_Code > 0 Then
                WaitStart()
                Dim report As XtraReport

                Select Case Mode
                    Case Global.LanroVel.Reporting.QUICKPRINT
                        Dim tool As ReportPrintTool = New ReportPrintTool(report)
                        WaitStop()
                        tool.Print()

                    Case Global.LanroVel.Reporting.PRINTSHOW
                        Dim tool As ReportPrintTool = New ReportPrintTool(report)
                        WaitStop()
                        tool.ShowPreviewDialog()

                    Case Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        ' The PDF is written into a memory stream, which is then rewound to
                        ' position 0 so that a reader of the stream starts at the first byte.
                        Dim backingStream As MemoryStream = New MemoryStream()
                        report.ExportToPdf(backingStream)
                        backingStream.Seek(0, SeekOrigin.Begin)


                    Case Global.LanroVel.Reporting.CSV
                        Dim extension = Global.LanroVel.Reporting.CSV.ToString
                        ' The suggested file name is the short date string with the mode name
                        ' appended directly, and the mode name is also passed to SaveFile as the
                        ' extension. The CSV, IMAGE, PDF and WEBPAGE branches follow the same
                        ' steps and differ only in the export call.
                        Dim FN = SaveFile(extension, ((Now).ToShortDateString & Global.LanroVel.Reporting.CSV.ToString))
                        report.ExportToCsv(FN)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Dim Path As String = FN
                            Dim FileName As String = System.IO.Path.GetFileName(Path)
                            Dim Directory As String = System.IO.Path.GetDirectoryName(Path)
                            ' The folder path is started as the process, with the file name passed
                            ' as its argument.
                            Process.Start(Directory, FileName)
                        End If

                    Case Global.LanroVel.Reporting.IMAGE
                        Dim extension = Global.LanroVel.Reporting.IMAGE.ToString
                        Dim FN = SaveFile(extension, ((Now).ToShortDateString & Global.LanroVel.Reporting.IMAGE.ToString))
                        report.ExportToImage(FN)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Dim Path As String = FN
                            Dim FileName As String = System.IO.Path.GetFileName(Path)
                            Dim Directory As String = System.IO.Path.GetDirectoryName(Path)
                            Process.Start(Directory, FileName)
                        End If
                    Case Global.LanroVel.Reporting.PDF
                        Dim extension = Global.LanroVel.Reporting.PDF.ToString
                        Dim FN = SaveFile(extension, ((Now).ToShortDateString & Global.LanroVel.Reporting.PDF.ToString))
                        report.ExportToPdf(FN)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Dim Path As String = FN
                            Dim FileName As String = System.IO.Path.GetFileName(Path)
                            Dim Directory As String = System.IO.Path.GetDirectoryName(Path)
                            Process.Start(Directory, FileName)
                        End If
                    Case Global.LanroVel.Reporting.WEBPAGE
                        Dim extension = Global.LanroVel.Reporting.WEBPAGE.ToString
                        Dim FN = SaveFile(extension, ((Now).ToShortDateString & Global.LanroVel.Reporting.WEBPAGE.ToString))
                        report.ExportToHtml(FN)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") = True Then
                            Dim Path As String = FN
                            Dim FileName As String = System.IO.Path.GetFileName(Path)
                            Dim Directory As String = System.IO.Path.GetDirectoryName(Path)
                            Process.Start(Directory, FileName)
                        End If

                End Select
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            WaitStop()
            Dim log As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(log, Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Writes the rows of GridView1 to an .xls file picked in SaveFileDialog1, then offers to open
    ''' it. Nothing happens when the view has no rows.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            Dim FileName As String
            If GridView1.RowCount > 0 Then
                FileName = "ExportToSaleItemMatrixRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleItemMatrixRpt"
                ' The default name is the prefix, then day_month_year, followed immediately by the
                ' 12-hour hour and minute. Because hh carries no AM/PM marker, exports twelve
                ' hours apart at the same minute get the same default name.
                SaveFileDialog1.FileName = "ExportToSaleItemMatrixRpt" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")

                Dim Result As DialogResult = SaveFileDialog1.ShowDialog()
                If Result = Windows.Forms.DialogResult.OK Then

                    ' An empty name is skipped, but the open-file prompt below still follows.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    ' Any answer other than No opens the file through its default program.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.No Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The user sees only the message. The log gets the message plus the stack trace from
            ' its last "c" onward.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim log As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(log, Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Re-queries the grid's data. The connection string is prefixed with the XPO provider for SQL
    ''' Server. Query 0 takes the company code as parameter 0 and cmdItem's current value as
    ''' parameter 1, and both must be set before Fill runs the query.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = cmdItem.EditValue

        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Task.Run only hands the work back to the UI thread through Me.Invoke, so the fill, the
    ''' ribbon build and the query all run on the UI thread in that order. The item table is filled
    ''' before refresh reads cmdItem.EditValue. Exceptions thrown inside the task do not reach the
    ''' outer Try, so the inner Try logs them itself. The outer Try sees only a failure to start the
    ''' task.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Task.Run(Sub()
                         Me.Invoke(Sub()
                                       Try
                                           ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
                                           ' The category name passed here is the one
                                           ' CreateOwnPage searches for, so reloading the view
                                           ' replaces the earlier category.
                                           CreateOwnPage({"SaleItemMatrixReport", "ctrSalesMatrixReport"}, Color.FromArgb(146, 200, 152), {"Sale Item Matrix Report", "pagesforSalesMatrixReport"})
                                           refresh()
                                       Catch ex As Exception
                                           Dim log As String = Application.StartupPath & "\\Setting\\log.txt"
                                           IO.File.AppendAllText(log, Environment.NewLine & "Sale Item Matrix Report LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                       Finally
                                           ' StopAnimation runs whether loading succeeded or
                                           ' failed.
                                           StopAnimation()
                                       End Try
                                   End Sub)
                     End Sub)
        Catch ex As Exception

            Dim log As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(log, Environment.NewLine & "Sale Item Matrix Report LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


    ''' <summary>
    ''' The search button re-queries with the current cmdItem value and logs failures under a SEARCH
    ''' heading.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception

            Dim log As String = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(log, Environment.NewLine & "Sale Item Matrix Report SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
