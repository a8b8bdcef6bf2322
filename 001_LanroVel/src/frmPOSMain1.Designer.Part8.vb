Partial Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()


        'LabelControl43


        LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl43.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl43.Appearance.Options.UseFont = True
        LabelControl43.Appearance.Options.UseForeColor = True
        LabelControl43.Location = New System.Drawing.Point(236, 38)
        LabelControl43.Name = "LabelControl43"
        LabelControl43.Size = New System.Drawing.Size(22, 14)
        LabelControl43.TabIndex = 19
        LabelControl43.Text = "F10"
        'LabelControl44

        LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl44.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl44.Appearance.Options.UseFont = True
        LabelControl44.Appearance.Options.UseForeColor = True
        LabelControl44.Location = New System.Drawing.Point(236, 18)
        LabelControl44.Name = "LabelControl44"
        LabelControl44.Size = New System.Drawing.Size(14, 14)
        LabelControl44.TabIndex = 18
        LabelControl44.Text = "F9"
        'LabelControl33 

        LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl33.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl33.Appearance.Options.UseFont = True
        LabelControl33.Appearance.Options.UseForeColor = True
        LabelControl33.Location = New System.Drawing.Point(175, 38)
        LabelControl33.Name = "LabelControl33"
        LabelControl33.Size = New System.Drawing.Size(54, 14)
        LabelControl33.TabIndex = 17
        LabelControl33.Text = "Discount"
        'LabelControl34

        LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl34.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl34.Appearance.Options.UseFont = True
        LabelControl34.Appearance.Options.UseForeColor = True
        LabelControl34.Location = New System.Drawing.Point(175, 18)
        LabelControl34.Name = "LabelControl34"
        LabelControl34.Size = New System.Drawing.Size(38, 14)
        LabelControl34.TabIndex = 16
        LabelControl34.Text = "Visible"
        'LabelControl35

        LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl35.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl35.Appearance.Options.UseFont = True
        LabelControl35.Appearance.Options.UseForeColor = True
        LabelControl35.Location = New System.Drawing.Point(144, 158)
        LabelControl35.Name = "LabelControl35"
        LabelControl35.Size = New System.Drawing.Size(14, 14)
        LabelControl35.TabIndex = 15
        LabelControl35.Text = "F8"
        'LabelControl36

        LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl36.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl36.Appearance.Options.UseFont = True
        LabelControl36.Appearance.Options.UseForeColor = True
        LabelControl36.Location = New System.Drawing.Point(144, 138)
        LabelControl36.Name = "LabelControl36"
        LabelControl36.Size = New System.Drawing.Size(14, 14)
        LabelControl36.TabIndex = 14
        LabelControl36.Text = "F7"
        'LabelControl37

        LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl37.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl37.Appearance.Options.UseFont = True
        LabelControl37.Appearance.Options.UseForeColor = True
        LabelControl37.Location = New System.Drawing.Point(19, 158)
        LabelControl37.Name = "LabelControl37"
        LabelControl37.Size = New System.Drawing.Size(119, 14)
        LabelControl37.TabIndex = 13
        LabelControl37.Text = "Go To Management"
        'LabelControl38

        LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl38.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl38.Appearance.Options.UseFont = True
        LabelControl38.Appearance.Options.UseForeColor = True
        LabelControl38.Location = New System.Drawing.Point(19, 138)
        LabelControl38.Name = "LabelControl38"
        LabelControl38.Size = New System.Drawing.Size(46, 14)
        LabelControl38.TabIndex = 12
        LabelControl38.Text = "Receipt"
        'LabelControl27

        LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl27.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl27.Appearance.Options.UseFont = True
        LabelControl27.Appearance.Options.UseForeColor = True
        LabelControl27.Location = New System.Drawing.Point(144, 118)
        LabelControl27.Name = "LabelControl27"
        LabelControl27.Size = New System.Drawing.Size(14, 14)
        LabelControl27.TabIndex = 11
        LabelControl27.Text = "F6"
        'LabelControl28

        LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl28.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl28.Appearance.Options.UseFont = True
        LabelControl28.Appearance.Options.UseForeColor = True
        LabelControl28.Location = New System.Drawing.Point(144, 98)
        LabelControl28.Name = "LabelControl28"
        LabelControl28.Size = New System.Drawing.Size(14, 14)
        LabelControl28.TabIndex = 10
        LabelControl28.Text = "F5"
        'LabelControl29

        LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl29.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl29.Appearance.Options.UseFont = True
        LabelControl29.Appearance.Options.UseForeColor = True
        LabelControl29.Location = New System.Drawing.Point(144, 78)
        LabelControl29.Name = "LabelControl29"
        LabelControl29.Size = New System.Drawing.Size(14, 14)
        LabelControl29.TabIndex = 9
        LabelControl29.Text = "F4"
        'LabelControl30

        LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl30.Appearance.Options.UseFont = True
        LabelControl30.Appearance.Options.UseForeColor = True
        LabelControl30.Location = New System.Drawing.Point(144, 58)
        LabelControl30.Name = "LabelControl30"
        LabelControl30.Size = New System.Drawing.Size(14, 14)
        LabelControl30.TabIndex = 8
        LabelControl30.Text = "F3"
        'LabelControl31

        LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl31.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl31.Appearance.Options.UseFont = True
        LabelControl31.Appearance.Options.UseForeColor = True
        LabelControl31.Location = New System.Drawing.Point(144, 38)
        LabelControl31.Name = "LabelControl31"
        LabelControl31.Size = New System.Drawing.Size(14, 14)
        LabelControl31.TabIndex = 7
        LabelControl31.Text = "F2"
        'LabelControl32

        LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl32.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl32.Appearance.Options.UseFont = True
        LabelControl32.Appearance.Options.UseForeColor = True
        LabelControl32.Location = New System.Drawing.Point(144, 18)
        LabelControl32.Name = "LabelControl32"
        LabelControl32.Size = New System.Drawing.Size(14, 14)
        LabelControl32.TabIndex = 6
        LabelControl32.Text = "F1"
        '
        'LabelControl26
        '
        LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl26.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl26.Appearance.Options.UseFont = True
        LabelControl26.Appearance.Options.UseForeColor = True
        LabelControl26.Location = New System.Drawing.Point(19, 118)
        LabelControl26.Name = "LabelControl26"
        LabelControl26.Size = New System.Drawing.Size(83, 14)
        LabelControl26.TabIndex = 5
        LabelControl26.Text = "Staff Manage"
        '
        'LabelControl25
        '
        LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl25.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl25.Appearance.Options.UseFont = True
        LabelControl25.Appearance.Options.UseForeColor = True
        LabelControl25.Location = New System.Drawing.Point(19, 98)
        LabelControl25.Name = "LabelControl25"
        LabelControl25.Size = New System.Drawing.Size(43, 14)
        LabelControl25.TabIndex = 4
        LabelControl25.Text = "Report"
        '
        'LabelControl24
        '
        LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl24.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl24.Appearance.Options.UseFont = True
        LabelControl24.Appearance.Options.UseForeColor = True
        LabelControl24.Location = New System.Drawing.Point(19, 78)
        LabelControl24.Name = "LabelControl24"
        LabelControl24.Size = New System.Drawing.Size(75, 14)
        LabelControl24.TabIndex = 3
        LabelControl24.Text = "Park Invoice"
        '
        'LabelControl23
        '
        LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl23.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl23.Appearance.Options.UseFont = True
        LabelControl23.Appearance.Options.UseForeColor = True
        LabelControl23.Location = New System.Drawing.Point(19, 58)
        LabelControl23.Name = "LabelControl23"
        LabelControl23.Size = New System.Drawing.Size(28, 14)
        LabelControl23.TabIndex = 2
        LabelControl23.Text = "Park"
        '
        'LabelControl22
        '
        LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl22.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl22.Appearance.Options.UseFont = True
        LabelControl22.Appearance.Options.UseForeColor = True
        LabelControl22.Location = New System.Drawing.Point(19, 38)
        LabelControl22.Name = "LabelControl22"
        LabelControl22.Size = New System.Drawing.Size(89, 14)
        LabelControl22.TabIndex = 1
        LabelControl22.Text = "BarCode Focus"
        '
        'LabelControl21
        '
        LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl21.Appearance.ForeColor = System.Drawing.Color.Maroon
        LabelControl21.Appearance.Options.UseFont = True
        LabelControl21.Appearance.Options.UseForeColor = True
        LabelControl21.Location = New System.Drawing.Point(19, 18)
        LabelControl21.Name = "LabelControl21"
        LabelControl21.Size = New System.Drawing.Size(66, 14)
        LabelControl21.TabIndex = 0
        LabelControl21.Text = "Take Order"
        '
        'Master_CategoryTableAdapter
        '
        Master_CategoryTableAdapter.ClearBeforeFill = True
        '
        'frmPOSMain1
        '
        Appearance.BackColor = System.Drawing.Color.White
        Appearance.Options.UseBackColor = True
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Controls.Add(PanelControl6)
        Controls.Add(PnlStaffManage)
        Controls.Add(PnlPaymentOption)
        Controls.Add(Panel1)
        Controls.Add(PanelControl1)
        Controls.Add(PanelControl3)
        Controls.Add(DockPanel2)
        Controls.Add(barDockControlLeft)
        Controls.Add(barDockControlRight)
        Controls.Add(barDockControlBottom)
        Controls.Add(barDockControlTop)
        Name = "frmPOSMain1"
        Size = New System.Drawing.Size(1615, 643)
        CType(RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SaleInvoiceItemListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        DockPanel2.ResumeLayout(False)
        DockPanel2_Container.ResumeLayout(False)
        CType(PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl12.ResumeLayout(False)
        CType(PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl15.ResumeLayout(False)
        CType(GridControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TileView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TileView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TileView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TileView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl16.ResumeLayout(False)
        CType(GridLookUpEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BrandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ProductTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SeparatorControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl14.ResumeLayout(False)
        CType(GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ItemGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TileView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl17.ResumeLayout(False)
        CType(TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SeparatorControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl13.ResumeLayout(False)
        PanelControl13.PerformLayout()
        CType(PopupMenu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CmbLayout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CmbOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SaleInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(VariantTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ParkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Park_ListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        DockPanel1.ResumeLayout(False)
        CType(PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        PopupControlContainer1.ResumeLayout(False)
        PopupControlContainer1.PerformLayout()
        CType(SeparatorControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl3.ResumeLayout(False)
        PanelControl3.PerformLayout()
        CType(CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Master_CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        FlowLayoutPanel1.ResumeLayout(False)
        CType(PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        PanelControl1.PerformLayout()
        CType(GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(btnPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(btnMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemButtonEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SeparatorControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SeparatorControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        PanelControl2.PerformLayout()
        CType(PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl5.ResumeLayout(False)
        PanelControl5.PerformLayout()
        CType(SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl4.ResumeLayout(False)
        PanelControl4.PerformLayout()
        CType(CmdPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ChkNoPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ChkPayOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ChkDirectPrint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RepUnPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PnlPaymentOption, System.ComponentModel.ISupportInitialize).EndInit()
        PnlPaymentOption.ResumeLayout(False)
        PnlPaymentOption.PerformLayout()
        PnlDetail.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(CmbWallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        CType(txtTraID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        CType(txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RBtnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PnlStaffManage, System.ComponentModel.ISupportInitialize).EndInit()
        PnlStaffManage.ResumeLayout(False)
        PnlStaffManage.PerformLayout()
        CType(TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl6.ResumeLayout(False)
        PanelControl6.PerformLayout()
        ResumeLayout(False)
        PerformLayout()

    End Sub

End Class
