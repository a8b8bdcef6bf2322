<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_Users_New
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
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.LoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New LanroVel.DrateNex_OfficeDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserPassword = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoleMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coluserid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_ISManager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Col_IsPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAdjust_Pwd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColIsKot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColIsCaptain = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.LoginTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.LoginTableAdapter()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit4 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdjustPwd = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdjustPwd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colUserName
        '
        Me.colUserName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUserName.AppearanceCell.Options.UseFont = True
        Me.colUserName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUserName.AppearanceHeader.Options.UseFont = True
        Me.colUserName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.Caption = "Name"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LoginBindingSource
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(266, 18)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnDelete})
        Me.GridControl1.Size = New System.Drawing.Size(514, 327)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LoginBindingSource
        '
        Me.LoginBindingSource.DataMember = "Login"
        Me.LoginBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colUserName, Me.colUserPassword, Me.colRoleMode, Me.colJson, Me.coluserid, Me.Col_ISManager, Me.Col_IsPOS, Me.ColAdjust_Pwd, Me.ColIsKot, Me.ColIsCaptain})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colid
        '
        Me.colid.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceCell.Options.UseFont = True
        Me.colid.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceHeader.Options.UseFont = True
        Me.colid.AppearanceHeader.Options.UseTextOptions = True
        Me.colid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colid.Caption = "ID"
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'colUserPassword
        '
        Me.colUserPassword.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUserPassword.AppearanceCell.Options.UseFont = True
        Me.colUserPassword.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUserPassword.AppearanceHeader.Options.UseFont = True
        Me.colUserPassword.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserPassword.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserPassword.Caption = "Password"
        Me.colUserPassword.FieldName = "UserPassword"
        Me.colUserPassword.Name = "colUserPassword"
        Me.colUserPassword.OptionsColumn.AllowEdit = False
        Me.colUserPassword.OptionsColumn.AllowFocus = False
        Me.colUserPassword.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colRoleMode
        '
        Me.colRoleMode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRoleMode.AppearanceCell.Options.UseFont = True
        Me.colRoleMode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRoleMode.AppearanceHeader.Options.UseFont = True
        Me.colRoleMode.AppearanceHeader.Options.UseTextOptions = True
        Me.colRoleMode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRoleMode.FieldName = "RoleMode"
        Me.colRoleMode.Name = "colRoleMode"
        Me.colRoleMode.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colJson
        '
        Me.colJson.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJson.AppearanceCell.Options.UseFont = True
        Me.colJson.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJson.AppearanceHeader.Options.UseFont = True
        Me.colJson.AppearanceHeader.Options.UseTextOptions = True
        Me.colJson.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJson.FieldName = "Json"
        Me.colJson.Name = "colJson"
        '
        'coluserid
        '
        Me.coluserid.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coluserid.AppearanceCell.Options.UseFont = True
        Me.coluserid.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coluserid.AppearanceHeader.Options.UseFont = True
        Me.coluserid.AppearanceHeader.Options.UseTextOptions = True
        Me.coluserid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coluserid.FieldName = "userid"
        Me.coluserid.Name = "coluserid"
        '
        'Col_ISManager
        '
        Me.Col_ISManager.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Col_ISManager.AppearanceCell.Options.UseFont = True
        Me.Col_ISManager.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Col_ISManager.AppearanceHeader.Options.UseFont = True
        Me.Col_ISManager.AppearanceHeader.Options.UseTextOptions = True
        Me.Col_ISManager.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Col_ISManager.Caption = "IS Manager"
        Me.Col_ISManager.FieldName = "ISManager"
        Me.Col_ISManager.Name = "Col_ISManager"
        Me.Col_ISManager.Visible = True
        Me.Col_ISManager.VisibleIndex = 2
        '
        'Col_IsPOS
        '
        Me.Col_IsPOS.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Col_IsPOS.AppearanceCell.Options.UseFont = True
        Me.Col_IsPOS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Col_IsPOS.AppearanceHeader.Options.UseFont = True
        Me.Col_IsPOS.AppearanceHeader.Options.UseTextOptions = True
        Me.Col_IsPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Col_IsPOS.Caption = "Is POS"
        Me.Col_IsPOS.FieldName = "IsPOS"
        Me.Col_IsPOS.Name = "Col_IsPOS"
        Me.Col_IsPOS.Visible = True
        Me.Col_IsPOS.VisibleIndex = 3
        '
        'ColAdjust_Pwd
        '
        Me.ColAdjust_Pwd.Caption = "Adjust_Pwd"
        Me.ColAdjust_Pwd.FieldName = "Adjust_Pwd"
        Me.ColAdjust_Pwd.Name = "ColAdjust_Pwd"
        Me.ColAdjust_Pwd.OptionsColumn.AllowEdit = False
        Me.ColAdjust_Pwd.OptionsColumn.AllowFocus = False
        '
        'ColIsKot
        '
        Me.ColIsKot.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ColIsKot.AppearanceCell.Options.UseFont = True
        Me.ColIsKot.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ColIsKot.AppearanceHeader.Options.UseFont = True
        Me.ColIsKot.AppearanceHeader.Options.UseTextOptions = True
        Me.ColIsKot.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColIsKot.Caption = "Is Kot"
        Me.ColIsKot.FieldName = "IsKot"
        Me.ColIsKot.Name = "ColIsKot"
        Me.ColIsKot.OptionsColumn.AllowEdit = False
        Me.ColIsKot.OptionsColumn.AllowFocus = False
        Me.ColIsKot.Visible = True
        Me.ColIsKot.VisibleIndex = 4
        '
        'ColIsCaptain
        '
        Me.ColIsCaptain.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ColIsCaptain.AppearanceCell.Options.UseFont = True
        Me.ColIsCaptain.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ColIsCaptain.AppearanceHeader.Options.UseFont = True
        Me.ColIsCaptain.Caption = "IsCaptain"
        Me.ColIsCaptain.FieldName = "IsCaptain"
        Me.ColIsCaptain.Name = "ColIsCaptain"
        Me.ColIsCaptain.OptionsColumn.AllowEdit = False
        Me.ColIsCaptain.OptionsColumn.AllowFocus = False
        Me.ColIsCaptain.Visible = True
        Me.ColIsCaptain.VisibleIndex = 5
        '
        'btnDelete
        '
        Me.btnDelete.AutoHeight = False
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Global.LanroVel.My.Resources.Resources.Delete, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'LoginTableAdapter
        '
        Me.LoginTableAdapter.ClearBeforeFill = True
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Image = Global.LanroVel.My.Resources.Resources.add1
        Me.btnSave.Location = New System.Drawing.Point(5, 200)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(73, 28)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Add"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = Global.LanroVel.My.Resources.Resources.broom
        Me.SimpleButton2.Location = New System.Drawing.Point(86, 200)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(76, 28)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Clear"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(12, 341)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(768, 20)
        Me.SeparatorControl1.TabIndex = 4
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Image = Global.LanroVel.My.Resources.Resources.Delete
        Me.SimpleButton4.Location = New System.Drawing.Point(699, 357)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(78, 28)
        Me.SimpleButton4.TabIndex = 9
        Me.SimpleButton4.Text = "Close"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.CheckEdit4)
        Me.PanelControl1.Controls.Add(Me.CheckEdit3)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.txtAdjustPwd)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.CheckEdit2)
        Me.PanelControl1.Controls.Add(Me.CheckEdit1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(248, 333)
        Me.PanelControl1.TabIndex = 0
        '
        'CheckEdit4
        '
        Me.CheckEdit4.Location = New System.Drawing.Point(122, 168)
        Me.CheckEdit4.Name = "CheckEdit4"
        Me.CheckEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit4.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4.Properties.Caption = "Is Captain"
        Me.CheckEdit4.Size = New System.Drawing.Size(95, 22)
        Me.CheckEdit4.TabIndex = 13
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Location = New System.Drawing.Point(8, 168)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Caption = "Is Kot"
        Me.CheckEdit3.Size = New System.Drawing.Size(82, 22)
        Me.CheckEdit3.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 113)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Adjust Pwd"
        '
        'txtAdjustPwd
        '
        Me.txtAdjustPwd.Location = New System.Drawing.Point(75, 109)
        Me.txtAdjustPwd.Name = "txtAdjustPwd"
        Me.txtAdjustPwd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtAdjustPwd.Properties.Appearance.Options.UseFont = True
        Me.txtAdjustPwd.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdjustPwd.Size = New System.Drawing.Size(165, 24)
        Me.txtAdjustPwd.TabIndex = 2
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(6, 23)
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
        Me.LabelControl3.Size = New System.Drawing.Size(82, 19)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "Add Users"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = Global.LanroVel.My.Resources.Resources.Delete
        Me.SimpleButton3.Location = New System.Drawing.Point(170, 200)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(73, 28)
        Me.SimpleButton3.TabIndex = 8
        Me.SimpleButton3.Text = "Delete"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 83)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Password"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "User Name"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(122, 140)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Caption = "Is POS"
        Me.CheckEdit2.Size = New System.Drawing.Size(82, 22)
        Me.CheckEdit2.TabIndex = 4
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(8, 140)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Caption = "IS Manager"
        Me.CheckEdit1.Size = New System.Drawing.Size(108, 22)
        Me.CheckEdit1.TabIndex = 3
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(75, 79)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextEdit2.Size = New System.Drawing.Size(165, 24)
        Me.TextEdit2.TabIndex = 1
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit2, ConditionValidationRule9)
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(75, 49)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(165, 24)
        Me.TextEdit1.TabIndex = 0
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextEdit1, ConditionValidationRule10)
        '
        'Add_Users_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 390)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "Add_Users_New"
        Me.Text = " Add Users"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdjustPwd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DrateNex_OfficeDataSet As LanroVel.DrateNex_OfficeDataSet
    Friend WithEvents LoginBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LoginTableAdapter As LanroVel.DrateNex_OfficeDataSetTableAdapters.LoginTableAdapter
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserPassword As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoleMode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coluserid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents Col_ISManager As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Col_IsPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAdjustPwd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ColAdjust_Pwd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ColIsKot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ColIsCaptain As DevExpress.XtraGrid.Columns.GridColumn
End Class
