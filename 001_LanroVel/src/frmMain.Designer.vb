<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtRgOffUser = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnRgOffStop = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRgOffKey = New DevExpress.XtraEditors.TextEdit()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.txtRgOffUrl = New DevExpress.XtraEditors.TextEdit()
        Me.btnRgOffStart = New DevExpress.XtraEditors.SimpleButton()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtRgOffUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRgOffKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRgOffUrl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.txtRgOffUser)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.btnRgOffStop)
        Me.PanelControl1.Controls.Add(Me.txtRgOffKey)
        Me.PanelControl1.Controls.Add(Me.Label245)
        Me.PanelControl1.Controls.Add(Me.txtRgOffUrl)
        Me.PanelControl1.Controls.Add(Me.btnRgOffStart)
        Me.PanelControl1.Controls.Add(Me.Label243)
        Me.PanelControl1.Controls.Add(Me.Label244)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(486, 190)
        Me.PanelControl1.TabIndex = 0
        '
        'txtRgOffUser
        '
        Me.txtRgOffUser.Location = New System.Drawing.Point(148, 56)
        Me.txtRgOffUser.Name = "txtRgOffUser"
        Me.txtRgOffUser.Size = New System.Drawing.Size(279, 20)
        Me.txtRgOffUser.TabIndex = 169
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(21, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 23)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Recharge Grid"
        '
        'btnRgOffStop
        '
        Me.btnRgOffStop.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnRgOffStop.Appearance.Options.UseFont = True
        Me.btnRgOffStop.Image = My.Resources.Resources.Delete
        Me.btnRgOffStop.Location = New System.Drawing.Point(306, 144)
        Me.btnRgOffStop.Name = "btnRgOffStop"
        Me.btnRgOffStop.Size = New System.Drawing.Size(75, 30)
        Me.btnRgOffStop.TabIndex = 177
        Me.btnRgOffStop.Text = "Close"
        '
        'txtRgOffKey
        '
        Me.txtRgOffKey.Location = New System.Drawing.Point(148, 85)
        Me.txtRgOffKey.Name = "txtRgOffKey"
        Me.txtRgOffKey.Size = New System.Drawing.Size(279, 20)
        Me.txtRgOffKey.TabIndex = 170
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label245.Location = New System.Drawing.Point(75, 89)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(66, 13)
        Me.Label245.TabIndex = 161
        Me.Label245.Text = "API Key :"
        '
        'txtRgOffUrl
        '
        Me.txtRgOffUrl.Location = New System.Drawing.Point(148, 114)
        Me.txtRgOffUrl.Name = "txtRgOffUrl"
        Me.txtRgOffUrl.Size = New System.Drawing.Size(279, 20)
        Me.txtRgOffUrl.TabIndex = 171
        '
        'btnRgOffStart
        '
        Me.btnRgOffStart.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnRgOffStart.Appearance.Options.UseFont = True
        Me.btnRgOffStart.Image = My.Resources.Resources.QuickStylesSetAsDefault
        Me.btnRgOffStart.Location = New System.Drawing.Point(148, 144)
        Me.btnRgOffStart.Name = "btnRgOffStart"
        Me.btnRgOffStart.Size = New System.Drawing.Size(75, 30)
        Me.btnRgOffStart.TabIndex = 176
        Me.btnRgOffStart.Text = "Submit"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label243.Location = New System.Drawing.Point(56, 60)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(86, 13)
        Me.Label243.TabIndex = 164
        Me.Label243.Text = "User Name :"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label244.Location = New System.Drawing.Point(24, 118)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(118, 13)
        Me.Label244.TabIndex = 166
        Me.Label244.Text = "Response In Url :"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.broom
        Me.SimpleButton1.Location = New System.Drawing.Point(227, 144)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 30)
        Me.SimpleButton1.TabIndex = 178
        Me.SimpleButton1.Text = "Clear"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 190)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Recharge Grid"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtRgOffUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRgOffKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRgOffUrl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents txtRgOffUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRgOffUrl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRgOffKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRgOffStart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnRgOffStop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
