Partial Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.lbltype.Size = New System.Drawing.Size(51, 16)
        Me.lbltype.TabIndex = 27
        Me.lbltype.Text = "Amount"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.CmbWallet)
        Me.Panel4.Controls.Add(Me.lblDetail)
        Me.Panel4.Controls.Add(Me.cmbBank)
        Me.Panel4.Controls.Add(Me.txtDetail)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 28)
        Me.Panel4.TabIndex = 1
        '
        'CmbWallet
        '
        Me.CmbWallet.Location = New System.Drawing.Point(60, 3)
        Me.CmbWallet.Name = "CmbWallet"
        Me.CmbWallet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWallet.Properties.Appearance.Options.UseFont = True
        Me.CmbWallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbWallet.Size = New System.Drawing.Size(126, 22)
        Me.CmbWallet.TabIndex = 0
        '
        'lblDetail
        '
        Me.lblDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetail.Appearance.Options.UseFont = True
        Me.lblDetail.Location = New System.Drawing.Point(3, 5)
        Me.lblDetail.Name = "lblDetail"
        Me.lblDetail.Size = New System.Drawing.Size(37, 16)
        Me.lblDetail.TabIndex = 5
        Me.lblDetail.Text = "Detail"
        '
        'cmbBank
        '
        Me.cmbBank.Location = New System.Drawing.Point(60, 3)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Size = New System.Drawing.Size(108, 22)
        Me.cmbBank.TabIndex = 1
        '
        'txtDetail
        '
        Me.txtDetail.Location = New System.Drawing.Point(60, 3)
        Me.txtDetail.MenuManager = Me.BarManager3
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.Size = New System.Drawing.Size(108, 20)
        Me.txtDetail.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtTraID)
        Me.Panel5.Controls.Add(Me.lblTraID)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 71)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 28)
        Me.Panel5.TabIndex = 2
        '
        'txtTraID
        '
        Me.txtTraID.Location = New System.Drawing.Point(60, 4)
        Me.txtTraID.MenuManager = Me.BarManager3
        Me.txtTraID.Name = "txtTraID"
        Me.txtTraID.Properties.Mask.EditMask = "d"
        Me.txtTraID.Size = New System.Drawing.Size(126, 20)
        Me.txtTraID.TabIndex = 0
        '
        'lblTraID
        '
        Me.lblTraID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraID.Appearance.Options.UseFont = True
        Me.lblTraID.Location = New System.Drawing.Point(3, 5)
        Me.lblTraID.Name = "lblTraID"
        Me.lblTraID.Size = New System.Drawing.Size(43, 16)
        Me.lblTraID.TabIndex = 6
        Me.lblTraID.Text = "Tra. ID"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblAmt)
        Me.Panel6.Controls.Add(Me.txtAmount)
        Me.Panel6.Controls.Add(Me.SimpleButton16)
        Me.Panel6.Controls.Add(Me.btn_ok)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 105)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(194, 65)
        Me.Panel6.TabIndex = 31
        '
        'lblAmt
        '
        Me.lblAmt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmt.Appearance.Options.UseFont = True
        Me.lblAmt.Location = New System.Drawing.Point(3, 5)
        Me.lblAmt.Name = "lblAmt"
        Me.lblAmt.Size = New System.Drawing.Size(51, 16)
        Me.lblAmt.TabIndex = 7
        Me.lblAmt.Text = "Amount"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(60, 4)
        Me.txtAmount.MenuManager = Me.BarManager3
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAmount.Properties.Mask.EditMask = "N2"
        Me.txtAmount.Size = New System.Drawing.Size(126, 20)
        Me.txtAmount.TabIndex = 0
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton16.Appearance.Options.UseFont = True
        Me.SimpleButton16.Location = New System.Drawing.Point(9, 30)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton16.TabIndex = 1
        Me.SimpleButton16.Text = "Close"
        '
        'btn_ok
        '
        Me.btn_ok.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ok.Appearance.Options.UseFont = True
        Me.btn_ok.Location = New System.Drawing.Point(87, 30)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(73, 28)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "Ok"
        '
        'GridControl4
        '
        Me.GridControl4.Location = New System.Drawing.Point(134, 37)
        Me.GridControl4.MainView = Me.GridView6
        Me.GridControl4.MenuManager = Me.BarManager3
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RBtnDelete})
        Me.GridControl4.Size = New System.Drawing.Size(785, 269)
        Me.GridControl4.TabIndex = 28
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.GroupRow.Options.UseFont = True
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView6.Appearance.Row.Options.UseFont = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Col_Type, Me.Col_Detail, Me.Col_T_ID, Me.Col_Amount, Me.Col_User_ID, Me.Col_Company_Code, Me.GridColumn18})
        Me.GridView6.GridControl = Me.GridControl4
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowIndicator = False
        '
        'Col_Type
        '
        Me.Col_Type.Caption = "Type"
        Me.Col_Type.FieldName = "PayType"
        Me.Col_Type.Name = "Col_Type"
        Me.Col_Type.OptionsColumn.AllowEdit = False
        Me.Col_Type.OptionsColumn.AllowFocus = False
        Me.Col_Type.Visible = True
        Me.Col_Type.VisibleIndex = 0
        '
        'Col_Detail
        '
        Me.Col_Detail.Caption = "Detail"
        Me.Col_Detail.FieldName = "Detail"
        Me.Col_Detail.Name = "Col_Detail"
        Me.Col_Detail.OptionsColumn.AllowEdit = False
        Me.Col_Detail.OptionsColumn.AllowFocus = False
        Me.Col_Detail.Visible = True
        Me.Col_Detail.VisibleIndex = 1
        '
        'Col_T_ID
        '
        Me.Col_T_ID.Caption = "Tra. ID"
        Me.Col_T_ID.FieldName = "Tra_ID"
        Me.Col_T_ID.Name = "Col_T_ID"
        Me.Col_T_ID.OptionsColumn.AllowEdit = False
        Me.Col_T_ID.OptionsColumn.AllowFocus = False
        Me.Col_T_ID.Visible = True
        Me.Col_T_ID.VisibleIndex = 2
        '
        'Col_Amount
        '
        Me.Col_Amount.Caption = "Amount"
        Me.Col_Amount.DisplayFormat.FormatString = "N2"
        Me.Col_Amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Col_Amount.FieldName = "Amount"
        Me.Col_Amount.Name = "Col_Amount"
        Me.Col_Amount.OptionsColumn.AllowEdit = False
        Me.Col_Amount.OptionsColumn.AllowFocus = False
        Me.Col_Amount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "SUM={0:0.##}")})
        Me.Col_Amount.Visible = True
        Me.Col_Amount.VisibleIndex = 3
        '
        'Col_User_ID
        '
        Me.Col_User_ID.Caption = "User_ID"
        Me.Col_User_ID.FieldName = "User_ID"
        Me.Col_User_ID.Name = "Col_User_ID"
        Me.Col_User_ID.OptionsColumn.AllowEdit = False
        Me.Col_User_ID.OptionsColumn.AllowFocus = False
        '
        'Col_Company_Code
        '
        Me.Col_Company_Code.Caption = "Company_Code"
        Me.Col_Company_Code.FieldName = "Company_Code"
        Me.Col_Company_Code.Name = "Col_Company_Code"
        Me.Col_Company_Code.OptionsColumn.AllowEdit = False
        Me.Col_Company_Code.OptionsColumn.AllowFocus = False
        '
        'GridColumn18
        '
        Me.GridColumn18.ColumnEdit = Me.RBtnDelete
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'RBtnDelete
        '
        Me.RBtnDelete.AutoHeight = False
        Me.RBtnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.DeleteItem, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RBtnDelete.Name = "RBtnDelete"
        Me.RBtnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btn_Close
        '
        Me.btn_Close.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.Appearance.Options.UseFont = True
        Me.btn_Close.Location = New System.Drawing.Point(702, 311)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(106, 29)
        Me.btn_Close.TabIndex = 8
        Me.btn_Close.Text = "Close"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton15.Appearance.Options.UseFont = True
        Me.SimpleButton15.Enabled = False
        Me.SimpleButton15.Location = New System.Drawing.Point(815, 311)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(106, 29)
        Me.SimpleButton15.TabIndex = 9
        Me.SimpleButton15.Text = "Submit"
        '
        'btn_LAYOFF
        '
        Me.btn_LAYOFF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LAYOFF.Appearance.Options.UseFont = True
        Me.btn_LAYOFF.Location = New System.Drawing.Point(13, 273)
        Me.btn_LAYOFF.Name = "btn_LAYOFF"
        Me.btn_LAYOFF.Size = New System.Drawing.Size(113, 36)
        Me.btn_LAYOFF.TabIndex = 7
        Me.btn_LAYOFF.Text = "Lay OFF"
        '
        'btn_OnAC
        '
        Me.btn_OnAC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OnAC.Appearance.Options.UseFont = True
        Me.btn_OnAC.Location = New System.Drawing.Point(13, 234)
        Me.btn_OnAC.Name = "btn_OnAC"
        Me.btn_OnAC.Size = New System.Drawing.Size(113, 36)
        Me.btn_OnAC.TabIndex = 6
        Me.btn_OnAC.Text = "ON A/C"
        '
        'btn_DebitCard
        '
        Me.btn_DebitCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_DebitCard.Appearance.Options.UseFont = True
        Me.btn_DebitCard.Location = New System.Drawing.Point(13, 195)
        Me.btn_DebitCard.Name = "btn_DebitCard"
        Me.btn_DebitCard.Size = New System.Drawing.Size(113, 36)
        Me.btn_DebitCard.TabIndex = 5
        Me.btn_DebitCard.Text = "Debit Card"
        '
        'Btn_Wallet
        '
        Me.Btn_Wallet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Wallet.Appearance.Options.UseFont = True
        Me.Btn_Wallet.Location = New System.Drawing.Point(13, 116)
        Me.Btn_Wallet.Name = "Btn_Wallet"
        Me.Btn_Wallet.Size = New System.Drawing.Size(113, 36)
        Me.Btn_Wallet.TabIndex = 3
        Me.Btn_Wallet.Text = "Wallet"
        '
        'btn_CreditCard
        '
        Me.btn_CreditCard.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CreditCard.Appearance.Options.UseFont = True
        Me.btn_CreditCard.Location = New System.Drawing.Point(13, 155)
        Me.btn_CreditCard.Name = "btn_CreditCard"
        Me.btn_CreditCard.Size = New System.Drawing.Size(113, 36)
        Me.btn_CreditCard.TabIndex = 4
        Me.btn_CreditCard.Text = "Credit Card"
        '
        'btn_Cash
        '
        Me.btn_Cash.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cash.Appearance.Options.UseFont = True
        Me.btn_Cash.Location = New System.Drawing.Point(13, 37)
        Me.btn_Cash.Name = "btn_Cash"
        Me.btn_Cash.Size = New System.Drawing.Size(113, 36)
        Me.btn_Cash.TabIndex = 1
        Me.btn_Cash.Text = "Cash"
        '
        'btn_Cheque
        '
        Me.btn_Cheque.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cheque.Appearance.Options.UseFont = True
        Me.btn_Cheque.Location = New System.Drawing.Point(13, 76)
        Me.btn_Cheque.Name = "btn_Cheque"
        Me.btn_Cheque.Size = New System.Drawing.Size(113, 36)
        Me.btn_Cheque.TabIndex = 2
        Me.btn_Cheque.Text = "Cheque"
        '
        'lblDiscount
        '
        Me.lblDiscount.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblDiscount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDiscount.Appearance.Options.UseFont = True
        Me.lblDiscount.Appearance.Options.UseForeColor = True
        Me.lblDiscount.Location = New System.Drawing.Point(134, 15)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Size = New System.Drawing.Size(28, 16)
        Me.lblDiscount.TabIndex = 1
        Me.lblDiscount.Text = "0.00"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(17, 15)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "DisCount"
        '
        'PnlStaffManage
        '
        Me.PnlStaffManage.Controls.Add(Me.txtPassword)
        Me.PnlStaffManage.Controls.Add(Me.SimpleButton19)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl17)
        Me.PnlStaffManage.Controls.Add(Me.TextEdit4)
        Me.PnlStaffManage.Controls.Add(Me.SimpleButton18)
        Me.PnlStaffManage.Controls.Add(Me.ComboBoxEdit2)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl16)
        Me.PnlStaffManage.Controls.Add(Me.TextEdit3)
        Me.PnlStaffManage.Controls.Add(Me.ComboBoxEdit1)
        Me.PnlStaffManage.Controls.Add(Me.LabelControl15)
        Me.PnlStaffManage.Location = New System.Drawing.Point(119, 42)
        Me.PnlStaffManage.Name = "PnlStaffManage"
        Me.PnlStaffManage.Size = New System.Drawing.Size(247, 119)
        Me.PnlStaffManage.TabIndex = 43
        Me.PnlStaffManage.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(185, 8)
        Me.txtPassword.MenuManager = Me.BarManager3
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtPassword.Properties.Appearance.Options.UseBackColor = True
        Me.txtPassword.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(58, 18)
        Me.txtPassword.TabIndex = 13
        Me.txtPassword.TabStop = False
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton19.Appearance.Options.UseFont = True
        Me.SimpleButton19.Location = New System.Drawing.Point(151, 83)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(74, 27)
        Me.SimpleButton19.TabIndex = 12
        Me.SimpleButton19.Text = "Close"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(11, 60)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl17.TabIndex = 11
        Me.LabelControl17.Text = "Remark"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(71, 58)
        Me.TextEdit4.MenuManager = Me.BarManager3
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.EditFormat.FormatString = "N2"
        Me.TextEdit4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit4.Properties.Mask.EditMask = "N2"
        Me.TextEdit4.Size = New System.Drawing.Size(162, 20)
        Me.TextEdit4.TabIndex = 3
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton18.Appearance.Options.UseFont = True
        Me.SimpleButton18.Location = New System.Drawing.Point(71, 83)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(74, 27)
        Me.SimpleButton18.TabIndex = 4
        Me.SimpleButton18.Text = "Submit"
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EditValue = "CR"
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(185, 33)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit2.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"CR", "DR"})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(50, 20)
        Me.ComboBoxEdit2.TabIndex = 2
        Me.ComboBoxEdit2.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(11, 35)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl16.TabIndex = 9
        Me.LabelControl16.Text = "Amount"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(71, 33)
        Me.TextEdit3.MenuManager = Me.BarManager3
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.EditFormat.FormatString = "N2"
        Me.TextEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextEdit3.Properties.Mask.EditMask = "N2"
        Me.TextEdit3.Size = New System.Drawing.Size(108, 20)
        Me.TextEdit3.TabIndex = 1
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(71, 9)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"WithDraw", "Deposit", "Adjust", "Cash Purchase", "Cash Expense"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(108, 20)
        Me.ComboBoxEdit1.TabIndex = 0
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(11, 11)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl15.TabIndex = 7
        Me.LabelControl15.Text = "Type"
        '
        'PnlShortcut
        '
        Me.PnlShortcut.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PnlShortcut.Controls.Add(Me.SimpleButton21)
        Me.PnlShortcut.Controls.Add(Me.LabelControl39)
        Me.PnlShortcut.Controls.Add(Me.LabelControl40)
        Me.PnlShortcut.Controls.Add(Me.LabelControl41)
        Me.PnlShortcut.Controls.Add(Me.LabelControl42)
        Me.PnlShortcut.Controls.Add(Me.LabelControl43)
        Me.PnlShortcut.Controls.Add(Me.LabelControl44)
        Me.PnlShortcut.Controls.Add(Me.LabelControl33)
        Me.PnlShortcut.Controls.Add(Me.LabelControl34)
        Me.PnlShortcut.Controls.Add(Me.LabelControl35)
        Me.PnlShortcut.Controls.Add(Me.LabelControl36)
        Me.PnlShortcut.Controls.Add(Me.LabelControl37)
        Me.PnlShortcut.Controls.Add(Me.LabelControl38)
        Me.PnlShortcut.Controls.Add(Me.LabelControl27)
        Me.PnlShortcut.Controls.Add(Me.LabelControl28)
        Me.PnlShortcut.Controls.Add(Me.LabelControl29)
        Me.PnlShortcut.Controls.Add(Me.LabelControl30)
        Me.PnlShortcut.Controls.Add(Me.LabelControl31)
        Me.PnlShortcut.Controls.Add(Me.LabelControl32)
        Me.PnlShortcut.Controls.Add(Me.LabelControl26)
        Me.PnlShortcut.Controls.Add(Me.LabelControl25)
        Me.PnlShortcut.Controls.Add(Me.LabelControl24)
        Me.PnlShortcut.Controls.Add(Me.LabelControl23)
        Me.PnlShortcut.Controls.Add(Me.LabelControl22)
        Me.PnlShortcut.Controls.Add(Me.LabelControl21)
        Me.PnlShortcut.Location = New System.Drawing.Point(262, 166)
        Me.PnlShortcut.Name = "PnlShortcut"
        Me.PnlShortcut.Size = New System.Drawing.Size(302, 189)
        Me.PnlShortcut.TabIndex = 12
        Me.PnlShortcut.Visible = False
        '
        'SimpleButton21
        '
        Me.SimpleButton21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton21.Appearance.Options.UseFont = True
        Me.SimpleButton21.Location = New System.Drawing.Point(260, 3)
        Me.SimpleButton21.Name = "SimpleButton21"
        Me.SimpleButton21.Size = New System.Drawing.Size(39, 23)
        Me.SimpleButton21.TabIndex = 24
        Me.SimpleButton21.Text = "Close"
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(175, 58)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl39.TabIndex = 23
        Me.LabelControl39.Text = "Clear"
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Location = New System.Drawing.Point(175, 78)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(26, 14)
        Me.LabelControl40.TabIndex = 22
        Me.LabelControl40.Text = "New"
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Location = New System.Drawing.Point(236, 78)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl41.TabIndex = 21
        Me.LabelControl41.Text = "F12"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.Location = New System.Drawing.Point(236, 58)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl42.TabIndex = 20
        Me.LabelControl42.Text = "F11"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Location = New System.Drawing.Point(236, 38)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl43.TabIndex = 19
        Me.LabelControl43.Text = "F10"
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseForeColor = True
        Me.LabelControl44.Location = New System.Drawing.Point(236, 18)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl44.TabIndex = 18
        Me.LabelControl44.Text = "F9"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseForeColor = True
        Me.LabelControl33.Location = New System.Drawing.Point(175, 38)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl33.TabIndex = 17
        Me.LabelControl33.Text = "Discount"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Location = New System.Drawing.Point(175, 18)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl34.TabIndex = 16
        Me.LabelControl34.Text = "Visible"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.Location = New System.Drawing.Point(144, 158)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl35.TabIndex = 15
        Me.LabelControl35.Text = "F8"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(144, 138)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl36.TabIndex = 14
        Me.LabelControl36.Text = "F7"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Location = New System.Drawing.Point(19, 158)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(119, 14)
        Me.LabelControl37.TabIndex = 13
        Me.LabelControl37.Text = "Go To Management"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(19, 138)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(46, 14)
        Me.LabelControl38.TabIndex = 12
        Me.LabelControl38.Text = "Receipt"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(144, 118)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl27.TabIndex = 11
        Me.LabelControl27.Text = "F6"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(144, 98)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl28.TabIndex = 10
        Me.LabelControl28.Text = "F5"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Maroon
    End Sub

End Class
