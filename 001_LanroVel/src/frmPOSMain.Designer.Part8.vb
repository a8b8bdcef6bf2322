Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSMain))
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table3 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim Join2 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo2 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.ChkDirectPrint.Location = New System.Drawing.Point(236, 23)
        Me.ChkDirectPrint.Name = "ChkDirectPrint"
        Me.ChkDirectPrint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ChkDirectPrint.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.ChkDirectPrint.Properties.Appearance.Options.UseFont = True
        Me.ChkDirectPrint.Properties.Appearance.Options.UseForeColor = True
        Me.ChkDirectPrint.Properties.Caption = "Direct Print ?"
        Me.ChkDirectPrint.Size = New System.Drawing.Size(109, 20)
        Me.ChkDirectPrint.TabIndex = 22
        '
        'RadioGroup2
        '
        Me.RadioGroup2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioGroup2.EditValue = "Cash"
        Me.RadioGroup2.Location = New System.Drawing.Point(493, 2)
        Me.RadioGroup2.MenuManager = Me.BarManager3
        Me.RadioGroup2.Name = "RadioGroup2"
        Me.RadioGroup2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.RadioGroup2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RadioGroup2.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.RadioGroup2.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroup2.Properties.Appearance.Options.UseFont = True
        Me.RadioGroup2.Properties.Appearance.Options.UseForeColor = True
        Me.RadioGroup2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.RadioGroup2.Properties.ItemHorzAlignment = DevExpress.XtraEditors.RadioItemHorzAlignment.Near
        Me.RadioGroup2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Cash", "Cash"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Cheque", "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Wallet", "Wallet"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Credit Card", "Credit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Debit Card", "Debit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ON A/C", "ON A/C")})
        Me.RadioGroup2.Size = New System.Drawing.Size(173, 79)
        Me.RadioGroup2.TabIndex = 17
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelControl20.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseBorderColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.LabelControl20.AppearanceHovered.Options.UseBackColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(4, 64)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(229, 14)
        Me.LabelControl20.TabIndex = 11
        Me.LabelControl20.Text = "Develop By : Example Tech Studio"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton5.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton5.Image = CType(resources.GetObject("SimpleButton5.Image"), System.Drawing.Image)
        Me.SimpleButton5.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton5.ImageToTextIndent = 5
        Me.SimpleButton5.Location = New System.Drawing.Point(84, 16)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(103, 33)
        Me.SimpleButton5.TabIndex = 4
        Me.SimpleButton5.Text = "DISCOUNT"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseBorderColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton2.Image = My.Resources.Resources.printer
        Me.SimpleButton2.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton2.ImageToTextIndent = 5
        Me.SimpleButton2.Location = New System.Drawing.Point(669, 28)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(81, 36)
        Me.SimpleButton2.TabIndex = 3
        Me.SimpleButton2.Text = "Print"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.AllowFocus = False
        Me.SimpleButton4.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton4.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SimpleButton4.Image = My.Resources.Resources.Clear_Shopping_Cart_29px
        Me.SimpleButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton4.ImageToTextIndent = 5
        Me.SimpleButton4.Location = New System.Drawing.Point(7, 16)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(73, 33)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "CLEAR"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AllowFocus = False
        Me.SimpleButton3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseBorderColor = True
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton3.AppearanceHovered.Options.UseBackColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.SimpleButton3.ImageToTextIndent = 5
        Me.SimpleButton3.Location = New System.Drawing.Point(753, 28)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(81, 36)
        Me.SimpleButton3.TabIndex = 1
        Me.SimpleButton3.Text = "Order"
        '
        'Captain_MasterBindingSource
        '
        Me.Captain_MasterBindingSource.DataMember = "Captain_Master"
        Me.Captain_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'Order_TypeBindingSource
        '
        Me.Order_TypeBindingSource.DataMember = "Order_Type"
        Me.Order_TypeBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'PnlViewOrder
        '
        Me.PnlViewOrder.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PnlViewOrder.Controls.Add(Me.LabelControl56)
        Me.PnlViewOrder.Controls.Add(Me.Panel2)
        Me.PnlViewOrder.Controls.Add(Me.SimpleButton12)
        Me.PnlViewOrder.Controls.Add(Me.GridControl3)
        Me.PnlViewOrder.Location = New System.Drawing.Point(186, 33)
        Me.PnlViewOrder.Name = "PnlViewOrder"
        Me.PnlViewOrder.Size = New System.Drawing.Size(932, 380)
        Me.PnlViewOrder.TabIndex = 41
        Me.PnlViewOrder.Visible = False
        '
        'LabelControl56
        '
        Me.LabelControl56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseForeColor = True
        Me.LabelControl56.Location = New System.Drawing.Point(19, 12)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl56.TabIndex = 56
        Me.LabelControl56.Text = "View Order"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnUnparkandDel)
        Me.Panel2.Controls.Add(Me.btnUnpark)
        Me.Panel2.Controls.Add(Me.LabelControl13)
        Me.Panel2.Location = New System.Drawing.Point(242, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(285, 93)
        Me.Panel2.TabIndex = 11
        Me.Panel2.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClose.Location = New System.Drawing.Point(158, 48)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(66, 29)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnDelete.Location = New System.Drawing.Point(86, 48)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 29)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "Delete"
        '
        'btnUnparkandDel
        '
        Me.btnUnparkandDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUnparkandDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnparkandDel.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnUnparkandDel.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnUnparkandDel.Appearance.Options.UseBackColor = True
        Me.btnUnparkandDel.Appearance.Options.UseFont = True
        Me.btnUnparkandDel.Appearance.Options.UseForeColor = True
        Me.btnUnparkandDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnUnparkandDel.Location = New System.Drawing.Point(19, 48)
        Me.btnUnparkandDel.Name = "btnUnparkandDel"
        Me.btnUnparkandDel.Size = New System.Drawing.Size(61, 29)
        Me.btnUnparkandDel.TabIndex = 12
        Me.btnUnparkandDel.Text = "UnPark"
        '
        'btnUnpark
        '
        Me.btnUnpark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUnpark.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnUnpark.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnUnpark.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.btnUnpark.Appearance.Options.UseBackColor = True
        Me.btnUnpark.Appearance.Options.UseFont = True
        Me.btnUnpark.Appearance.Options.UseForeColor = True
        Me.btnUnpark.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnUnpark.Location = New System.Drawing.Point(261, 43)
        Me.btnUnpark.Name = "btnUnpark"
        Me.btnUnpark.Size = New System.Drawing.Size(14, 29)
        Me.btnUnpark.TabIndex = 11
        Me.btnUnpark.Text = "Unpark"
        Me.btnUnpark.Visible = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(15, 15)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(257, 18)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Are You Sure UnParking This Record ??"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.SimpleButton12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseBorderColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton12.Location = New System.Drawing.Point(860, 5)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton12.TabIndex = 10
        Me.SimpleButton12.Text = "Close"
        '
        'GridControl3
        '
        Me.GridControl3.DataMember = "Park"
        Me.GridControl3.DataSource = Me.SqlDataSource3
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Location = New System.Drawing.Point(0, 38)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepUnPark, Me.RptbtnDelete})
        Me.GridControl3.Size = New System.Drawing.Size(932, 342)
        Me.GridControl3.TabIndex = 9
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'SqlDataSource3
        '
        Me.SqlDataSource3.ConnectionName = "LanroVel.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource3.Name = "SqlDataSource3"
        ColumnExpression1.ColumnName = "id"
        Table1.MetaSerializable = "30|30|125|457"
        Table1.Name = "Park"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "Invoice ID"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "Business Name"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "Company Code"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "Total Discount"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Total Taxable"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "Total IGST"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Total SGST"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "Total CESS"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "Total Tax"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Total CGST"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Grand Total"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "Total Invoice"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "Counter_Name"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "User_ID"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "Salesman_ID"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "Table_ID"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "OrderType"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "Captain_ID"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "Waiter_Id"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "POSfinalpayment"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "Table_Name"
        Table2.MetaSerializable = "185|30|125|267"
        Table2.Name = "Table_Master"
        ColumnExpression22.Table = Table2
        Column22.Expression = ColumnExpression22
        Column23.Alias = "Business_Business Name"
        ColumnExpression23.ColumnName = "Business Name"
        Table3.MetaSerializable = "340|30|125|381"
        Table3.Name = "Business"
        ColumnExpression23.Table = Table3
        Column23.Expression = ColumnExpression23
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Columns.Add(Column19)
        SelectQuery1.Columns.Add(Column20)
        SelectQuery1.Columns.Add(Column21)
        SelectQuery1.Columns.Add(Column22)
        SelectQuery1.Columns.Add(Column23)
        SelectQuery1.FilterString = "[Park.Company Code] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        SelectQuery1.Name = "Park"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        RelationColumnInfo1.NestedKeyColumn = "Table_ID"
        RelationColumnInfo1.ParentKeyColumn = "Table_ID"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table2
        Join1.Parent = Table1
        Join1.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        RelationColumnInfo2.NestedKeyColumn = "id"
        RelationColumnInfo2.ParentKeyColumn = "Business Name"
        Join2.KeyColumns.Add(RelationColumnInfo2)
        Join2.Nested = Table3
        Join2.Parent = Table1
        Join2.Type = DevExpress.Xpo.DB.JoinType.LeftOuter
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Relations.Add(Join2)
        SelectQuery1.Tables.Add(Table1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table3)
        Me.SqlDataSource3.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource3.ResultSchemaSerializable = resources.GetString("SqlDataSource3.ResultSchemaSerializable")
        '
        'GridView4
        '
        Me.GridView4.Appearance.EvenRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.EvenRow.Options.UseFont = True
        Me.GridView4.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView4.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView4.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView4.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView4.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.GroupRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.GroupRow.Options.UseFont = True
        Me.GridView4.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView4.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView4.Appearance.OddRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.OddRow.Options.UseFont = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Appearance.RowSeparator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.RowSeparator.Options.UseFont = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView4.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView4.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.colInvoiceID, Me.ColOrderType_Id, Me.ColTable_Name, Me.ColBusiness_BusinessName, Me.colBusinessName, Me.GridColumn11, Me.colTotalInvoice, Me.GridColumn12, Me.colTotalTaxable, Me.colTotalTax, Me.colTotalIGST, Me.colTotalSGST, Me.colTotalCGST, Me.colTotalCESS, Me.colGrandTotal, Me.GridColumn13, Me.GridColumn19, Me.ColCounter_Name, Me.ColSalesman_ID1, Me.ColTable_ID, Me.ColPOSfinalpayment, Me.ColCaptain_ID, Me.ColWaiter_Id})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "id"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        '
        'colInvoiceID
        '
        Me.colInvoiceID.Caption = "Invoice ID"
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        Me.colInvoiceID.Visible = True
        Me.colInvoiceID.VisibleIndex = 0
        '
        'ColOrderType_Id
        '
        Me.ColOrderType_Id.Caption = "Order Type"
        Me.ColOrderType_Id.FieldName = "OrderType"
        Me.ColOrderType_Id.Name = "ColOrderType_Id"
        Me.ColOrderType_Id.OptionsColumn.AllowEdit = False
        Me.ColOrderType_Id.OptionsColumn.AllowFocus = False
        Me.ColOrderType_Id.Visible = True
        Me.ColOrderType_Id.VisibleIndex = 1
        '
        'ColTable_Name
        '
        Me.ColTable_Name.Caption = "Table"
        Me.ColTable_Name.FieldName = "Table_Name"
        Me.ColTable_Name.Name = "ColTable_Name"
        Me.ColTable_Name.OptionsColumn.AllowEdit = False
        Me.ColTable_Name.OptionsColumn.AllowFocus = False
        Me.ColTable_Name.Visible = True
        Me.ColTable_Name.VisibleIndex = 2
        '
        'ColBusiness_BusinessName
        '
        Me.ColBusiness_BusinessName.Caption = "Business Name"
        Me.ColBusiness_BusinessName.FieldName = "Business_Business Name"
        Me.ColBusiness_BusinessName.Name = "ColBusiness_BusinessName"
        Me.ColBusiness_BusinessName.OptionsColumn.AllowEdit = False
        Me.ColBusiness_BusinessName.OptionsColumn.AllowFocus = False
        Me.ColBusiness_BusinessName.Visible = True
        Me.ColBusiness_BusinessName.VisibleIndex = 3
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.OptionsColumn.AllowEdit = False
        Me.colBusinessName.OptionsColumn.AllowFocus = False
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "Company Code"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        '
        'colTotalInvoice
        '
        Me.colTotalInvoice.FieldName = "Total Invoice"
        Me.colTotalInvoice.Name = "colTotalInvoice"
        Me.colTotalInvoice.OptionsColumn.AllowEdit = False
        Me.colTotalInvoice.OptionsColumn.AllowFocus = False
        Me.colTotalInvoice.Visible = True
        Me.colTotalInvoice.VisibleIndex = 4
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "Total Discount"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 5
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.OptionsColumn.AllowEdit = False
        Me.colTotalTaxable.OptionsColumn.AllowFocus = False
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 6
        '
        'colTotalTax
        '
        Me.colTotalTax.FieldName = "Total Tax"
        Me.colTotalTax.Name = "colTotalTax"
        Me.colTotalTax.OptionsColumn.AllowEdit = False
        Me.colTotalTax.OptionsColumn.AllowFocus = False
        Me.colTotalTax.Visible = True
        Me.colTotalTax.VisibleIndex = 7
        '
        'colTotalIGST
        '
        Me.colTotalIGST.FieldName = "Total IGST"
        Me.colTotalIGST.Name = "colTotalIGST"
        Me.colTotalIGST.OptionsColumn.AllowEdit = False
        Me.colTotalIGST.OptionsColumn.AllowFocus = False
        Me.colTotalIGST.Visible = True
        Me.colTotalIGST.VisibleIndex = 8
        '
        'colTotalSGST
        '
        Me.colTotalSGST.FieldName = "Total SGST"
        Me.colTotalSGST.Name = "colTotalSGST"
        Me.colTotalSGST.OptionsColumn.AllowEdit = False
        Me.colTotalSGST.OptionsColumn.AllowFocus = False
        Me.colTotalSGST.Visible = True
        Me.colTotalSGST.VisibleIndex = 9
        '
        'colTotalCGST
        '
        Me.colTotalCGST.FieldName = "Total CGST"
        Me.colTotalCGST.Name = "colTotalCGST"
        Me.colTotalCGST.OptionsColumn.AllowEdit = False
        Me.colTotalCGST.OptionsColumn.AllowFocus = False
        Me.colTotalCGST.Visible = True
        Me.colTotalCGST.VisibleIndex = 10
        '
        'colTotalCESS
        '
        Me.colTotalCESS.FieldName = "Total CESS"
        Me.colTotalCESS.Name = "colTotalCESS"
        Me.colTotalCESS.OptionsColumn.AllowEdit = False
        Me.colTotalCESS.OptionsColumn.AllowFocus = False
        Me.colTotalCESS.Visible = True
        Me.colTotalCESS.VisibleIndex = 11
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.OptionsColumn.AllowEdit = False
        Me.colGrandTotal.OptionsColumn.AllowFocus = False
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 12
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Action"
        Me.GridColumn13.ColumnEdit = Me.RepUnPark
        Me.GridColumn13.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        '
        'RepUnPark
        '
        Me.RepUnPark.AutoHeight = False
        Me.RepUnPark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.WorkflowComplete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepUnPark.Name = "RepUnPark"
        Me.RepUnPark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Delete"
        Me.GridColumn19.ColumnEdit = Me.RptbtnDelete
        Me.GridColumn19.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        '
        'RptbtnDelete
        '
        Me.RptbtnDelete.AutoHeight = False
        Me.RptbtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.delete__1_, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RptbtnDelete.Name = "RptbtnDelete"
        Me.RptbtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'ColCounter_Name
        '
        Me.ColCounter_Name.Caption = "Counter"
        Me.ColCounter_Name.FieldName = "Counter_Name"
        Me.ColCounter_Name.Name = "ColCounter_Name"
        Me.ColCounter_Name.OptionsColumn.AllowEdit = False
        Me.ColCounter_Name.OptionsColumn.AllowFocus = False
        '
        'ColSalesman_ID1
        '
        Me.ColSalesman_ID1.Caption = "Salesman_ID"
        Me.ColSalesman_ID1.FieldName = "Salesman_ID"
        Me.ColSalesman_ID1.Name = "ColSalesman_ID1"
        Me.ColSalesman_ID1.OptionsColumn.AllowEdit = False
        Me.ColSalesman_ID1.OptionsColumn.AllowFocus = False
        '
        'ColTable_ID
        '
        Me.ColTable_ID.Caption = "Table_ID"
        Me.ColTable_ID.FieldName = "Table_ID"
        Me.ColTable_ID.Name = "ColTable_ID"
        Me.ColTable_ID.OptionsColumn.AllowEdit = False
        Me.ColTable_ID.OptionsColumn.AllowFocus = False
        '
        'ColPOSfinalpayment
        '
        Me.ColPOSfinalpayment.Caption = "POSfinalpayment"
        Me.ColPOSfinalpayment.FieldName = "POSfinalpayment"
        Me.ColPOSfinalpayment.Name = "ColPOSfinalpayment"
        Me.ColPOSfinalpayment.OptionsColumn.AllowEdit = False
        Me.ColPOSfinalpayment.OptionsColumn.AllowFocus = False
        '
        'ColCaptain_ID
        '
        Me.ColCaptain_ID.Caption = "Captain_ID"
        Me.ColCaptain_ID.FieldName = "Captain_ID"
        Me.ColCaptain_ID.Name = "ColCaptain_ID"
        Me.ColCaptain_ID.OptionsColumn.AllowEdit = False
        Me.ColCaptain_ID.OptionsColumn.AllowFocus = False
        '
        'ColWaiter_Id
        '
        Me.ColWaiter_Id.Caption = "Waiter_Id"
        Me.ColWaiter_Id.FieldName = "Waiter_Id"
        Me.ColWaiter_Id.Name = "ColWaiter_Id"
        Me.ColWaiter_Id.OptionsColumn.AllowEdit = False
        Me.ColWaiter_Id.OptionsColumn.AllowFocus = False
        '
        'PnlPaymentOption
        '
        Me.PnlPaymentOption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlPaymentOption.Controls.Add(Me.PnlDetail)
        Me.PnlPaymentOption.Controls.Add(Me.GridControl4)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Close)
        Me.PnlPaymentOption.Controls.Add(Me.SimpleButton15)
        Me.PnlPaymentOption.Controls.Add(Me.btn_LAYOFF)
        Me.PnlPaymentOption.Controls.Add(Me.btn_OnAC)
        Me.PnlPaymentOption.Controls.Add(Me.btn_DebitCard)
        Me.PnlPaymentOption.Controls.Add(Me.Btn_Wallet)
        Me.PnlPaymentOption.Controls.Add(Me.btn_CreditCard)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cash)
        Me.PnlPaymentOption.Controls.Add(Me.btn_Cheque)
        Me.PnlPaymentOption.Controls.Add(Me.lblDiscount)
        Me.PnlPaymentOption.Controls.Add(Me.LabelControl14)
        Me.PnlPaymentOption.Location = New System.Drawing.Point(19, 38)
        Me.PnlPaymentOption.Name = "PnlPaymentOption"
        Me.PnlPaymentOption.Size = New System.Drawing.Size(943, 347)
        Me.PnlPaymentOption.TabIndex = 42
        Me.PnlPaymentOption.Visible = False
        '
        'PnlDetail
        '
        Me.PnlDetail.Controls.Add(Me.Panel3)
        Me.PnlDetail.Controls.Add(Me.Panel4)
        Me.PnlDetail.Controls.Add(Me.Panel5)
        Me.PnlDetail.Controls.Add(Me.Panel6)
        Me.PnlDetail.Location = New System.Drawing.Point(370, 76)
        Me.PnlDetail.Name = "PnlDetail"
        Me.PnlDetail.Size = New System.Drawing.Size(200, 173)
        Me.PnlDetail.TabIndex = 32
        Me.PnlDetail.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lbltype)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(195, 28)
        Me.Panel3.TabIndex = 0
        '
        'lbltype
        '
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.Location = New System.Drawing.Point(3, 4)
        Me.lbltype.Name = "lbltype"
    End Sub

End Class
