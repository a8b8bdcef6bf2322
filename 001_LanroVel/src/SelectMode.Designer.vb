<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectMode
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPos = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCaptain = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKot = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(19, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(136, 23)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "What you want?"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Image = My.Resources.Resources.Delete
        Me.SimpleButton3.Location = New System.Drawing.Point(819, 209)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(75, 35)
        Me.SimpleButton3.TabIndex = 5
        Me.SimpleButton3.Text = "Close"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseBorderColor = True
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Image = My.Resources.Resources.Admin_01_128
        Me.SimpleButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(14, 41)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(172, 159)
        Me.SimpleButton4.TabIndex = 2
        Me.SimpleButton4.Text = "Admin"
        '
        'btnPos
        '
        Me.btnPos.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnPos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnPos.Appearance.Options.UseBorderColor = True
        Me.btnPos.Appearance.Options.UseFont = True
        Me.btnPos.Image = My.Resources.Resources.monitoring_icon
        Me.btnPos.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPos.Location = New System.Drawing.Point(368, 41)
        Me.btnPos.Name = "btnPos"
        Me.btnPos.Size = New System.Drawing.Size(172, 159)
        Me.btnPos.TabIndex = 1
        Me.btnPos.Text = "POS"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseBorderColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.services_portfolio_icon
        Me.SimpleButton1.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(191, 41)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(172, 159)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Account Management"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnCaptain)
        Me.PanelControl1.Controls.Add(Me.btnKot)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnPos)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(908, 256)
        Me.PanelControl1.TabIndex = 0
        '
        'btnCaptain
        '
        Me.btnCaptain.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCaptain.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCaptain.Appearance.Options.UseBorderColor = True
        Me.btnCaptain.Appearance.Options.UseFont = True
        Me.btnCaptain.Image = My.Resources.Resources.pilot_with_hat_and_tie
        Me.btnCaptain.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCaptain.Location = New System.Drawing.Point(722, 41)
        Me.btnCaptain.Name = "btnCaptain"
        Me.btnCaptain.Size = New System.Drawing.Size(172, 159)
        Me.btnCaptain.TabIndex = 4
        Me.btnCaptain.Text = "Captain"
        '
        'btnKot
        '
        Me.btnKot.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnKot.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnKot.Appearance.Options.UseBorderColor = True
        Me.btnKot.Appearance.Options.UseFont = True
        Me.btnKot.Image = My.Resources.Resources.teppanyaki
        Me.btnKot.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKot.Location = New System.Drawing.Point(545, 41)
        Me.btnKot.Name = "btnKot"
        Me.btnKot.Size = New System.Drawing.Size(172, 159)
        Me.btnKot.TabIndex = 3
        Me.btnKot.Text = "KOT"
        '
        'SelectMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 256)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "SelectMode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Select One"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCaptain As DevExpress.XtraEditors.SimpleButton
End Class
