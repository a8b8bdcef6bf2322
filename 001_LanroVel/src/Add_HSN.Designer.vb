<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_HSN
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
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.HSN_CodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.HSNBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.DescriptionMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SGSTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CESSTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForHSN_Code = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCGST = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCESS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.HSNTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.HSNTableAdapter()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.HSN_CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSNBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionMemoEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CESSTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForHSN_Code, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.HSN_CodeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescriptionMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SGSTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CESSTextEdit)
        Me.DataLayoutControl1.DataSource = Me.HSNBindingSource
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 27)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(275, 242)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'HSN_CodeTextEdit
        '
        Me.HSN_CodeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "HSN_Code", True))
        Me.HSN_CodeTextEdit.Location = New System.Drawing.Point(75, 12)
        Me.HSN_CodeTextEdit.Name = "HSN_CodeTextEdit"
        Me.HSN_CodeTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.HSN_CodeTextEdit.Properties.Appearance.Options.UseFont = True
        Me.HSN_CodeTextEdit.Size = New System.Drawing.Size(188, 20)
        Me.HSN_CodeTextEdit.StyleController = Me.DataLayoutControl1
        Me.HSN_CodeTextEdit.TabIndex = 4
        '
        'HSNBindingSource
        '
        Me.HSNBindingSource.DataMember = "HSN"
        Me.HSNBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescriptionMemoEdit
        '
        Me.DescriptionMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "Description", True))
        Me.DescriptionMemoEdit.Location = New System.Drawing.Point(75, 36)
        Me.DescriptionMemoEdit.Name = "DescriptionMemoEdit"
        Me.DescriptionMemoEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DescriptionMemoEdit.Properties.Appearance.Options.UseFont = True
        Me.DescriptionMemoEdit.Size = New System.Drawing.Size(188, 146)
        Me.DescriptionMemoEdit.StyleController = Me.DataLayoutControl1
        Me.DescriptionMemoEdit.TabIndex = 5
        '
        'IGSTTextEdit
        '
        Me.IGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "IGST", True))
        Me.IGSTTextEdit.Location = New System.Drawing.Point(75, 186)
        Me.IGSTTextEdit.Name = "IGSTTextEdit"
        Me.IGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.IGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.IGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.IGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.IGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.IGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.IGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.IGSTTextEdit.Size = New System.Drawing.Size(60, 20)
        Me.IGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.IGSTTextEdit.TabIndex = 6
        '
        'CGSTTextEdit
        '
        Me.CGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "CGST", True))
        Me.CGSTTextEdit.Location = New System.Drawing.Point(202, 186)
        Me.CGSTTextEdit.Name = "CGSTTextEdit"
        Me.CGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.CGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CGSTTextEdit.Size = New System.Drawing.Size(61, 20)
        Me.CGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.CGSTTextEdit.TabIndex = 7
        '
        'SGSTTextEdit
        '
        Me.SGSTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "SGST", True))
        Me.SGSTTextEdit.Location = New System.Drawing.Point(75, 210)
        Me.SGSTTextEdit.Name = "SGSTTextEdit"
        Me.SGSTTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SGSTTextEdit.Properties.Appearance.Options.UseFont = True
        Me.SGSTTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.SGSTTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SGSTTextEdit.Properties.Mask.EditMask = "F"
        Me.SGSTTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.SGSTTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.SGSTTextEdit.Size = New System.Drawing.Size(60, 20)
        Me.SGSTTextEdit.StyleController = Me.DataLayoutControl1
        Me.SGSTTextEdit.TabIndex = 8
        '
        'CESSTextEdit
        '
        Me.CESSTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.HSNBindingSource, "CESS", True))
        Me.CESSTextEdit.Location = New System.Drawing.Point(202, 210)
        Me.CESSTextEdit.Name = "CESSTextEdit"
        Me.CESSTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CESSTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CESSTextEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.CESSTextEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CESSTextEdit.Properties.Mask.EditMask = "F"
        Me.CESSTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.CESSTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CESSTextEdit.Size = New System.Drawing.Size(61, 20)
        Me.CESSTextEdit.StyleController = Me.DataLayoutControl1
        Me.CESSTextEdit.TabIndex = 9
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(275, 242)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForHSN_Code, Me.ItemForDescription, Me.ItemForIGST, Me.ItemForSGST, Me.ItemForCGST, Me.ItemForCESS})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(255, 222)
        '
        'ItemForHSN_Code
        '
        Me.ItemForHSN_Code.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForHSN_Code.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForHSN_Code.Control = Me.HSN_CodeTextEdit
        Me.ItemForHSN_Code.Location = New System.Drawing.Point(0, 0)
        Me.ItemForHSN_Code.Name = "ItemForHSN_Code"
        Me.ItemForHSN_Code.Size = New System.Drawing.Size(255, 24)
        Me.ItemForHSN_Code.Text = "HSN Code"
        Me.ItemForHSN_Code.TextSize = New System.Drawing.Size(60, 14)
        '
        'ItemForDescription
        '
        Me.ItemForDescription.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDescription.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDescription.Control = Me.DescriptionMemoEdit
        Me.ItemForDescription.Location = New System.Drawing.Point(0, 24)
        Me.ItemForDescription.Name = "ItemForDescription"
        Me.ItemForDescription.Size = New System.Drawing.Size(255, 150)
        Me.ItemForDescription.StartNewLine = True
        Me.ItemForDescription.Text = "Description"
        Me.ItemForDescription.TextSize = New System.Drawing.Size(60, 14)
        '
        'ItemForIGST
        '
        Me.ItemForIGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForIGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForIGST.Control = Me.IGSTTextEdit
        Me.ItemForIGST.Location = New System.Drawing.Point(0, 174)
        Me.ItemForIGST.Name = "ItemForIGST"
        Me.ItemForIGST.Size = New System.Drawing.Size(127, 24)
        Me.ItemForIGST.Text = "IGST"
        Me.ItemForIGST.TextSize = New System.Drawing.Size(60, 14)
        '
        'ItemForSGST
        '
        Me.ItemForSGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForSGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForSGST.Control = Me.SGSTTextEdit
        Me.ItemForSGST.Location = New System.Drawing.Point(0, 198)
        Me.ItemForSGST.Name = "ItemForSGST"
        Me.ItemForSGST.Size = New System.Drawing.Size(127, 24)
        Me.ItemForSGST.Text = "SGST"
        Me.ItemForSGST.TextSize = New System.Drawing.Size(60, 14)
        '
        'ItemForCGST
        '
        Me.ItemForCGST.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCGST.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCGST.Control = Me.CGSTTextEdit
        Me.ItemForCGST.Location = New System.Drawing.Point(127, 174)
        Me.ItemForCGST.Name = "ItemForCGST"
        Me.ItemForCGST.Size = New System.Drawing.Size(128, 24)
        Me.ItemForCGST.Text = "CGST"
        Me.ItemForCGST.TextSize = New System.Drawing.Size(60, 14)
        '
        'ItemForCESS
        '
        Me.ItemForCESS.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForCESS.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForCESS.Control = Me.CESSTextEdit
        Me.ItemForCESS.Location = New System.Drawing.Point(127, 198)
        Me.ItemForCESS.Name = "ItemForCESS"
        Me.ItemForCESS.Size = New System.Drawing.Size(128, 24)
        Me.ItemForCESS.Text = "CESS"
        Me.ItemForCESS.TextSize = New System.Drawing.Size(60, 14)
        '
        'HSNTableAdapter
        '
        Me.HSNTableAdapter.ClearBeforeFill = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(177, 14)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Add HSN Code based on GST"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(188, 263)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 27)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "Save"
        '
        'Add_HSN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(277, 299)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "Add_HSN"
        Me.Text = "  Add HSN"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.HSN_CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSNBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionMemoEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SGSTTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CESSTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForHSN_Code, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForSGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCGST, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCESS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents HSNBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSNTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.HSNTableAdapter
    Friend WithEvents HSN_CodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescriptionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SGSTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CESSTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForHSN_Code As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescription As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSGST As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCESS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

End Class
