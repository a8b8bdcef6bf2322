<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTableDetail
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Table_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.Table_MasterTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.Table_MasterTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTable_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTable_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCapacity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaiter_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaptain_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaiter_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaptain_Name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Table_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Table Detail"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(4, 23)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(285, 19)
        Me.SeparatorControl1.TabIndex = 2
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(384, 48)
        Me.PanelControl1.TabIndex = 3
        '
        'Table_MasterBindingSource
        '
        Me.Table_MasterBindingSource.DataMember = "Table_Master"
        Me.Table_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Table_MasterTableAdapter
        '
        Me.Table_MasterTableAdapter.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.Table_MasterBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(0, 48)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnDelete})
        Me.GridControl1.Size = New System.Drawing.Size(384, 327)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTable_ID, Me.colTable_Name, Me.colType, Me.colCapacity, Me.colCompany_ID, Me.colWaiter_ID, Me.colCaptain_ID, Me.colWaiter_Name, Me.colCaptain_Name})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colType
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Expression = "[Type] = 'Occupied'"
        FormatConditionRuleExpression1.PredefinedName = "Red Fill"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colType
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleExpression2.Expression = "[Type] = 'Available'"
        FormatConditionRuleExpression2.PredefinedName = "Green Fill"
        GridFormatRule2.Rule = FormatConditionRuleExpression2
        GridFormatRule3.ApplyToRow = True
        GridFormatRule3.Column = Me.colType
        GridFormatRule3.Name = "Format2"
        FormatConditionRuleExpression3.Expression = "[Type] = 'Currently Booked'"
        FormatConditionRuleExpression3.PredefinedName = "Yellow Fill, Yellow Text"
        GridFormatRule3.Rule = FormatConditionRuleExpression3
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colTable_ID
        '
        Me.colTable_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colTable_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTable_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTable_ID.AppearanceHeader.Options.UseFont = True
        Me.colTable_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colTable_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTable_ID.FieldName = "Table_ID"
        Me.colTable_ID.Name = "colTable_ID"
        Me.colTable_ID.OptionsColumn.AllowEdit = False
        Me.colTable_ID.OptionsColumn.AllowFocus = False
        '
        'colTable_Name
        '
        Me.colTable_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colTable_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTable_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTable_Name.AppearanceHeader.Options.UseFont = True
        Me.colTable_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colTable_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTable_Name.Caption = "Table Name"
        Me.colTable_Name.FieldName = "Table_Name"
        Me.colTable_Name.Name = "colTable_Name"
        Me.colTable_Name.OptionsColumn.AllowEdit = False
        Me.colTable_Name.OptionsColumn.AllowFocus = False
        Me.colTable_Name.Visible = True
        Me.colTable_Name.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.AppearanceCell.Options.UseTextOptions = True
        Me.colType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colType.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colType.AppearanceHeader.Options.UseFont = True
        Me.colType.AppearanceHeader.Options.UseTextOptions = True
        Me.colType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.OptionsColumn.AllowFocus = False
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 1
        '
        'colCapacity
        '
        Me.colCapacity.AppearanceCell.Options.UseTextOptions = True
        Me.colCapacity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCapacity.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCapacity.AppearanceHeader.Options.UseFont = True
        Me.colCapacity.AppearanceHeader.Options.UseTextOptions = True
        Me.colCapacity.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCapacity.FieldName = "Capacity"
        Me.colCapacity.Name = "colCapacity"
        Me.colCapacity.OptionsColumn.AllowEdit = False
        Me.colCapacity.OptionsColumn.AllowFocus = False
        Me.colCapacity.Visible = True
        Me.colCapacity.VisibleIndex = 2
        '
        'colCompany_ID
        '
        Me.colCompany_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCompany_ID.AppearanceHeader.Options.UseFont = True
        Me.colCompany_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colCompany_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCompany_ID.FieldName = "Company_ID"
        Me.colCompany_ID.Name = "colCompany_ID"
        Me.colCompany_ID.OptionsColumn.AllowEdit = False
        Me.colCompany_ID.OptionsColumn.AllowFocus = False
        '
        'colWaiter_ID
        '
        Me.colWaiter_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colWaiter_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWaiter_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWaiter_ID.AppearanceHeader.Options.UseFont = True
        Me.colWaiter_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colWaiter_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWaiter_ID.FieldName = "Waiter_ID"
        Me.colWaiter_ID.Name = "colWaiter_ID"
        Me.colWaiter_ID.OptionsColumn.AllowEdit = False
        Me.colWaiter_ID.OptionsColumn.AllowFocus = False
        '
        'colCaptain_ID
        '
        Me.colCaptain_ID.AppearanceCell.Options.UseTextOptions = True
        Me.colCaptain_ID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCaptain_ID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCaptain_ID.AppearanceHeader.Options.UseFont = True
        Me.colCaptain_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.colCaptain_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCaptain_ID.FieldName = "Captain_ID"
        Me.colCaptain_ID.Name = "colCaptain_ID"
        Me.colCaptain_ID.OptionsColumn.AllowEdit = False
        Me.colCaptain_ID.OptionsColumn.AllowFocus = False
        '
        'colWaiter_Name
        '
        Me.colWaiter_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colWaiter_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWaiter_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWaiter_Name.AppearanceHeader.Options.UseFont = True
        Me.colWaiter_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colWaiter_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWaiter_Name.Caption = "Waiter Name"
        Me.colWaiter_Name.FieldName = "Waiter_Name"
        Me.colWaiter_Name.Name = "colWaiter_Name"
        Me.colWaiter_Name.OptionsColumn.AllowEdit = False
        Me.colWaiter_Name.OptionsColumn.AllowFocus = False
        '
        'colCaptain_Name
        '
        Me.colCaptain_Name.AppearanceCell.Options.UseTextOptions = True
        Me.colCaptain_Name.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCaptain_Name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCaptain_Name.AppearanceHeader.Options.UseFont = True
        Me.colCaptain_Name.AppearanceHeader.Options.UseTextOptions = True
        Me.colCaptain_Name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCaptain_Name.Caption = "Captain Name"
        Me.colCaptain_Name.FieldName = "Captain_Name"
        Me.colCaptain_Name.Name = "colCaptain_Name"
        Me.colCaptain_Name.OptionsColumn.AllowEdit = False
        Me.colCaptain_Name.OptionsColumn.AllowFocus = False
        '
        'btnDelete
        '
        Me.btnDelete.AutoHeight = False
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleLeft, My.Resources.Delete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'FrmTableDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 375)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmTableDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Table Detail"
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.Table_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Table_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents Table_MasterTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.Table_MasterTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTable_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTable_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCapacity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaiter_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaptain_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaiter_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaptain_Name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
