<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PosReceipt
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
        Dim StubGlyphOptions1 As DevExpress.Utils.Drawing.StubGlyphOptions = New DevExpress.Utils.Drawing.StubGlyphOptions()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LblPayment = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.ReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.BusinessBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.BanksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NoteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ImageComboBoxEdit1 = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.AmountSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CompanyTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        Me.BusinessTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter()
        Me.BanksTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter()
        Me.ReceiptTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.ReceiptTableAdapter()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.LblPayment)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DateDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.NoteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImageComboBoxEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.AmountSpinEdit)
        Me.DataLayoutControl1.DataSource = Me.ReceiptBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(345, 267)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'LblPayment
        '
        Me.LblPayment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPayment.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LblPayment.Appearance.Options.UseFont = True
        Me.LblPayment.Appearance.Options.UseForeColor = True
        Me.LblPayment.Location = New System.Drawing.Point(109, 232)
        Me.LblPayment.Name = "LblPayment"
        Me.LblPayment.Size = New System.Drawing.Size(28, 16)
        Me.LblPayment.StyleController = Me.DataLayoutControl1
        Me.LblPayment.TabIndex = 33
        Me.LblPayment.Text = "0.00"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Image = Global.LanroVel.My.Resources.Resources.Checked_32px
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseImage = True
        Me.LabelControl1.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(159, 36)
        Me.LabelControl1.StyleController = Me.DataLayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "Payment done!"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = Global.LanroVel.My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(141, 232)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(192, 23)
        Me.SimpleButton1.StyleController = Me.DataLayoutControl1
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Save"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(12, 185)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Amount comes in bank?"
        Me.CheckEdit1.Size = New System.Drawing.Size(134, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 10
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Business Name", True))
        Me.LookUpEdit1.Location = New System.Drawing.Point(109, 60)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.LookUpEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Business Name", "Business Name", 81, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User Name", "User Name", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.BusinessBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "Business Name"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "id"
        Me.LookUpEdit1.Size = New System.Drawing.Size(224, 20)
        Me.LookUpEdit1.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit1.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.LookUpEdit1, ConditionValidationRule1)
        '
        'ReceiptBindingSource
        '
        Me.ReceiptBindingSource.DataMember = "Receipt"
        Me.ReceiptBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BusinessBindingSource
        '
        Me.BusinessBindingSource.DataMember = "Business"
        Me.BusinessBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DateDateEdit
        '
        Me.DateDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Date", True))
        Me.DateDateEdit.EditValue = Nothing
        Me.DateDateEdit.Location = New System.Drawing.Point(109, 84)
        Me.DateDateEdit.Name = "DateDateEdit"
        Me.DateDateEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DateDateEdit.Properties.Appearance.Options.UseFont = True
        Me.DateDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDateEdit.Size = New System.Drawing.Size(224, 20)
        Me.DateDateEdit.StyleController = Me.DataLayoutControl1
        Me.DateDateEdit.TabIndex = 5
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Account Name", True))
        Me.LookUpEdit2.Location = New System.Drawing.Point(109, 208)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.LookUpEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Bank Name", "Bank Name", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DataSource = Me.BanksBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "Bank Name"
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Properties.ValueMember = "id"
        Me.LookUpEdit2.Size = New System.Drawing.Size(224, 20)
        Me.LookUpEdit2.StyleController = Me.DataLayoutControl1
        Me.LookUpEdit2.TabIndex = 8
        '
        'BanksBindingSource
        '
        Me.BanksBindingSource.DataMember = "Banks"
        Me.BanksBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'NoteTextEdit
        '
        Me.NoteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Note", True))
        Me.NoteTextEdit.Location = New System.Drawing.Point(109, 156)
        Me.NoteTextEdit.Name = "NoteTextEdit"
        Me.NoteTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NoteTextEdit.Properties.Appearance.Options.UseFont = True
        Me.NoteTextEdit.Size = New System.Drawing.Size(224, 20)
        Me.NoteTextEdit.StyleController = Me.DataLayoutControl1
        Me.NoteTextEdit.TabIndex = 9
        '
        'ImageComboBoxEdit1
        '
        Me.BehaviorManager1.SetBehaviors(Me.ImageComboBoxEdit1, New DevExpress.Utils.Behaviors.Behavior() {DevExpress.Utils.Behaviors.Common.StubGlyphBehavior.Create(GetType(DevExpress.XtraEditors.Behaviors.StubGlyphBehaviorSourceForImageComboBox), StubGlyphOptions1, New System.Drawing.Size(16, 16))})
        Me.ImageComboBoxEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Payment Method", True))
        Me.ImageComboBoxEdit1.Location = New System.Drawing.Point(109, 132)
        Me.ImageComboBoxEdit1.Name = "ImageComboBoxEdit1"
        Me.ImageComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ImageComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ImageComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImageComboBoxEdit1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cash", "Cash", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cheque", "Cheque", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online Payment", "Online Payment", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Wallet", "Wallet", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("RTGS", "RTGS", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("NEFT", "NEFT", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("IMPS", "IMPS", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Other", "Other", -1)})
        Me.ImageComboBoxEdit1.Size = New System.Drawing.Size(224, 20)
        Me.ImageComboBoxEdit1.StyleController = Me.DataLayoutControl1
        Me.ImageComboBoxEdit1.TabIndex = 31
        '
        'AmountSpinEdit
        '
        Me.AmountSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ReceiptBindingSource, "Amount", True))
        Me.AmountSpinEdit.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AmountSpinEdit.Location = New System.Drawing.Point(109, 108)
        Me.AmountSpinEdit.Name = "AmountSpinEdit"
        Me.AmountSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.AmountSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.AmountSpinEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AmountSpinEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AmountSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AmountSpinEdit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.AmountSpinEdit.Properties.Mask.EditMask = "F"
        Me.AmountSpinEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.AmountSpinEdit.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.AmountSpinEdit.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AmountSpinEdit.Size = New System.Drawing.Size(224, 20)
        Me.AmountSpinEdit.StyleController = Me.DataLayoutControl1
        Me.AmountSpinEdit.TabIndex = 32
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(345, 267)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.ItemForDate, Me.ItemForAmount, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.ItemForNote, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem7})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(325, 247)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.Control = Me.LookUpEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem1.Name = "ItemForBusiness Name"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(325, 24)
        Me.LayoutControlItem1.Text = "Business Name"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(94, 14)
        '
        'ItemForDate
        '
        Me.ItemForDate.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForDate.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForDate.Control = Me.DateDateEdit
        Me.ItemForDate.Location = New System.Drawing.Point(0, 72)
        Me.ItemForDate.Name = "ItemForDate"
        Me.ItemForDate.Size = New System.Drawing.Size(325, 24)
        Me.ItemForDate.Text = "Date"
        Me.ItemForDate.TextSize = New System.Drawing.Size(94, 14)
        '
        'ItemForAmount
        '
        Me.ItemForAmount.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForAmount.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForAmount.Control = Me.AmountSpinEdit
        Me.ItemForAmount.Location = New System.Drawing.Point(0, 96)
        Me.ItemForAmount.Name = "ItemForAmount"
        Me.ItemForAmount.Size = New System.Drawing.Size(325, 24)
        Me.ItemForAmount.Text = "Amount"
        Me.ItemForAmount.TextSize = New System.Drawing.Size(94, 14)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.ImageComboBoxEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem2.Name = "ItemForPayment Method"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(325, 24)
        Me.LayoutControlItem2.Text = "Payment Method"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(94, 14)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.LookUpEdit2
        Me.LayoutControlItem3.Enabled = False
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 196)
        Me.LayoutControlItem3.Name = "ItemForAccount Name"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(325, 24)
        Me.LayoutControlItem3.Text = "Account Name"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 14)
        '
        'ItemForNote
        '
        Me.ItemForNote.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForNote.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForNote.Control = Me.NoteTextEdit
        Me.ItemForNote.Location = New System.Drawing.Point(0, 144)
        Me.ItemForNote.Name = "ItemForNote"
        Me.ItemForNote.Size = New System.Drawing.Size(325, 24)
        Me.ItemForNote.Text = "Note"
        Me.ItemForNote.TextSize = New System.Drawing.Size(94, 14)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.Control = Me.CheckEdit1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(138, 28)
        Me.LayoutControlItem4.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 5, 0)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.SimpleButton1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(129, 220)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(196, 27)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.LabelControl1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 10)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(325, 48)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmptySpaceItem2.AppearanceItemCaption.Options.UseFont = True
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(138, 168)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(187, 28)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.LblPayment
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 220)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(129, 27)
        Me.LayoutControlItem7.Text = "ledger"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(94, 14)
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
        'BusinessTableAdapter
        '
        Me.BusinessTableAdapter.ClearBeforeFill = True
        '
        'BanksTableAdapter
        '
        Me.BanksTableAdapter.ClearBeforeFill = True
        '
        'ReceiptTableAdapter
        '
        Me.ReceiptTableAdapter.ClearBeforeFill = True
        '
        'PosReceipt
        '
        Me.AcceptButton = Me.SimpleButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 267)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "PosReceipt"
        Me.Text = " New Receipt"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BanksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents DateDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NoteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ReceiptTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.ReceiptTableAdapter
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BanksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BanksTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BanksTableAdapter
    Friend WithEvents BusinessBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusinessTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.BusinessTableAdapter
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ImageComboBoxEdit1 As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents AmountSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
End Class
