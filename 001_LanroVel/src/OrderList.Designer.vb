<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderList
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ParkBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalInvoice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalIGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalSGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalCESS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrandTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepUnPark = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColSalesman_ID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColTable_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnparkandDel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUnpark = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.ParkTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ParkTableAdapter()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.Panel2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1030, 495)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ParkBindingSource1
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 42)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepUnPark})
        Me.GridControl3.Size = New System.Drawing.Size(1026, 451)
        Me.GridControl3.TabIndex = 9
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'ParkBindingSource1
        '
        Me.ParkBindingSource1.DataMember = "Park"
        Me.ParkBindingSource1.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView4.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.GroupFooter.Options.UseTextOptions = True
        Me.GridView4.Appearance.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView4.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.GroupRow.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.colInvoiceID, Me.colBusinessName, Me.GridColumn11, Me.colTotalInvoice, Me.GridColumn12, Me.colTotalTaxable, Me.colTotalTax, Me.colTotalIGST, Me.colTotalSGST, Me.colTotalCGST, Me.colTotalCESS, Me.colGrandTotal, Me.GridColumn13, Me.ColSalesman_ID1, Me.ColTable_ID})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.ReadOnly = True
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
        Me.colInvoiceID.FieldName = "Invoice ID"
        Me.colInvoiceID.Name = "colInvoiceID"
        Me.colInvoiceID.OptionsColumn.AllowEdit = False
        Me.colInvoiceID.OptionsColumn.AllowFocus = False
        '
        'colBusinessName
        '
        Me.colBusinessName.FieldName = "Business Name"
        Me.colBusinessName.Name = "colBusinessName"
        Me.colBusinessName.OptionsColumn.AllowEdit = False
        Me.colBusinessName.OptionsColumn.AllowFocus = False
        Me.colBusinessName.Visible = True
        Me.colBusinessName.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.FieldName = "Company Code"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'colTotalInvoice
        '
        Me.colTotalInvoice.FieldName = "Total Invoice"
        Me.colTotalInvoice.Name = "colTotalInvoice"
        Me.colTotalInvoice.OptionsColumn.AllowEdit = False
        Me.colTotalInvoice.OptionsColumn.AllowFocus = False
        Me.colTotalInvoice.Visible = True
        Me.colTotalInvoice.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "Total Discount"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        '
        'colTotalTaxable
        '
        Me.colTotalTaxable.FieldName = "Total Taxable"
        Me.colTotalTaxable.Name = "colTotalTaxable"
        Me.colTotalTaxable.OptionsColumn.AllowEdit = False
        Me.colTotalTaxable.OptionsColumn.AllowFocus = False
        Me.colTotalTaxable.Visible = True
        Me.colTotalTaxable.VisibleIndex = 4
        '
        'colTotalTax
        '
        Me.colTotalTax.FieldName = "Total Tax"
        Me.colTotalTax.Name = "colTotalTax"
        Me.colTotalTax.OptionsColumn.AllowEdit = False
        Me.colTotalTax.OptionsColumn.AllowFocus = False
        Me.colTotalTax.Visible = True
        Me.colTotalTax.VisibleIndex = 5
        '
        'colTotalIGST
        '
        Me.colTotalIGST.FieldName = "Total IGST"
        Me.colTotalIGST.Name = "colTotalIGST"
        Me.colTotalIGST.OptionsColumn.AllowEdit = False
        Me.colTotalIGST.OptionsColumn.AllowFocus = False
        Me.colTotalIGST.Visible = True
        Me.colTotalIGST.VisibleIndex = 6
        '
        'colTotalSGST
        '
        Me.colTotalSGST.FieldName = "Total SGST"
        Me.colTotalSGST.Name = "colTotalSGST"
        Me.colTotalSGST.OptionsColumn.AllowEdit = False
        Me.colTotalSGST.OptionsColumn.AllowFocus = False
        Me.colTotalSGST.Visible = True
        Me.colTotalSGST.VisibleIndex = 7
        '
        'colTotalCGST
        '
        Me.colTotalCGST.FieldName = "Total CGST"
        Me.colTotalCGST.Name = "colTotalCGST"
        Me.colTotalCGST.OptionsColumn.AllowEdit = False
        Me.colTotalCGST.OptionsColumn.AllowFocus = False
        Me.colTotalCGST.Visible = True
        Me.colTotalCGST.VisibleIndex = 8
        '
        'colTotalCESS
        '
        Me.colTotalCESS.FieldName = "Total CESS"
        Me.colTotalCESS.Name = "colTotalCESS"
        Me.colTotalCESS.OptionsColumn.AllowEdit = False
        Me.colTotalCESS.OptionsColumn.AllowFocus = False
        Me.colTotalCESS.Visible = True
        Me.colTotalCESS.VisibleIndex = 9
        '
        'colGrandTotal
        '
        Me.colGrandTotal.FieldName = "Grand Total"
        Me.colGrandTotal.Name = "colGrandTotal"
        Me.colGrandTotal.OptionsColumn.AllowEdit = False
        Me.colGrandTotal.OptionsColumn.AllowFocus = False
        Me.colGrandTotal.Visible = True
        Me.colGrandTotal.VisibleIndex = 10
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Action"
        Me.GridColumn13.ColumnEdit = Me.RepUnPark
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 11
        '
        'RepUnPark
        '
        Me.RepUnPark.AutoHeight = False
        Me.RepUnPark.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, My.Resources.Resources.WorkflowComplete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepUnPark.Name = "RepUnPark"
        Me.RepUnPark.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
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
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.SimpleButton12)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1026, 40)
        Me.PanelControl2.TabIndex = 12
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseBorderColor = True
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.Appearance.Options.UseForeColor = True
        Me.SimpleButton12.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton12.Location = New System.Drawing.Point(952, 5)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(66, 29)
        Me.SimpleButton12.TabIndex = 10
        Me.SimpleButton12.Text = "Close"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.btnUnparkandDel)
        Me.Panel2.Controls.Add(Me.btnUnpark)
        Me.Panel2.Controls.Add(Me.LabelControl13)
        Me.Panel2.Location = New System.Drawing.Point(275, 311)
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
        'ParkTableAdapter
        '
        Me.ParkTableAdapter.ClearBeforeFill = True
        '
        'OrderList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 495)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "OrderList"
        Me.Text = "  Order List"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepUnPark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUnparkandDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUnpark As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalInvoice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalTax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalIGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalSGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalCGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrandTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepUnPark As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ColSalesman_ID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColTable_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ParkBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents ParkTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.ParkTableAdapter
End Class
