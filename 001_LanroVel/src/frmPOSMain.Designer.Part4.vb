Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.GridLookUpEdit4.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit4.Properties.NullText = "Tag..."
        Me.GridLookUpEdit4.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit4.Properties.ValueMember = "id"
        Me.GridLookUpEdit4.Properties.View = Me.GridView2
        Me.GridLookUpEdit4.Size = New System.Drawing.Size(92, 26)
        Me.GridLookUpEdit4.TabIndex = 18
        Me.TagBindingSource.DataMember = "Tag"
        Me.TagBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName2})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.colName2.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName2.AppearanceCell.Options.UseFont = True
        Me.colName2.FieldName = "Name"
        Me.colName2.Name = "colName2"
        Me.colName2.Visible = True
        Me.colName2.VisibleIndex = 0
        Me.GridLookUpEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit2.Location = New System.Drawing.Point(391, 5)
        Me.GridLookUpEdit2.Name = "GridLookUpEdit2"
        Me.GridLookUpEdit2.Properties.AllowFocused = False
        Me.GridLookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.GridLookUpEdit2.Properties.ContextImage = My.Resources.Resources.Star_Filled_16px
        Me.GridLookUpEdit2.Properties.DataSource = Me.BrandBindingSource
        Me.GridLookUpEdit2.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit2.Properties.NullText = "Brand..."
        Me.GridLookUpEdit2.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit2.Properties.ValueMember = "id"
        Me.GridLookUpEdit2.Properties.View = Me.GridLookUpEdit2View
        Me.GridLookUpEdit2.Size = New System.Drawing.Size(106, 26)
        Me.GridLookUpEdit2.TabIndex = 17
        Me.BrandBindingSource.DataMember = "Brand"
        Me.BrandBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.GridLookUpEdit2View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName1, Me.colid3})
        Me.GridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit2View.Name = "GridLookUpEdit2View"
        Me.GridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit2View.OptionsView.ShowColumnHeaders = False
        Me.GridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        Me.colName1.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName1.AppearanceCell.Options.UseFont = True
        Me.colName1.FieldName = "Name"
        Me.colName1.Name = "colName1"
        Me.colName1.Visible = True
        Me.colName1.VisibleIndex = 0
        Me.colid3.FieldName = "id"
        Me.colid3.Name = "colid3"
        Me.GridLookUpEdit3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit3.Location = New System.Drawing.Point(10, 5)
        Me.GridLookUpEdit3.Name = "GridLookUpEdit3"
        Me.GridLookUpEdit3.Properties.AllowFocused = False
        Me.GridLookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.GridLookUpEdit3.Properties.ContextImage = My.Resources.Resources.Hierarchy_16px
        Me.GridLookUpEdit3.Properties.DataSource = Me.ProductTypeBindingSource
        Me.GridLookUpEdit3.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit3.Properties.NullText = "Category..."
        Me.GridLookUpEdit3.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit3.Properties.ValueMember = "id"
        Me.GridLookUpEdit3.Properties.View = Me.GridView1
        Me.GridLookUpEdit3.Size = New System.Drawing.Size(374, 26)
        Me.GridLookUpEdit3.TabIndex = 16
        Me.ProductTypeBindingSource.DataMember = "Product Type"
        Me.ProductTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.colid2})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.colName.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName.AppearanceCell.Options.UseFont = True
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colid2.FieldName = "id"
        Me.colid2.Name = "colid2"
        Me.SeparatorControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl13.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl13.Location = New System.Drawing.Point(5, 29)
        Me.SeparatorControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl13.Name = "SeparatorControl13"
        Me.SeparatorControl13.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl13.Size = New System.Drawing.Size(595, 6)
        Me.SeparatorControl13.TabIndex = 15
        Me.GridLookUpEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit7.Location = New System.Drawing.Point(775, 5)
        Me.GridLookUpEdit7.Name = "GridLookUpEdit7"
        Me.GridLookUpEdit7.Properties.AllowFocused = False
        Me.GridLookUpEdit7.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit7.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.GridLookUpEdit7.Properties.ContextImage = My.Resources.Resources.Tag_Window_16px
        Me.GridLookUpEdit7.Properties.DataSource = Me.TagBindingSource
        Me.GridLookUpEdit7.Properties.DisplayMember = "Name"
        Me.GridLookUpEdit7.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit7.Properties.NullText = "Tag..."
        Me.GridLookUpEdit7.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit7.Properties.ValueMember = "id"
        Me.GridLookUpEdit7.Properties.View = Me.GridView8
        Me.GridLookUpEdit7.Size = New System.Drawing.Size(104, 26)
        Me.GridLookUpEdit7.TabIndex = 6
        Me.GridView8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16})
        Me.GridView8.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView8.OptionsView.ShowColumnHeaders = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        Me.GridColumn16.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceCell.Options.UseFont = True
        Me.GridColumn16.FieldName = "Name"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        Me.PanelControl14.Controls.Add(Me.GridControl5)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl14.Location = New System.Drawing.Point(2, 298)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(608, 220)
        Me.PanelControl14.TabIndex = 2
        Me.GridControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.GridControl5.DataSource = Me.ItemGroupBindingSource
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(2, 2)
        Me.GridControl5.MainView = Me.TileView2
        Me.GridControl5.MenuManager = Me.BarManager3
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(604, 216)
        Me.GridControl5.TabIndex = 1
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView2})
        Me.ItemGroupBindingSource.DataMember = "Item Group"
        Me.ItemGroupBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        Me.TileView2.Appearance.ItemNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileView2.Appearance.ItemNormal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileView2.Appearance.ItemNormal.ForeColor = System.Drawing.Color.Green
        Me.TileView2.Appearance.ItemNormal.Options.UseBackColor = True
        Me.TileView2.Appearance.ItemNormal.Options.UseFont = True
        Me.TileView2.Appearance.ItemNormal.Options.UseForeColor = True
        Me.TileView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.TileView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid4, Me.colGroupName, Me.colCompanyCode2})
        Me.TileView2.GridControl = Me.GridControl5
        Me.TileView2.Name = "TileView2"
        Me.TileView2.OptionsTiles.AllowItemHover = True
        Me.TileView2.OptionsTiles.HighlightFocusedTileOnGridLoad = True
        Me.TileView2.OptionsTiles.ItemSize = New System.Drawing.Size(120, 50)
        Me.TileView2.OptionsTiles.Padding = New System.Windows.Forms.Padding(10, -50, 10, 10)
        Me.TileView2.OptionsTiles.RowCount = 4
        Me.TileView2.OptionsTiles.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileView2.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.TileView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        TileViewItemElement2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Hovered.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileViewItemElement2.Appearance.Normal.Options.UseFont = True
        TileViewItemElement2.Appearance.Normal.Options.UseTextOptions = True
        TileViewItemElement2.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TileViewItemElement2.Appearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Pressed.Options.UseFont = True
        TileViewItemElement2.Appearance.Selected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        TileViewItemElement2.Appearance.Selected.Options.UseFont = True
        TileViewItemElement2.Column = Me.colGroupName
        TileViewItemElement2.Text = "colGroupName"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Me.TileView2.TileTemplate.Add(TileViewItemElement2)
        Me.colid4.FieldName = "id"
        Me.colid4.Name = "colid4"
        Me.colCompanyCode2.FieldName = "Company Code"
        Me.colCompanyCode2.Name = "colCompanyCode2"
        Me.PanelControl17.Controls.Add(Me.TextEdit1)
        Me.PanelControl17.Controls.Add(Me.PictureEdit3)
        Me.PanelControl17.Controls.Add(Me.PictureEdit7)
        Me.PanelControl17.Controls.Add(Me.SeparatorControl15)
        Me.PanelControl17.Controls.Add(Me.GridLookUpEdit5)
        Me.PanelControl17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl17.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl17.Name = "PanelControl17"
        Me.PanelControl17.Size = New System.Drawing.Size(608, 45)
        Me.PanelControl17.TabIndex = 0
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.Location = New System.Drawing.Point(469, 8)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit1.Properties.NullText = "Search..."
        Me.TextEdit1.Size = New System.Drawing.Size(132, 26)
        Me.TextEdit1.TabIndex = 24
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit3.EditValue = resources.GetObject("PictureEdit3.EditValue")
        Me.PictureEdit3.Location = New System.Drawing.Point(439, 4)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit3.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit3.Size = New System.Drawing.Size(32, 33)
        Me.PictureEdit3.TabIndex = 23
        Me.PictureEdit7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit7.EditValue = My.Resources.Resources.Gift_32px
        Me.PictureEdit7.Location = New System.Drawing.Point(9, 6)
        Me.PictureEdit7.Name = "PictureEdit7"
        Me.PictureEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit7.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit7.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit7.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit7.Size = New System.Drawing.Size(32, 31)
        Me.PictureEdit7.TabIndex = 22
        Me.SeparatorControl15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl15.LineColor = System.Drawing.Color.OrangeRed
        Me.SeparatorControl15.Location = New System.Drawing.Point(9, 34)
        Me.SeparatorControl15.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SeparatorControl15.Name = "SeparatorControl15"
        Me.SeparatorControl15.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl15.Size = New System.Drawing.Size(598, 11)
        Me.SeparatorControl15.TabIndex = 21
        Me.GridLookUpEdit5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridLookUpEdit5.EditValue = ""
        Me.GridLookUpEdit5.Location = New System.Drawing.Point(40, 8)
        Me.GridLookUpEdit5.Name = "GridLookUpEdit5"
        Me.GridLookUpEdit5.Properties.AllowFocused = False
        Me.GridLookUpEdit5.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLookUpEdit5.Properties.Appearance.Options.UseFont = True
        Me.GridLookUpEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridLookUpEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.GridLookUpEdit5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridLookUpEdit5.Properties.NullText = "Offer..."
        Me.GridLookUpEdit5.Properties.ShowPopupShadow = False
        Me.GridLookUpEdit5.Properties.View = Me.GridView10
        Me.GridLookUpEdit5.Size = New System.Drawing.Size(392, 26)
        Me.GridLookUpEdit5.TabIndex = 20
        Me.GridView10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView10.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView10.OptionsView.ShowColumnHeaders = False
        Me.GridView10.OptionsView.ShowGroupPanel = False
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.ChkKotPrint)
        Me.PanelControl13.Controls.Add(Me.SimpleButton24)
        Me.PanelControl13.Controls.Add(Me.SimpleButton22)
        Me.PanelControl13.Controls.Add(Me.SimpleButton8)
        Me.PanelControl13.Controls.Add(Me.DropDownButton3)
        Me.PanelControl13.Controls.Add(Me.BtnDayEndProcess)
        Me.PanelControl13.Controls.Add(Me.CheckEdit1)
        Me.PanelControl13.Controls.Add(Me.DropDownButton4)
        Me.PanelControl13.Controls.Add(Me.btnShortCut)
        Me.PanelControl13.Controls.Add(Me.lblCounter)
        Me.PanelControl13.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl13.Controls.Add(Me.LabelControl19)
        Me.PanelControl13.Controls.Add(Me.btnClear)
        Me.PanelControl13.Controls.Add(Me.SimpleButton14)
        Me.PanelControl13.Controls.Add(Me.CmbLayout)
        Me.PanelControl13.Controls.Add(Me.SimpleButton13)
        Me.PanelControl13.Controls.Add(Me.CmbOrder)
        Me.PanelControl13.Controls.Add(Me.LabelControl18)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(2, 518)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(608, 96)
        Me.PanelControl13.TabIndex = 3
        Me.ChkKotPrint.EditValue = True
        Me.ChkKotPrint.Location = New System.Drawing.Point(386, 69)
        Me.ChkKotPrint.MenuManager = Me.BarManager3
        Me.ChkKotPrint.Name = "ChkKotPrint"
        Me.ChkKotPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkKotPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkKotPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkKotPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkKotPrint.Properties.Caption = "Is Kot Print ?"
        Me.ChkKotPrint.Size = New System.Drawing.Size(113, 20)
        Me.ChkKotPrint.TabIndex = 25
        Me.SimpleButton24.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton24.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton24.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton24.Appearance.Options.UseBackColor = True
        Me.SimpleButton24.Appearance.Options.UseBorderColor = True
        Me.SimpleButton24.Appearance.Options.UseFont = True
        Me.SimpleButton24.Appearance.Options.UseForeColor = True
        Me.SimpleButton24.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton24.Location = New System.Drawing.Point(273, 5)
        Me.SimpleButton24.Name = "SimpleButton24"
        Me.SimpleButton24.Size = New System.Drawing.Size(107, 27)
        Me.SimpleButton24.TabIndex = 24
        Me.SimpleButton24.Text = "Reset Kot No"
        Me.SimpleButton22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton22.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Options.UseBackColor = True
        Me.SimpleButton22.Appearance.Options.UseBorderColor = True
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Appearance.Options.UseForeColor = True
        Me.SimpleButton22.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton22.Location = New System.Drawing.Point(333, 35)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(47, 27)
        Me.SimpleButton22.TabIndex = 23
        Me.SimpleButton22.Text = "Table"
        Me.SimpleButton8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton8.Appearance.Options.UseBackColor = True
        Me.SimpleButton8.Appearance.Options.UseBorderColor = True
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton8.Location = New System.Drawing.Point(200, 35)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(130, 27)
        Me.SimpleButton8.TabIndex = 22
        Me.SimpleButton8.Text = "Last Billing Record"
        Me.DropDownButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DropDownButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton3.Appearance.Options.UseBackColor = True
        Me.DropDownButton3.Appearance.Options.UseBorderColor = True
        Me.DropDownButton3.Appearance.Options.UseFont = True
        Me.DropDownButton3.Appearance.Options.UseForeColor = True
        Me.DropDownButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton3.DropDownControl = Me.PopupMenu2
        Me.DropDownButton3.Location = New System.Drawing.Point(313, 64)
        Me.DropDownButton3.MenuManager = Me.BarManager3
        Me.DropDownButton3.Name = "DropDownButton3"
        Me.DropDownButton3.Size = New System.Drawing.Size(67, 27)
        Me.DropDownButton3.TabIndex = 15
        Me.DropDownButton3.Text = "Alert"
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingSms), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCurrentEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.btnClosingEmail)})
        Me.PopupMenu2.Manager = Me.BarManager3
        Me.PopupMenu2.Name = "PopupMenu2"
        Me.btnCurrentSms.Caption = "Currnet Blanace SMS"
        Me.btnCurrentSms.Id = 4
        Me.btnCurrentSms.Name = "btnCurrentSms"
        Me.btnClosingSms.Caption = "Colsing Balance SMS"
        Me.btnClosingSms.Id = 5
        Me.btnClosingSms.Name = "btnClosingSms"
        Me.btnCurrentEmail.Caption = "Currnet Blanace E-Mail"
        Me.btnCurrentEmail.Id = 7
        Me.btnCurrentEmail.Name = "btnCurrentEmail"
        Me.btnClosingEmail.Caption = "Colsing Balance E-Mail"
        Me.btnClosingEmail.Id = 8
        Me.btnClosingEmail.Name = "btnClosingEmail"
        Me.BtnDayEndProcess.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.BtnDayEndProcess.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.BtnDayEndProcess.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDayEndProcess.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.BtnDayEndProcess.Appearance.Options.UseBackColor = True
        Me.BtnDayEndProcess.Appearance.Options.UseBorderColor = True
        Me.BtnDayEndProcess.Appearance.Options.UseFont = True
        Me.BtnDayEndProcess.Appearance.Options.UseForeColor = True
        Me.BtnDayEndProcess.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.BtnDayEndProcess.Location = New System.Drawing.Point(87, 35)
        Me.BtnDayEndProcess.Name = "BtnDayEndProcess"
        Me.BtnDayEndProcess.Size = New System.Drawing.Size(110, 27)
        Me.BtnDayEndProcess.TabIndex = 20
        Me.BtnDayEndProcess.Text = "Day End Process"
        Me.CheckEdit1.Location = New System.Drawing.Point(141, 10)
        Me.CheckEdit1.MenuManager = Me.BarManager3
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "Is Price?"
        Me.CheckEdit1.Size = New System.Drawing.Size(83, 20)
        Me.CheckEdit1.TabIndex = 19
        Me.DropDownButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DropDownButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton4.Appearance.Options.UseBackColor = True
        Me.DropDownButton4.Appearance.Options.UseBorderColor = True
        Me.DropDownButton4.Appearance.Options.UseFont = True
        Me.DropDownButton4.Appearance.Options.UseForeColor = True
        Me.DropDownButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton4.DropDownControl = Me.PopupMenu3
        Me.DropDownButton4.Location = New System.Drawing.Point(3, 35)
        Me.DropDownButton4.MenuManager = Me.BarManager3
        Me.DropDownButton4.Name = "DropDownButton4"
        Me.DropDownButton4.Size = New System.Drawing.Size(82, 27)
        Me.DropDownButton4.TabIndex = 21
        Me.DropDownButton4.Text = "Balance"
        Me.PopupMenu3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnTodaySales), New DevExpress.XtraBars.LinkPersistInfo(Me.btnCashCounter)})
        Me.PopupMenu3.Manager = Me.BarManager3
        Me.PopupMenu3.Name = "PopupMenu3"
        Me.btnTodaySales.Caption = "Today Sales Rs."
        Me.btnTodaySales.Id = 10
        Me.btnTodaySales.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTodaySales.ItemAppearance.Normal.Options.UseFont = True
        Me.btnTodaySales.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTodaySales.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnTodaySales.Name = "btnTodaySales"
        Me.btnCashCounter.Caption = "Cash Counter Rs."
        Me.btnCashCounter.Id = 11
        Me.btnCashCounter.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Disabled.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Hovered.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Normal.Options.UseFont = True
        Me.btnCashCounter.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCashCounter.ItemAppearance.Pressed.Options.UseFont = True
        Me.btnCashCounter.Name = "btnCashCounter"
        Me.btnShortCut.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnShortCut.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnShortCut.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShortCut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnShortCut.Appearance.Options.UseBackColor = True
        Me.btnShortCut.Appearance.Options.UseBorderColor = True
        Me.btnShortCut.Appearance.Options.UseFont = True
        Me.btnShortCut.Appearance.Options.UseForeColor = True
        Me.btnShortCut.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnShortCut.Location = New System.Drawing.Point(234, 65)
        Me.btnShortCut.Name = "btnShortCut"
        Me.btnShortCut.Size = New System.Drawing.Size(73, 27)
        Me.btnShortCut.TabIndex = 17
        Me.btnShortCut.Text = "Shortcut"
        Me.lblCounter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblCounter.Appearance.Options.UseFont = True
        Me.lblCounter.Appearance.Options.UseForeColor = True
        Me.lblCounter.Location = New System.Drawing.Point(521, 67)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(0, 19)
        Me.lblCounter.TabIndex = 10
        Me.LookUpEdit2.Location = New System.Drawing.Point(6, 6)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 36, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.[Far]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Master Category", "Master Category", 119, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Company Code", "Company Code", 112, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.[Far])})
        Me.LookUpEdit2.Properties.DataSource = Me.Master_CategoryBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Master Category"
        Me.LookUpEdit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LookUpEdit2.Properties.NullText = "Select Category"
        Me.LookUpEdit2.Properties.ShowPopupShadow = False

    End Sub

End Class
