' Builds a purchase item matrix screen. On load, it fills an item lookup, adds its own category
' and page to the shared startup ribbon, and loads the grid's SQL data source. The ribbon buttons
' act on GridView1 in several ways: printing, preview, clearing sort, group or filter, and
' toggling view options. They also call refresh, which re-runs the data source for the current
' company code and the chosen item, and ExporttoItem, which writes the grid to an Excel file.
' Reporting switches on a mode value for the focused row's item. Most failures are appended to a
' log file under the application's Setting folder instead of being shown.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Public Class SpecificItemPurchaseMatrixcs
    ''' <summary>
    ''' Both array arguments are read by position: element 0 is the visible caption and element 1 is
    ''' the control name. The category name doubles as the key for finding an earlier copy of this
    ''' category on the shared ribbon. Each array must therefore hold at least two entries.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        HideAllHeader()
        ''create a new page category
        Dim NewCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        NewCategory.AutoStretchPageHeaders = True
        NewCategory.Name = CategoryCaptionAndName(1)
        ''create a new page
        Dim newpage = New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0))
        newpage.Name = PageCaptionAndName(1)

        ' Looks through the ribbon's categories for one with the same name as the new category.
        ' This is what lets the page be built again, for example when the form is loaded a second
        ' time, without stacking duplicate categories on the shared ribbon.
        For Each toRemove As DevExpress.XtraBars.Ribbon.RibbonPageCategory In startup.RibbonControl1.TotalPageCategory.Collection
            If toRemove.Name = NewCategory.Name Then
                startup.RibbonControl1.PageCategories.Remove(toRemove)
                startup.RibbonControl1.Pages.Remove(newpage)
                ' Leaves the loop right after the first match is removed. Only one matching
                ' category is taken out, and enumeration does not go on over a collection that was
                ' just changed.
                Exit For
            End If
        Next
        NewCategory.Pages.Add(newpage)

        '' Print
        Dim BarSubItemPrint As DevExpress.XtraBars.BarSubItem
        Dim BarButtonQuickPrint As DevExpress.XtraBars.BarButtonItem
        Dim BarButtonPrintPreview As DevExpress.XtraBars.BarButtonItem
        Dim BarButtonItem16 As DevExpress.XtraBars.BarButtonItem

        ' Every item created against the ribbon's bar manager takes a fresh id from GetNewItemId.
        ' This keeps its id from clashing with items already registered on the shared startup
        ' ribbon.
        Dim NewbuttonQP As New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Quick Print")
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        ' Glyph images are loaded from an Images folder by relative path, so the working directory
        ' must contain that folder. A missing file makes the Bitmap constructor throw.
        NewbuttonQP.Glyph = New Bitmap("Images\PrintListRange (2).png")
        BarButtonQuickPrint = NewbuttonQP
        AddHandler BarButtonQuickPrint.ItemClick, Sub()
                                                      GridView1.Print()
                                                  End Sub

        Dim NewBarSubItemPrint As New DevExpress.XtraBars.BarSubItem(startup.RibbonControl1.Manager, "Export To")
        NewBarSubItemPrint.Glyph = New Bitmap("Images\SaveHollow.png")
        BarSubItemPrint = NewBarSubItemPrint

        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "PDF")
        NewbuttonQP.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem16 = NewbuttonQP


        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem()
        NewbuttonQP.Caption = "Report"
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        NewbuttonQP.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' The check style makes the Report button stay pressed or unpressed after each click. Each
        ' click also opens the grid's print preview.
        NewbuttonQP.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        NewbuttonQP.ActAsDropDown = False
        BarButtonPrintPreview = NewbuttonQP
        AddHandler BarButtonPrintPreview.ItemClick, Sub()
                                                        GridView1.ShowPrintPreview()
                                                    End Sub


        Dim PopupMenu5 As New DevExpress.XtraBars.PopupMenu(startup.RibbonControl1.Manager)
        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Quick Print")
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        NewbuttonQP.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim BarButtonItem15 As DevExpress.XtraBars.BarButtonItem = NewbuttonQP
        AddHandler BarButtonItem15.ItemClick, Sub()
                                                  Me.GridView1.Print()
                                              End Sub
        NewBarSubItemPrint = New DevExpress.XtraBars.BarSubItem(startup.RibbonControl1.Manager, "Export To")
        NewBarSubItemPrint.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim BarSubItem11 As DevExpress.XtraBars.BarSubItem = NewBarSubItemPrint
        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem()
        NewbuttonQP.Caption = "PDF"
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        NewbuttonQP.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        Dim BarButtonItem23 As DevExpress.XtraBars.BarButtonItem = NewbuttonQP
        BarSubItem11.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem23})
        PopupMenu5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem15})
        BarSubItemPrint.AddItems(New DevExpress.XtraBars.BarButtonItem() {BarButtonItem16})

        ''Action
        Dim GroupAction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action")
        GroupAction.ShowCaptionButton = False
        GroupAction.AllowTextClipping = False
        Dim ActionGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = GroupAction
        ' The Action group on the page holds only the Report (print preview) button.
        ActionGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonPrintPreview})


        '' Refresh
        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem()
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        NewbuttonQP.Caption = "Refresh"
        NewbuttonQP.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim BarButtonItem21 As DevExpress.XtraBars.BarButtonItem = NewbuttonQP
        Dim GroupRefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh")
        GroupRefresh.ShowCaptionButton = False
        GroupRefresh.AllowTextClipping = False
        Dim RefreshGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = GroupRefresh
        RefreshGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonItem21})
        ' The Refresh button re-runs the data source query with whatever item is currently chosen
        ' in cmdItem.
        AddHandler BarButtonItem21.ItemClick, Sub()
                                                  refresh()
                                              End Sub

        ''Export To Excel
        Dim GroupExportToExcel As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel")
        GroupExportToExcel.ShowCaptionButton = False
        GroupExportToExcel.AllowTextClipping = False
        Dim ExprtToExcelGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = GroupExportToExcel
        Dim bbExportToExcel As New DevExpress.XtraBars.BarButtonItem
        With bbExportToExcel
            .Id = startup.RibbonControl1.Manager.GetNewItemId()
            .Caption = "Export To Excel"
            .LargeGlyph = New Bitmap("Images\ExportExcel.png")
        End With
        ' The click handler wraps ExporttoItem, which asks for a target file and writes the grid
        ' to it.
        AddHandler bbExportToExcel.ItemClick, Sub()
                                                  ExporttoItem()
                                              End Sub
        ExprtToExcelGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bbExportToExcel})


        Dim BarButtonSortClear1 As DevExpress.XtraBars.BarButtonItem
        Dim BarButtonGroupClear1 As DevExpress.XtraBars.BarButtonItem
        Dim BarButtonClearAll As DevExpress.XtraBars.BarButtonItem
        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Sort")
        ' These three glyphs come from the form's ImageCollection1 by key rather than from the
        ' Images folder. Each key must match an image name stored in that collection.
        NewbuttonQP.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonSortClear1 = NewbuttonQP
        ' After clearing sorting, the handler reloads the data through refresh. The Clear Group
        ' and Clear Filter buttons below follow the same pattern.
        AddHandler BarButtonSortClear1.ItemClick, Sub()
                                                      GridView1.ClearSorting()
                                                      refresh()
                                                  End Sub

        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Group")
        NewbuttonQP.Glyph = ImageCollection1.Images("GroupItems.png")
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonGroupClear1 = NewbuttonQP
        AddHandler BarButtonGroupClear1.ItemClick, Sub()
                                                       GridView1.ClearGrouping()
                                                       refresh()
                                                   End Sub

        NewbuttonQP = New DevExpress.XtraBars.BarButtonItem(startup.RibbonControl1.Manager, "Clear Filter")
        NewbuttonQP.Glyph = ImageCollection1.Images("FilterClear.png")
        NewbuttonQP.Id = startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonClearAll = NewbuttonQP
        AddHandler BarButtonClearAll.ItemClick, Sub()
                                                    ' Setting an empty filter string removes every
                                                    ' column and custom filter from the view in one
                                                    ' step.
                                                    GridView1.ActiveFilterString = ""
                                                    refresh()
                                                End Sub

        Dim GroupSortAdditional As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional")
        GroupSortAdditional.ShowCaptionButton = False
        GroupSortAdditional.AllowTextClipping = False
        Dim additionalGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = GroupSortAdditional
        additionalGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarButtonGroupClear1, BarButtonSortClear1, BarButtonClearAll})


        ''' Grid View
        Dim BarEditFIxedGroup As DevExpress.XtraBars.BarEditItem
        Dim BarFooter As DevExpress.XtraBars.BarEditItem
        Dim BarEditSmoothScroll As DevExpress.XtraBars.BarEditItem

        Dim BarEditItemSwitch17 As New DevExpress.XtraBars.BarEditItem()
        ' Each of the three view switches starts with its EditValue set to True. The check editor
        ' is attached as a repository item, and its EditValueChanged handler reads the bar item's
        ' EditValue.
        BarEditItemSwitch17.EditValue = True
        BarEditItemSwitch17.EditWidth = 110
        BarEditItemSwitch17.Id = startup.RibbonControl1.Manager.GetNewItemId()
        Dim barEdit As DevExpress.XtraBars.BarEditItem = BarEditItemSwitch17
        Dim checkEdit As New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        checkEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        checkEdit.Caption = "Fixed Group Top"
        checkEdit.AllowFocused = False
        barEdit.Edit = checkEdit
        BarEditFIxedGroup = BarEditItemSwitch17
        BarEditFIxedGroup.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarEditFIxedGroup.Edit.EditValueChanged, Sub()
                                                                ' The fixed-groups option is enabled when the bar
                                                                ' item's EditValue reads False and disabled
                                                                ' otherwise. The comparison with an Object value
                                                                ' depends on late binding.
                                                                If BarEditFIxedGroup.EditValue = False Then
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                Else
                                                                    GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                End If
                                                            End Sub

        BarEditItemSwitch17 = New DevExpress.XtraBars.BarEditItem()
        BarEditItemSwitch17.EditValue = True
        BarEditItemSwitch17.EditWidth = 110
        BarEditItemSwitch17.Id = startup.RibbonControl1.Manager.GetNewItemId()
        barEdit = BarEditItemSwitch17
        checkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        checkEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        checkEdit.Caption = "Show Footer"
        checkEdit.AllowFocused = False
        barEdit.Edit = checkEdit
        BarFooter = BarEditItemSwitch17
        BarFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarFooter.Edit.EditValueChanged, Sub()
                                                        ' Uses the same mapping as the fixed-group switch: a
                                                        ' bar value of False turns the grid footer on, and
                                                        ' any other value turns it off.
                                                        If BarFooter.EditValue = False Then
                                                            GridView1.OptionsView.ShowFooter = True
                                                        Else
                                                            GridView1.OptionsView.ShowFooter = False
                                                        End If
                                                    End Sub

        BarEditItemSwitch17 = New DevExpress.XtraBars.BarEditItem()
        BarEditItemSwitch17.EditValue = True
        BarEditItemSwitch17.EditWidth = 110
        BarEditItemSwitch17.Id = startup.RibbonControl1.Manager.GetNewItemId()
        barEdit = BarEditItemSwitch17
        checkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        checkEdit.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        checkEdit.Caption = "Smooth Scrolling"
        checkEdit.AllowFocused = False
        barEdit.Edit = checkEdit

        BarEditSmoothScroll = BarEditItemSwitch17
        BarEditSmoothScroll.Edit.Appearance.BackColor = Color.Transparent
        AddHandler BarEditSmoothScroll.Edit.EditValueChanged, Sub()
                                                                  ' Uses the same mapping again, this time for pixel
                                                                  ' (smooth) scrolling on the grid.
                                                                  If BarEditSmoothScroll.EditValue = False Then
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                  Else
                                                                      GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub

        Dim GroupViewGridView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View")
        GroupViewGridView.ShowCaptionButton = False
        GroupViewGridView.AllowTextClipping = False
        Dim GridViewGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup = GroupViewGridView
        ' Inside the View group, the footer switch comes first, followed by fixed group and smooth
        ' scrolling.
        GridViewGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarFooter, BarEditFIxedGroup, BarEditSmoothScroll})

        ' Sets the order the groups appear in on the page: Action, Refresh, Export To Excel, View,
        ' Additional. A group left out of this array is not shown, even if its buttons were built
        ' above.
        newpage.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {GroupAction, RefreshGroup, ExprtToExcelGroup, GridViewGroup, additionalGroup5})

        'Add the page to the PageCategories collection of the RibbonControl
        startup.RibbonControl1.PageCategories.Add(NewCategory)
        startup.RibbonControl1.SelectedPage = newpage

    End Sub

    ''' <summary>
    ''' Everything below depends on the focused row having an Item_Code cell. Without it the read
    ''' fails and the exception lands in the Catch block below.
    ''' </summary>
    Function Reporting(Mode As Global.LanroVel.Reporting)
        Try
            Dim Item_Code As Integer = 0

            Dim Rpt As XtraReport

            ' The cell value arrives as an Object and is converted to Integer through implicit
            ' conversion. No focused row, or a non-numeric value, ends up in the Catch block
            ' below.
            Item_Code = CType(GridControl1.MainView, GridView).GetFocusedRowCellValue("Item_Code")

            ' An Item_Code of 0 or less skips every mode and just shows a prompt asking the user
            ' to select a row.
            If Item_Code > 0 Then
                WaitStart()

                Select Case Mode
                    Case Global.LanroVel.Reporting.QUICKPRINT
                        Dim RPT1 As New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        ' The wait indicator is stopped before printing starts, so it is not left
                        ' running while the print dialog or preview is open.
                        WaitStop()
                        RPT1.Print()


                    Case Global.LanroVel.Reporting.PRINTSHOW
                        Dim RPT2 As New DevExpress.XtraReports.UI.ReportPrintTool(Rpt)
                        WaitStop()
                        RPT2.ShowPreviewDialog()

                    Case Global.LanroVel.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim attachmentStream = New System.IO.MemoryStream()
                        Rpt.ExportToPdf(attachmentStream)
                        ' Rewinds the stream to its start so that anything reading it afterwards
                        ' gets the whole PDF, not an empty read from the end.
                        attachmentStream.Seek(0, System.IO.SeekOrigin.Begin)

                    Case Global.LanroVel.Reporting.CSV
                        Dim RptType As String = Global.LanroVel.Reporting.CSV.ToString()
                        ' The suggested file name joins the short date string with the mode name,
                        ' for example the date followed by "CSV". SaveFile receives the mode name
                        ' as the file type.
                        Dim Filename As Object = SaveFile(RptType, Now.ToShortDateString & Global.LanroVel.Reporting.CSV.ToString())
                        Rpt.ExportToCsv(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        ' Answering no ends the function here, so the saved file's location is not
                        ' opened. The IMAGE and PDF cases follow the same pattern.
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Exit Function
                        End If
                        ' Starts the saved file's directory as the process, with the file name
                        ' passed as its argument.
                        Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))

                    Case Global.LanroVel.Reporting.IMAGE
                        Dim RptType As String = Global.LanroVel.Reporting.IMAGE.ToString()
                        Dim Filename As Object = SaveFile(RptType, Now.ToShortDateString & Global.LanroVel.Reporting.IMAGE.ToString())
                        Rpt.ExportToImage(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Exit Function
                        End If
                        System.Diagnostics.Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))


                    Case Global.LanroVel.Reporting.PDF
                        Dim RptType As String = Global.LanroVel.Reporting.PDF.ToString()
                        Dim Filename As Object = SaveFile(RptType, Now.ToShortDateString & Global.LanroVel.Reporting.PDF.ToString())
                        Rpt.ExportToPdf(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Not Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Exit Function
                        End If
                        Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))

                    Case Global.LanroVel.Reporting.WEBPAGE
                        Dim RptType As String = Global.LanroVel.Reporting.WEBPAGE.ToString()
                        Dim Filename As Object = SaveFile(RptType, Now.ToShortDateString & Global.LanroVel.Reporting.WEBPAGE.ToString())
                        Rpt.ExportToHtml(Filename)
                        alert(FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        ' The WEBPAGE case tests the answer the other way round from the cases
                        ' above, but the result is the same: the location is opened only on a yes.
                        If Question("Do you want to Open location of just now saved " & Mode.ToString.ToUpper & "?") Then
                            Process.Start(System.IO.Path.GetDirectoryName(Filename), System.IO.Path.GetFileName(Filename))
                        End If

                End Select

            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The wait indicator is stopped before logging, so an exception thrown after WaitStart
            ' does not leave it visible.
            WaitStop()
            Dim Str As String
            Str = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            ' The log entry contains a section label, the full exception text, and the part of the
            ' stack trace from its last "c" character onward. The same logging pattern is used
            ' throughout this class.
            IO.File.AppendAllText(Str, Environment.NewLine & "Purchase Invoice" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    Private Sub ExporttoItem()
        Dim filename As String
        Try
            ' Nothing happens when the grid has no rows: no dialog is shown and no file is
            ' written.
            If GridView1.RowCount > 0 Then
                filename = "ExportToPurchaseItemMatrixRpt"
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToPurchaseItemMatrixRpt"
                ' The default file name adds a timestamp built from day, month and year, then
                ' hours and minutes. There is no separator between the year and the hour, and the
                ' hour uses the 12-hour clock.
                SaveFileDialog1.FileName = "ExportToPurchaseItemMatrixRpt" & System.DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes the grid view in the older .xls format, which matches
                        ' the dialog filter set above.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString)
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString)
                    End If
                End If
            End If
            Exit Sub
        Catch ex As Exception
            ' Unlike the other handlers in this class, an export failure is both shown to the user
            ' and appended to the log.
            MessageBox.Show("Export To Excel failed." & vbCrLf & ex.Message, "Export To Excel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Dim Str As String
            Str = System.Windows.Forms.Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(Str, Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Sub refresh()
        ' The provider prefix tells the DevExpress data source which database provider to use with
        ' the stored connection string. The connection string is set again on every refresh.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        ' Parameters are set by position. Index 0 must be the company parameter and index 1 the
        ' item parameter, in the order the first query declares them.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' The item value comes straight from the cmdItem editor. Whatever is selected there when
        ' refresh runs decides which item's rows are loaded.
        SqlDataSource1.Queries(0).Parameters(1).Value = cmdItem.EditValue

        ' Fill runs the configured query and reloads the data source's result, which is what the
        ' grid shows.
        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The task only defers the work until after Load returns. Invoke marshals everything
            ' back to the UI thread and blocks the task thread until it finishes. The Try here
            ' covers only starting the task; errors thrown inside it are logged by its own Catch.
            Dim TaskLoad = System.Threading.Tasks.Task.Run(Sub()

                                                               Me.Invoke(Sub()
                                                                             Try
                                                                                 ' The item lookup table is filled first for the
                                                                                 ' current company. Then the ribbon page is built,
                                                                                 ' and refresh reads cmdItem, which draws from that
                                                                                 ' lookup.
                                                                                 Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)

                                                                                 CreateOwnPage({"PurchaseItemMatrixReport", "ctrPurchaseMatrixReport"}, Color.FromArgb(146, 200, 152), {"Purchase Item Matrix Report", "pagesforPurchaseMatrixReport"})
                                                                                 refresh()
                                                                             Catch ex As Exception
                                                                                 IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "PURCHASE ITEM MATRIX REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                             Finally
                                                                                 ' StopAnimation runs in Finally, so it stops the
                                                                                 ' loading animation whether the fill, page build and
                                                                                 ' refresh succeed or fail.
                                                                                 StopAnimation()
                                                                             End Try
                                                                         End Sub)

                                                           End Sub)
        Catch ex As Exception
            Dim Str As String
            Str = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(Str, Environment.NewLine & "PURCHASE ITEM MATRIX REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the data source for the currently selected item. A failure is only written to the
    ''' log file with the search label, and no message is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception
            Dim Str As String
            Str = Application.StartupPath & "\\Setting\\log.txt"
            IO.File.AppendAllText(Str, Environment.NewLine & "PURCHASE ITEM MATRIX REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
