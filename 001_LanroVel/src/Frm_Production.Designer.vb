<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Production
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.txtUnitRow = New DevExpress.XtraEditors.TextEdit()
        Me.txtUnititem = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblpItem = New DevExpress.XtraEditors.LabelControl()
        Me.lblPRowItem = New DevExpress.XtraEditors.LabelControl()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmdPItem = New DevExpress.XtraEditors.LookUpEdit()
        Me.cmdPRow = New DevExpress.XtraEditors.LookUpEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColItemName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColP_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColUnit_Measurement = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnitRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnititem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmdPItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(18, 7)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(199, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Production  Composition"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(9, 25)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(518, 18)
        Me.SeparatorControl1.TabIndex = 1
        '
        'txtUnitRow
        '
        Me.txtUnitRow.EditValue = "1"
        Me.txtUnitRow.Location = New System.Drawing.Point(248, 78)
        Me.txtUnitRow.Name = "txtUnitRow"
        Me.txtUnitRow.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtUnitRow.Properties.Appearance.Options.UseFont = True
        Me.txtUnitRow.Size = New System.Drawing.Size(100, 20)
        Me.txtUnitRow.TabIndex = 3
        '
        'txtUnititem
        '
        Me.txtUnititem.EditValue = "1"
        Me.txtUnititem.Location = New System.Drawing.Point(248, 50)
        Me.txtUnititem.Name = "txtUnititem"
        Me.txtUnititem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtUnititem.Properties.Appearance.Options.UseFont = True
        Me.txtUnititem.Size = New System.Drawing.Size(100, 20)
        Me.txtUnititem.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 53)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Production Item"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 80)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 14)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Production Row "
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(214, 81)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "Unit"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(214, 53)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Unit"
        '
        'lblpItem
        '
        Me.lblpItem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblpItem.Appearance.Options.UseFont = True
        Me.lblpItem.Location = New System.Drawing.Point(354, 53)
        Me.lblpItem.Name = "lblpItem"
        Me.lblpItem.Size = New System.Drawing.Size(0, 14)
        Me.lblpItem.TabIndex = 11
        '
        'lblPRowItem
        '
        Me.lblPRowItem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPRowItem.Appearance.Options.UseFont = True
        Me.lblPRowItem.Location = New System.Drawing.Point(435, 80)
        Me.lblPRowItem.Name = "lblPRowItem"
        Me.lblPRowItem.Size = New System.Drawing.Size(0, 14)
        Me.lblPRowItem.TabIndex = 12
        '
        'BtnAdd
        '
        Me.BtnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnAdd.Appearance.Options.UseFont = True
        Me.BtnAdd.Image = My.Resources.Resources.add1
        Me.BtnAdd.Location = New System.Drawing.Point(354, 75)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(61, 26)
        Me.BtnAdd.TabIndex = 4
        Me.BtnAdd.Text = "Add"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Controls.Add(Me.BtnAdd)
        Me.PanelControl1.Controls.Add(Me.lblPRowItem)
        Me.PanelControl1.Controls.Add(Me.txtUnitRow)
        Me.PanelControl1.Controls.Add(Me.lblpItem)
        Me.PanelControl1.Controls.Add(Me.txtUnititem)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.cmdPItem)
        Me.PanelControl1.Controls.Add(Me.cmdPRow)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(556, 140)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(251, 115)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(8, 14)
        Me.LabelControl11.TabIndex = 17
        Me.LabelControl11.Text = "0"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(214, 115)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl10.TabIndex = 16
        Me.LabelControl10.Text = "Total"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(98, 115)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(8, 14)
        Me.LabelControl9.TabIndex = 15
        Me.LabelControl9.Text = "0"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 115)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(81, 14)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Per Unit Cost"
        '
        'cmdPItem
        '
        Me.cmdPItem.Location = New System.Drawing.Point(107, 50)
        Me.cmdPItem.Name = "cmdPItem"
        Me.cmdPItem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cmdPItem.Properties.Appearance.Options.UseFont = True
        Me.cmdPItem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmdPItem.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Item Name", "Item Name")})
        Me.cmdPItem.Properties.NullText = ""
        Me.cmdPItem.Size = New System.Drawing.Size(100, 20)
        Me.cmdPItem.TabIndex = 0
        '
        'cmdPRow
        '
        Me.cmdPRow.Location = New System.Drawing.Point(107, 78)
        Me.cmdPRow.Name = "cmdPRow"
        Me.cmdPRow.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cmdPRow.Properties.Appearance.Options.UseFont = True
        Me.cmdPRow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmdPRow.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("id", "id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Item Name", "Item Name")})
        Me.cmdPRow.Properties.NullText = ""
        Me.cmdPRow.Size = New System.Drawing.Size(100, 20)
        Me.cmdPRow.TabIndex = 2
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 140)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(556, 197)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColID, Me.ColItemName, Me.ColP_ID, Me.ColUnit, Me.ColUnit_Measurement, Me.ColCost})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'ColID
        '
        Me.ColID.AppearanceHeader.Options.UseTextOptions = True
        Me.ColID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColID.Caption = "ID"
        Me.ColID.FieldName = "ID"
        Me.ColID.Name = "ColID"
        Me.ColID.OptionsColumn.AllowEdit = False
        '
        'ColItemName
        '
        Me.ColItemName.AppearanceHeader.Options.UseTextOptions = True
        Me.ColItemName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColItemName.Caption = "Item Name"
        Me.ColItemName.FieldName = "Item Name"
        Me.ColItemName.Name = "ColItemName"
        Me.ColItemName.OptionsColumn.AllowEdit = False
        Me.ColItemName.Visible = True
        Me.ColItemName.VisibleIndex = 0
        '
        'ColP_ID
        '
        Me.ColP_ID.AppearanceHeader.Options.UseTextOptions = True
        Me.ColP_ID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColP_ID.Caption = "P_ItemID"
        Me.ColP_ID.FieldName = "P_ItemID"
        Me.ColP_ID.Name = "ColP_ID"
        Me.ColP_ID.OptionsColumn.AllowEdit = False
        '
        'ColUnit
        '
        Me.ColUnit.AppearanceHeader.Options.UseTextOptions = True
        Me.ColUnit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColUnit.Caption = "Unit"
        Me.ColUnit.FieldName = "Unit"
        Me.ColUnit.Name = "ColUnit"
        Me.ColUnit.Visible = True
        Me.ColUnit.VisibleIndex = 1
        '
        'ColUnit_Measurement
        '
        Me.ColUnit_Measurement.AppearanceHeader.Options.UseTextOptions = True
        Me.ColUnit_Measurement.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColUnit_Measurement.Caption = "Measurement"
        Me.ColUnit_Measurement.FieldName = "Unit_Measurement"
        Me.ColUnit_Measurement.Name = "ColUnit_Measurement"
        Me.ColUnit_Measurement.OptionsColumn.AllowEdit = False
        Me.ColUnit_Measurement.Visible = True
        Me.ColUnit_Measurement.VisibleIndex = 2
        '
        'ColCost
        '
        Me.ColCost.AppearanceHeader.Options.UseTextOptions = True
        Me.ColCost.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColCost.Caption = "Cost"
        Me.ColCost.FieldName = "Cost"
        Me.ColCost.Name = "ColCost"
        Me.ColCost.OptionsColumn.AllowEdit = False
        Me.ColCost.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Cost", "SUM={0:0.##}")})
        Me.ColCost.Visible = True
        Me.ColCost.VisibleIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnClose)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnSave)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 337)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(556, 45)
        Me.PanelControl2.TabIndex = 16
        '
        'BtnClose
        '
        Me.BtnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClose.Appearance.Options.UseFont = True
        Me.BtnClose.Image = My.Resources.Resources.Delete
        Me.BtnClose.Location = New System.Drawing.Point(177, 8)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(75, 28)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "Close"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.broom
        Me.BtnClear.Location = New System.Drawing.Point(96, 8)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(75, 28)
        Me.BtnClear.TabIndex = 1
        Me.BtnClear.Text = "Clear"
        '
        'BtnSave
        '
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.save__1_
        Me.BtnSave.Location = New System.Drawing.Point(15, 8)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 28)
        Me.BtnSave.TabIndex = 0
        Me.BtnSave.Text = "Save"
        '
        'Frm_Production
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 382)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "Frm_Production"
        Me.Text = " Production"
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnitRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnititem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cmdPItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdPRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents txtUnitRow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUnititem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblpItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPRowItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPItem As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdPRow As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ColID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColUnit_Measurement As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColItemName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCost As DevExpress.XtraGrid.Columns.GridColumn
End Class
