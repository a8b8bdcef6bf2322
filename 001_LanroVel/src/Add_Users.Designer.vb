<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add_Users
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
        Dim FormatConditionRuleUniqueDuplicate1 As DevExpress.XtraEditors.FormatConditionRuleUniqueDuplicate = New DevExpress.XtraEditors.FormatConditionRuleUniqueDuplicate()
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
        Me.LoginTableAdapter = New LanroVel.DrateNex_OfficeDataSetTableAdapters.LoginTableAdapter()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colUserName
        '
        Me.colUserName.Caption = "Name"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.LoginBindingSource
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(349, 213)
        Me.GridControl1.TabIndex = 0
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
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.colUserName, Me.colUserPassword, Me.colRoleMode, Me.colJson, Me.coluserid})
        GridFormatRule1.Column = Me.colUserName
        GridFormatRule1.Name = "UserNM"
        FormatConditionRuleUniqueDuplicate1.FormatType = DevExpress.XtraEditors.FormatConditionUniqueDuplicateType.Duplicate
        FormatConditionRuleUniqueDuplicate1.PredefinedName = "Red Bold Text"
        GridFormatRule1.Rule = FormatConditionRuleUniqueDuplicate1
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        '
        'colUserPassword
        '
        Me.colUserPassword.Caption = "Password"
        Me.colUserPassword.FieldName = "UserPassword"
        Me.colUserPassword.Name = "colUserPassword"
        Me.colUserPassword.OptionsEditForm.Visible = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUserPassword.Visible = False
        Me.colUserPassword.VisibleIndex = -1
        '
        'colRoleMode
        '
        Me.colRoleMode.FieldName = "RoleMode"
        Me.colRoleMode.Name = "colRoleMode"
        Me.colRoleMode.Visible = True
        Me.colRoleMode.VisibleIndex = 2
        '
        'colJson
        '
        Me.colJson.FieldName = "Json"
        Me.colJson.Name = "colJson"
        '
        'coluserid
        '
        Me.coluserid.FieldName = "userid"
        Me.coluserid.Name = "coluserid"
        '
        'LoginTableAdapter
        '
        Me.LoginTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.add1
        Me.SimpleButton1.Location = New System.Drawing.Point(367, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(86, 34)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Add"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Image = My.Resources.Resources.edit__1_
        Me.SimpleButton2.Location = New System.Drawing.Point(367, 50)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 34)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Edit"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.Delete
        Me.SimpleButton3.Location = New System.Drawing.Point(367, 88)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 34)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Delete"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(0, 231)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(457, 19)
        Me.SeparatorControl1.TabIndex = 4
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Image = My.Resources.Resources.check
        Me.SimpleButton4.Location = New System.Drawing.Point(367, 255)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(86, 34)
        Me.SimpleButton4.TabIndex = 5
        Me.SimpleButton4.Text = "OK"
        '
        'Add_Users
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 296)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Add_Users"
        Me.Text = " Add Users"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
End Class
