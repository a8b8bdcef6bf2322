Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports DevExpress.Charts.Native
Imports DevExpress.Utils
Imports WebSocket4Net
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(129, 24)
        Me.LookUpEdit2.TabIndex = 18
        '
        'Master_CategoryBindingSource
        '
        Me.Master_CategoryBindingSource.DataMember = "Master Category"
        Me.Master_CategoryBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(403, 38)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl19.TabIndex = 16
        Me.LabelControl19.Text = "LayOut"
        '
        'btnClear
        '
        Me.btnClear.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClear.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.btnClear.Appearance.Options.UseBackColor = True
        Me.btnClear.Appearance.Options.UseBorderColor = True
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClear.Location = New System.Drawing.Point(3, 65)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(73, 27)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear Grid"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton14.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton14.Appearance.Options.UseBackColor = True
        Me.SimpleButton14.Appearance.Options.UseBorderColor = True
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Appearance.Options.UseForeColor = True
        Me.SimpleButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton14.Location = New System.Drawing.Point(80, 65)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(73, 27)
        Me.SimpleButton14.TabIndex = 11
        Me.SimpleButton14.Text = "KeyBoard"
        '
        'CmbLayout
        '
        Me.CmbLayout.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbLayout.EditValue = "LayOut1"
        Me.CmbLayout.Location = New System.Drawing.Point(469, 35)
        Me.CmbLayout.Name = "CmbLayout"
        Me.CmbLayout.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbLayout.Properties.Appearance.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbLayout.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbLayout.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbLayout.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbLayout.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbLayout.Properties.Items.AddRange(New Object() {"LayOut1", "LayOut2", "LayOut3", "LayOut4"})
        Me.CmbLayout.Size = New System.Drawing.Size(131, 20)
        Me.CmbLayout.TabIndex = 15
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton13.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton13.Appearance.Options.UseBackColor = True
        Me.SimpleButton13.Appearance.Options.UseBorderColor = True
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton13.Location = New System.Drawing.Point(157, 65)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(73, 27)
        Me.SimpleButton13.TabIndex = 10
        Me.SimpleButton13.Text = "Calculator"
        '
        'CmbOrder
        '
        Me.CmbOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbOrder.EditValue = "None"
        Me.CmbOrder.Location = New System.Drawing.Point(469, 8)
        Me.CmbOrder.Name = "CmbOrder"
        Me.CmbOrder.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOrder.Properties.Appearance.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceDisabled.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceDropDown.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceFocused.Options.UseFont = True
        Me.CmbOrder.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CmbOrder.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.CmbOrder.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CmbOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbOrder.Properties.Items.AddRange(New Object() {"None", "Ascending", "Descending"})
        Me.CmbOrder.Size = New System.Drawing.Size(131, 20)
        Me.CmbOrder.TabIndex = 13
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(403, 11)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(56, 15)
        Me.LabelControl18.TabIndex = 14
        Me.LabelControl18.Text = "Order By"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "View Order"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Report"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Staff Manage"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Receipt"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Daily Cash Counter Report"
        Me.BarButtonItem5.Id = 9
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "DashBorad"
        Me.BarButtonItem6.Id = 12
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseForeColor = True
        Me.LabelControl48.Location = New System.Drawing.Point(228, 6)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl48.TabIndex = 24
        Me.LabelControl48.Text = "Kot No "
        '
        'lblKotNo
        '
        Me.lblKotNo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKotNo.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblKotNo.Appearance.Options.UseFont = True
        Me.lblKotNo.Appearance.Options.UseForeColor = True
        Me.lblKotNo.Location = New System.Drawing.Point(242, 20)
        Me.lblKotNo.Name = "lblKotNo"
        Me.lblKotNo.Size = New System.Drawing.Size(10, 19)
        Me.lblKotNo.TabIndex = 23
        Me.lblKotNo.Text = "0"
        '
        'SaleInvoiceBindingSource
        '
        Me.SaleInvoiceBindingSource.DataMember = "Sale Invoice"
        Me.SaleInvoiceBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'VariantTypeBindingSource
        '
        Me.VariantTypeBindingSource.DataMember = "Variant Type"
        Me.VariantTypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'ParkBindingSource1
        '
        Me.ParkBindingSource1.DataMember = "Park"
        Me.ParkBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Park_ListBindingSource1
        '
        Me.Park_ListBindingSource1.DataMember = "Park_List"
        Me.Park_ListBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Sale_Invoice_Item_ListTableAdapter
        '
        Me.Sale_Invoice_Item_ListTableAdapter.ClearBeforeFill = True
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'Sale_InvoiceTableAdapter
        '
        Me.Sale_InvoiceTableAdapter.ClearBeforeFill = True
        '
        'BrandTableAdapter
        '
        Me.BrandTableAdapter.ClearBeforeFill = True
        '
        'Product_TypeTableAdapter
        '
        Me.Product_TypeTableAdapter.ClearBeforeFill = True
        '
        'TagTableAdapter
        '
        Me.TagTableAdapter.ClearBeforeFill = True
        '
        'Variant_TypeTableAdapter
        '
        Me.Variant_TypeTableAdapter.ClearBeforeFill = True
        '
        'colItem
        '
        Me.colItem.AppearanceCell.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItem.AppearanceCell.Options.UseFont = True
        Me.colItem.AppearanceHeader.BackColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.BorderColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.colItem.AppearanceHeader.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.colItem.AppearanceHeader.ForeColor = System.Drawing.Color.OrangeRed
        Me.colItem.AppearanceHeader.Options.UseBackColor = True
        Me.colItem.AppearanceHeader.Options.UseBorderColor = True
        Me.colItem.AppearanceHeader.Options.UseFont = True
        Me.colItem.AppearanceHeader.Options.UseForeColor = True
        Dim stubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        stubGlyphOptions1.Type = DevExpress.Utils.Drawing.GlyphBackgroundType.Colored
        Me.BehaviorManager1.SetBehaviors(Me.colItem, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraGrid.Views.Grid.BehaviorSource.StubGlyphBehaviorSourceForGridColumn), stubGlyphOptions1, New System.Drawing.Size(32, 32))})
        Me.colItem.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.OptionsColumn.AllowEdit = False
        Me.colItem.OptionsColumn.ReadOnly = True
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        Me.colItem.Width = 69
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.DataSource = Me.ItemBindingSource
        Me.RepositoryItemLookUpEdit3.DisplayMember = "Item Name"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.NullText = "No item available.."
        Me.RepositoryItemLookUpEdit3.ValueMember = "id"
        '
        'ParkTableAdapter
        '
        Me.ParkTableAdapter.ClearBeforeFill = True
        '
        'Park_ListTableAdapter
        '
        Me.Park_ListTableAdapter.ClearBeforeFill = True
        '
        'Item_GroupTableAdapter
        '
        Me.Item_GroupTableAdapter.ClearBeforeFill = True
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.ControlContainer1)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("79c99a21-cb01-4d82-9d77-e15906c00f8e")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(304, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(304, 726)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Location = New System.Drawing.Point(5, 38)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(295, 684)
        Me.ControlContainer1.TabIndex = 0
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton9.Appearance.Options.UseBackColor = True
        Me.SimpleButton9.Appearance.Options.UseBorderColor = True
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton9.Location = New System.Drawing.Point(7, 8)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(56, 27)
        Me.SimpleButton9.TabIndex = 1
        Me.SimpleButton9.Text = "New"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton7.Appearance.Options.UseBackColor = True
        Me.SimpleButton7.Appearance.Options.UseBorderColor = True
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton7.Image = My.Resources.Resources.Delete_32px
        Me.SimpleButton7.Location = New System.Drawing.Point(156, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(37, 27)
        Me.SimpleButton7.TabIndex = 2
        Me.SimpleButton7.Text = " "
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton10.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton10.Appearance.Options.UseBackColor = True
        Me.SimpleButton10.Appearance.Options.UseBorderColor = True
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton10.Image = My.Resources.Resources.horizontal_line
        Me.SimpleButton10.Location = New System.Drawing.Point(119, 3)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(31, 27)
        Me.SimpleButton10.TabIndex = 3
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton11.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton11.Appearance.Options.UseBackColor = True
        Me.SimpleButton11.Appearance.Options.UseBorderColor = True
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton11.Location = New System.Drawing.Point(527, 6)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(127, 27)
        Me.SimpleButton11.TabIndex = 4
        Me.SimpleButton11.Text = "Go to Management"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DropDownButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton1.Appearance.Options.UseBackColor = True
        Me.DropDownButton1.Appearance.Options.UseBorderColor = True
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.Appearance.Options.UseForeColor = True
        Me.DropDownButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton1.DropDownControl = Me.PopupControlContainer1
        Me.DropDownButton1.Location = New System.Drawing.Point(3, 3)
        Me.DropDownButton1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.DropDownButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DropDownButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton1.LookAndFeel.UseWindowsXPTheme = True
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(78, 27)
        Me.DropDownButton1.TabIndex = 5
        Me.DropDownButton1.Text = "Options"
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Controls.Add(Me.SeparatorControl10)
        Me.PopupControlContainer1.Controls.Add(Me.LabelControl4)
        Me.PopupControlContainer1.Controls.Add(Me.RadioGroup1)
        Me.PopupControlContainer1.Location = New System.Drawing.Point(18, 150)
        Me.PopupControlContainer1.Manager = Me.BarManager3
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        Me.PopupControlContainer1.Size = New System.Drawing.Size(220, 204)
        Me.PopupControlContainer1.TabIndex = 40
        Me.PopupControlContainer1.Visible = False
        '
        'SeparatorControl10
        '
        Me.SeparatorControl10.Location = New System.Drawing.Point(85, 10)
        Me.SeparatorControl10.Name = "SeparatorControl10"
        Me.SeparatorControl10.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl10.Size = New System.Drawing.Size(125, 10)
        Me.SeparatorControl10.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "What i print?"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.EditValue = 0
        Me.RadioGroup1.Location = New System.Drawing.Point(15, 28)
        Me.RadioGroup1.MenuManager = Me.BarManager3
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RadioGroup1.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Without GST (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "With GST ( 3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Without GST (Temp 1) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Without GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "WithOut GST(Temp2) (3 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "WithoutSaving GST(2 Inch)"), New DevExpress.XtraEditors.Controls.RadioGroupItem(6, "With Tot Per GST (3 Inch)")})
        Me.RadioGroup1.Size = New System.Drawing.Size(191, 173)
        Me.RadioGroup1.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.SimpleButton27)
        Me.PanelControl3.Controls.Add(Me.SimpleButton17)
        Me.PanelControl3.Controls.Add(Me.LabelControl48)
        Me.PanelControl3.Controls.Add(Me.lblKotNo)
        Me.PanelControl3.Controls.Add(Me.DropDownButton2)
        Me.PanelControl3.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl3.Controls.Add(Me.SimpleButton11)
        Me.PanelControl3.Controls.Add(Me.SimpleButton9)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(855, 40)
        Me.PanelControl3.TabIndex = 4
        '
        'SimpleButton27
        '
        Me.SimpleButton27.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton27.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton27.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton27.Appearance.Options.UseBackColor = True
        Me.SimpleButton27.Appearance.Options.UseBorderColor = True
        Me.SimpleButton27.Appearance.Options.UseFont = True
        Me.SimpleButton27.Appearance.Options.UseForeColor = True
        Me.SimpleButton27.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton27.Location = New System.Drawing.Point(387, 7)
        Me.SimpleButton27.Name = "SimpleButton27"
        Me.SimpleButton27.Size = New System.Drawing.Size(81, 27)
        Me.SimpleButton27.TabIndex = 25
        Me.SimpleButton27.Text = "DashBorad"
        Me.SimpleButton27.Visible = False
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton17.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton17.Appearance.Options.UseBackColor = True
        Me.SimpleButton17.Appearance.Options.UseBorderColor = True
        Me.SimpleButton17.Appearance.Options.UseFont = True
        Me.SimpleButton17.Appearance.Options.UseForeColor = True
        Me.SimpleButton17.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton17.Location = New System.Drawing.Point(141, 8)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(81, 27)
        Me.SimpleButton17.TabIndex = 23
        Me.SimpleButton17.Text = "View Order"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DropDownButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseBorderColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.Appearance.Options.UseForeColor = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.DropDownButton2.DropDownControl = Me.PopupMenu1
        Me.DropDownButton2.Location = New System.Drawing.Point(67, 8)
        Me.DropDownButton2.MenuManager = Me.BarManager3
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(70, 27)
        Me.DropDownButton2.TabIndex = 14
        Me.DropDownButton2.Text = "Button"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem6)})
        Me.PopupMenu1.Manager = Me.BarManager3
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.DropDownButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton20)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton10)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton7)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(657, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(196, 39)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton20.Appearance.Options.UseBackColor = True
        Me.SimpleButton20.Appearance.Options.UseBorderColor = True
        Me.SimpleButton20.Appearance.Options.UseFont = True
        Me.SimpleButton20.Appearance.Options.UseForeColor = True
        Me.SimpleButton20.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton20.Image = My.Resources.Resources.push_pin__1_
        Me.SimpleButton20.Location = New System.Drawing.Point(87, 3)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(26, 27)
        Me.SimpleButton20.TabIndex = 16
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblQty)
        Me.PanelControl1.Controls.Add(Me.LabelControl54)
        Me.PanelControl1.Controls.Add(Me.LabelControl55)
        Me.PanelControl1.Controls.Add(Me.LabelControl51)
        Me.PanelControl1.Controls.Add(Me.CmbType)
        Me.PanelControl1.Controls.Add(Me.SimpleButton26)
        Me.PanelControl1.Controls.Add(Me.SimpleButton25)
        Me.PanelControl1.Controls.Add(Me.CmbOrderType)
        Me.PanelControl1.Controls.Add(Me.ChkQuickCust)
        Me.PanelControl1.Controls.Add(Me.CmbCaptain)
        Me.PanelControl1.Controls.Add(Me.LabelControl50)
        Me.PanelControl1.Controls.Add(Me.CmbWaiter)
        Me.PanelControl1.Controls.Add(Me.LabelControl49)
        Me.PanelControl1.Controls.Add(Me.LabelControl47)
        Me.PanelControl1.Controls.Add(Me.cmdTable)
        Me.PanelControl1.Controls.Add(Me.LabelControl46)
        Me.PanelControl1.Controls.Add(Me.cmbSales)
        Me.PanelControl1.Controls.Add(Me.LabelControl45)
        Me.PanelControl1.Controls.Add(Me.PopupControlContainer1)
        Me.PanelControl1.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.PictureEdit4)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl9)
        Me.PanelControl1.Controls.Add(Me.GridLookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.PictureEdit1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl8)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 40)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(855, 603)
        Me.PanelControl1.TabIndex = 35
        '
        'lblQty
        '
        Me.lblQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQty.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQty.Location = New System.Drawing.Point(770, 358)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblQty.Size = New System.Drawing.Size(75, 21)
        Me.lblQty.TabIndex = 72
        Me.lblQty.Text = "0              "
        '
        'LabelControl54
        '
        Me.LabelControl54.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Location = New System.Drawing.Point(831, 359)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(0, 21)
        Me.LabelControl54.TabIndex = 71
        '
        'LabelControl55
        '
        Me.LabelControl55.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Location = New System.Drawing.Point(739, 358)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(27, 21)
        Me.LabelControl55.TabIndex = 70
        Me.LabelControl55.Text = "Qty"
        '
        'LabelControl51
        '
        Me.LabelControl51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Location = New System.Drawing.Point(19, 394)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(68, 17)
        Me.LabelControl51.TabIndex = 69
        Me.LabelControl51.Text = "Table Type"
        '
        'CmbType
        '
        Me.CmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CmbType.Enabled = False
        Me.CmbType.Location = New System.Drawing.Point(124, 390)
        Me.CmbType.Name = "CmbType"
        Me.CmbType.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CmbType.Properties.Appearance.Options.UseFont = True
    End Sub
End Class
