<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesMan_Master
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSalesman_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaleman_Code = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaleman_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoblie_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCounter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSalesCode = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMobileNo = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.SalesMan_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.SalesMan_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtSalesCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SalesMan_MasterBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(266, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(399, 238)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSalesman_ID, Me.colSaleman_Code, Me.colSaleman_Name, Me.colMoblie_No, Me.colCounter_Name, Me.colCompany_ID, Me.colUser_ID})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colSalesman_ID
        '
        Me.colSalesman_ID.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSalesman_ID.AppearanceCell.Options.UseFont = True
        Me.colSalesman_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colSalesman_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSalesman_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSalesman_ID.AppearanceHeader.Options.UseFont = True
        Me.colSalesman_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colSalesman_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSalesman_ID.FieldName = "Salesman_ID"
        Me.colSalesman_ID.Name = "colSalesman_ID"
        '
        'colSaleman_Code
        '
        Me.colSaleman_Code.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSaleman_Code.AppearanceCell.Options.UseFont = True
        Me.colSaleman_Code.AppearanceCell.Options.UseTextOptions = True
        Me.colSaleman_Code.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSaleman_Code.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSaleman_Code.AppearanceHeader.Options.UseFont = True
        Me.colSaleman_Code.AppearanceHeader.Options.UseTextOptions = True
        Me.colSaleman_Code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSaleman_Code.Caption = "Saleman Code"
        Me.colSaleman_Code.FieldName = "Saleman_Code"
        Me.colSaleman_Code.Name = "colSaleman_Code"
        Me.colSaleman_Code.Visible = True
        Me.colSaleman_Code.VisibleIndex = 0
        '
        'colSaleman_Name
        '
        Me.colSaleman_Name.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSaleman_Name.AppearanceCell.Options.UseFont = True
        Me.colSaleman_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colSaleman_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSaleman_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSaleman_Name.AppearanceHeader.Options.UseFont = True
        Me.colSaleman_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colSaleman_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSaleman_Name.Caption = "Saleman Name"
        Me.colSaleman_Name.FieldName = "Saleman_Name"
        Me.colSaleman_Name.Name = "colSaleman_Name"
        Me.colSaleman_Name.Visible = True
        Me.colSaleman_Name.VisibleIndex = 1
        '
        'colMoblie_No
        '
        Me.colMoblie_No.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMoblie_No.AppearanceCell.Options.UseFont = True
        Me.colMoblie_No.AppearanceCell.Options.UseTextOptions = True
        Me.colMoblie_No.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoblie_No.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMoblie_No.AppearanceHeader.Options.UseFont = True
        Me.colMoblie_No.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoblie_No.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoblie_No.Caption = "Moblie No"
        Me.colMoblie_No.FieldName = "Moblie_No"
        Me.colMoblie_No.Name = "colMoblie_No"
        Me.colMoblie_No.Visible = True
        Me.colMoblie_No.VisibleIndex = 2
        '
        'colCounter_Name
        '
        Me.colCounter_Name.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCounter_Name.AppearanceCell.Options.UseFont = True
        Me.colCounter_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colCounter_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCounter_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCounter_Name.AppearanceHeader.Options.UseFont = True
        Me.colCounter_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colCounter_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCounter_Name.FieldName = "Counter_Name"
        Me.colCounter_Name.Name = "colCounter_Name"
        '
        'colCompany_ID
        '
        Me.colCompany_ID.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCompany_ID.AppearanceCell.Options.UseFont = True
        Me.colCompany_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCompany_ID.AppearanceHeader.Options.UseFont = True
        Me.colCompany_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.FieldName = "Company_ID"
        Me.colCompany_ID.Name = "colCompany_ID"
        '
        'colUser_ID
        '
        Me.colUser_ID.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUser_ID.AppearanceCell.Options.UseFont = True
        Me.colUser_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colUser_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUser_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUser_ID.AppearanceHeader.Options.UseFont = True
        Me.colUser_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUser_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUser_ID.FieldName = "User_ID"
        Me.colUser_ID.Name = "colUser_ID"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.txtSalesCode)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.txtMobileNo)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(248, 238)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 48)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Sales Code"
        '
        'txtSalesCode
        '
        Me.txtSalesCode.Location = New System.Drawing.Point(75, 44)
        Me.txtSalesCode.Name = "txtSalesCode"
        Me.txtSalesCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtSalesCode.Properties.Appearance.Options.UseFont = True
        Me.txtSalesCode.Size = New System.Drawing.Size(165, 24)
        Me.txtSalesCode.TabIndex = 0
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.txtSalesCode, ConditionValidationRule1)
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(6, 27)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(237, 20)
        Me.SeparatorControl2.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(8, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(138, 19)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "SalesMan Master"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.Delete
        Me.SimpleButton3.Location = New System.Drawing.Point(166, 144)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton3.TabIndex = 9
        Me.SimpleButton3.Text = "Delete"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 111)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Mobile No"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 77)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Sales Name"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.broom
        Me.SimpleButton2.Location = New System.Drawing.Point(86, 144)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(76, 28)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "Clear"
        '
        'txtMobileNo
        '
        Me.txtMobileNo.Location = New System.Drawing.Point(75, 103)
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtMobileNo.Properties.Appearance.Options.UseFont = True
        Me.txtMobileNo.Size = New System.Drawing.Size(165, 24)
        Me.txtMobileNo.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.txtMobileNo, ConditionValidationRule2)
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(75, 73)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(165, 24)
        Me.TextEdit1.TabIndex = 1
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit1, ConditionValidationRule3)
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Image = My.Resources.Resources.add1
        Me.btnSave.Location = New System.Drawing.Point(9, 144)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(73, 28)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Add"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Image = My.Resources.Resources.Delete
        Me.SimpleButton4.Location = New System.Drawing.Point(584, 274)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(78, 28)
        Me.SimpleButton4.TabIndex = 5
        Me.SimpleButton4.Text = "Close"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(5, 255)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(627, 20)
        Me.SeparatorControl1.TabIndex = 6
        '
        'SalesMan_MasterBindingSource
        '
        Me.SalesMan_MasterBindingSource.DataMember = "SalesMan_Master"
        Me.SalesMan_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesMan_MasterTableAdapter
        '
        Me.SalesMan_MasterTableAdapter.ClearBeforeFill = True
        '
        'SalesMan_Master
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 309)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "SalesMan_Master"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " SalesMan Master"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtSalesCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSalesman_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaleman_Code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaleman_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoblie_No As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCounter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSalesCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMobileNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents SalesMan_MasterTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
End Class
