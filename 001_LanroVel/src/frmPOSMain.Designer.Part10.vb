Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(144, 78)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl29.TabIndex = 9
        Me.LabelControl29.Text = "F4"
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(144, 58)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl30.TabIndex = 8
        Me.LabelControl30.Text = "F3"
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(144, 38)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl31.TabIndex = 7
        Me.LabelControl31.Text = "F2"
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(144, 18)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl32.TabIndex = 6
        Me.LabelControl32.Text = "F1"
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(19, 118)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Staff Manage"
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(19, 98)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl25.TabIndex = 4
        Me.LabelControl25.Text = "Report"
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(19, 78)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl24.TabIndex = 3
        Me.LabelControl24.Text = "Park Invoice"
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(19, 58)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl23.TabIndex = 2
        Me.LabelControl23.Text = "Park"
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(19, 38)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl22.TabIndex = 1
        Me.LabelControl22.Text = "BarCode Focus"
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(19, 18)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "Take Order"
        '
        'Master_CategoryTableAdapter
        '
        Me.Master_CategoryTableAdapter.ClearBeforeFill = True
        '
        'SalesMan_MasterTableAdapter
        '
        Me.SalesMan_MasterTableAdapter.ClearBeforeFill = True
        '
        'Table_MasterTableAdapter
        '
        Me.Table_MasterTableAdapter.ClearBeforeFill = True
        '
        'Order_TypeTableAdapter
        '
        Me.Order_TypeTableAdapter.ClearBeforeFill = True
        '
        'Captain_MasterTableAdapter
        '
        Me.Captain_MasterTableAdapter.ClearBeforeFill = True
        '
        'Waiter_MasterTableAdapter
        '
        Me.Waiter_MasterTableAdapter.ClearBeforeFill = True
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.Name = "SqlDataSource1"
        '
        'PnlTableType
        '
        Me.PnlTableType.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlTableType.Controls.Add(Me.PanelControl7)
        Me.PnlTableType.Controls.Add(Me.lblOldType)
        Me.PnlTableType.Controls.Add(Me.LabelControl52)
        Me.PnlTableType.Controls.Add(Me.ComboBoxEdit3)
        Me.PnlTableType.Controls.Add(Me.SimpleButton31)
        Me.PnlTableType.Location = New System.Drawing.Point(266, 148)
        Me.PnlTableType.Name = "PnlTableType"
        Me.PnlTableType.Size = New System.Drawing.Size(358, 141)
        Me.PnlTableType.TabIndex = 49
        Me.PnlTableType.Visible = False
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.LabelControl53)
        Me.PanelControl7.Controls.Add(Me.SimpleButton30)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(354, 29)
        Me.PanelControl7.TabIndex = 73
        '
        'LabelControl53
        '
        Me.LabelControl53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(8, 5)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(96, 17)
        Me.LabelControl53.TabIndex = 72
        Me.LabelControl53.Text = "Edit Table Type"
        '
        'SimpleButton30
        '
        Me.SimpleButton30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton30.Appearance.Options.UseFont = True
        Me.SimpleButton30.Image = My.Resources.Resources.Delete
        Me.SimpleButton30.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.SimpleButton30.Location = New System.Drawing.Point(320, 3)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(31, 22)
        Me.SimpleButton30.TabIndex = 8
        '
        'lblOldType
        '
        Me.lblOldType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOldType.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldType.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOldType.Appearance.Options.UseFont = True
        Me.lblOldType.Appearance.Options.UseForeColor = True
        Me.lblOldType.Location = New System.Drawing.Point(126, 37)
        Me.lblOldType.Name = "lblOldType"
        Me.lblOldType.Size = New System.Drawing.Size(5, 17)
        Me.lblOldType.TabIndex = 72
        Me.lblOldType.Text = "-"
        '
        'LabelControl52
        '
        Me.LabelControl52.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.Location = New System.Drawing.Point(46, 63)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(68, 17)
        Me.LabelControl52.TabIndex = 71
        Me.LabelControl52.Text = "Table Type"
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(123, 61)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEdit3.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEdit3.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEdit3.Properties.AppearanceFocused.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxEdit3.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.ComboBoxEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Properties.Items.AddRange(New Object() {"Blank Table", "Running Table", "Printed Table", "Paid Table"})
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(150, 24)
        Me.ComboBoxEdit3.TabIndex = 70
        '
        'SimpleButton31
        '
        Me.SimpleButton31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton31.Appearance.Options.UseFont = True
        Me.SimpleButton31.Location = New System.Drawing.Point(188, 100)
        Me.SimpleButton31.Name = "SimpleButton31"
        Me.SimpleButton31.Size = New System.Drawing.Size(59, 29)
        Me.SimpleButton31.TabIndex = 9
        Me.SimpleButton31.Text = "OK"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        '
        'frmPOSMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PnlViewOrder)
        Me.Controls.Add(Me.PnlTableType)
        Me.Controls.Add(Me.PnlPaymentOption)
        Me.Controls.Add(Me.PnlStaffManage)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.PnlShortcut)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmPOSMain"
        Me.Size = New System.Drawing.Size(1475, 643)
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GridLookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        CType(Me.ChkKotPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer1.ResumeLayout(False)
        Me.PopupControlContainer1.PerformLayout()
        CType(Me.SeparatorControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbOrderType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQuickCust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCaptain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbWaiter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Waiter_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdTable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSalesMan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepbtnRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.ChkISPaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDuplicatePrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkNoPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Captain_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_TypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlViewOrder.ResumeLayout(False)
        Me.PnlViewOrder.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptbtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlPaymentOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPaymentOption.ResumeLayout(False)
        Me.PnlPaymentOption.PerformLayout()
        Me.PnlDetail.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.CmbWallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.txtTraID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlStaffManage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlStaffManage.ResumeLayout(False)
        Me.PnlStaffManage.PerformLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlShortcut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlShortcut.ResumeLayout(False)
        Me.PnlShortcut.PerformLayout()
        CType(Me.BehaviorManager2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlTableType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTableType.ResumeLayout(False)
        Me.PnlTableType.PerformLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
