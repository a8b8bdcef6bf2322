<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Backup
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.DropDownButton4 = New DevExpress.XtraEditors.DropDownButton()
        Me.DropDownButton3 = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.HyperlinkLabelControl1 = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DropDownButton5 = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(128, 118)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(228, 32)
        Me.LabelControl4.TabIndex = 17
        Me.LabelControl4.Text = "To make a backup copy of the database" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the local disk."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(128, 91)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(105, 23)
        Me.LabelControl3.TabIndex = 16
        Me.LabelControl3.Text = "Local Backup"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(140, 45)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Backup"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(128, 213)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(282, 16)
        Me.LabelControl6.TabIndex = 23
        Me.LabelControl6.Text = "To backup the file to the our server Agore Server"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(128, 186)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(111, 23)
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = "Cloud Backup"
        '
        'DropDownButton4
        '
        Me.DropDownButton4.Appearance.BackColor = System.Drawing.Color.White
        Me.DropDownButton4.Appearance.BorderColor = System.Drawing.Color.Yellow
        Me.DropDownButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.Appearance.Options.UseBackColor = True
        Me.DropDownButton4.Appearance.Options.UseBorderColor = True
        Me.DropDownButton4.Appearance.Options.UseFont = True
        Me.DropDownButton4.AppearanceHovered.BackColor = System.Drawing.Color.LightBlue
        Me.DropDownButton4.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton4.AppearanceHovered.Options.UseBackColor = True
        Me.DropDownButton4.AppearanceHovered.Options.UseFont = True
        Me.DropDownButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DropDownButton4.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton4.Image = My.Resources.Resources.BackupSite
        Me.DropDownButton4.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton4.Location = New System.Drawing.Point(39, 91)
        Me.DropDownButton4.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.DropDownButton4.Name = "DropDownButton4"
        Me.DropDownButton4.Size = New System.Drawing.Size(75, 77)
        Me.DropDownButton4.TabIndex = 32
        Me.DropDownButton4.Text = "Local" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Backup"
        '
        'DropDownButton3
        '
        Me.DropDownButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.DropDownButton3.Appearance.BorderColor = System.Drawing.Color.Yellow
        Me.DropDownButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton3.Appearance.Options.UseBackColor = True
        Me.DropDownButton3.Appearance.Options.UseBorderColor = True
        Me.DropDownButton3.Appearance.Options.UseFont = True
        Me.DropDownButton3.AppearanceHovered.BackColor = System.Drawing.Color.LightBlue
        Me.DropDownButton3.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton3.AppearanceHovered.Options.UseBackColor = True
        Me.DropDownButton3.AppearanceHovered.Options.UseFont = True
        Me.DropDownButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DropDownButton3.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton3.Image = My.Resources.Resources.cloud
        Me.DropDownButton3.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton3.Location = New System.Drawing.Point(39, 182)
        Me.DropDownButton3.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.DropDownButton3.Name = "DropDownButton3"
        Me.DropDownButton3.Size = New System.Drawing.Size(75, 77)
        Me.DropDownButton3.TabIndex = 31
        Me.DropDownButton3.Text = "Cloud" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Backup"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(574, 123)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl16.TabIndex = 67
        Me.LabelControl16.Text = "State"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(470, 123)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl15.TabIndex = 66
        Me.LabelControl15.Text = "Overide Backup"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(574, 144)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl14.TabIndex = 65
        Me.LabelControl14.Text = "Company"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(470, 144)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl13.TabIndex = 64
        Me.LabelControl13.Text = "Date Backup"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(457, 94)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(96, 23)
        Me.LabelControl12.TabIndex = 63
        Me.LabelControl12.Text = "Last backup"
        '
        'HyperlinkLabelControl1
        '
        Me.HyperlinkLabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.HyperlinkLabelControl1.Appearance.Options.UseFont = True
        Me.HyperlinkLabelControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HyperlinkLabelControl1.Location = New System.Drawing.Point(470, 165)
        Me.HyperlinkLabelControl1.Name = "HyperlinkLabelControl1"
        Me.HyperlinkLabelControl1.Size = New System.Drawing.Size(43, 13)
        Me.HyperlinkLabelControl1.TabIndex = 68
        Me.HyperlinkLabelControl1.Text = "Browse.."
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(17, 44)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(713, 23)
        Me.SeparatorControl1.TabIndex = 90
        '
        'DropDownButton2
        '
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.DropDownButton2.Appearance.BorderColor = System.Drawing.Color.Yellow
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseBorderColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.AppearanceHovered.BackColor = System.Drawing.Color.LightBlue
        Me.DropDownButton2.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton2.AppearanceHovered.Options.UseBackColor = True
        Me.DropDownButton2.AppearanceHovered.Options.UseFont = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DropDownButton2.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton2.Image = My.Resources.Resources.cloud
        Me.DropDownButton2.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton2.Location = New System.Drawing.Point(39, 364)
        Me.DropDownButton2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(75, 77)
        Me.DropDownButton2.TabIndex = 93
        Me.DropDownButton2.Text = "Restore"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(128, 395)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(192, 16)
        Me.LabelControl9.TabIndex = 92
        Me.LabelControl9.Text = "From Restore the file of database"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(128, 368)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 23)
        Me.LabelControl10.TabIndex = 91
        Me.LabelControl10.Text = "Restore"
        '
        'DropDownButton5
        '
        Me.DropDownButton5.Appearance.BackColor = System.Drawing.Color.White
        Me.DropDownButton5.Appearance.BorderColor = System.Drawing.Color.Yellow
        Me.DropDownButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton5.Appearance.Options.UseBackColor = True
        Me.DropDownButton5.Appearance.Options.UseBorderColor = True
        Me.DropDownButton5.Appearance.Options.UseFont = True
        Me.DropDownButton5.AppearanceHovered.BackColor = System.Drawing.Color.LightBlue
        Me.DropDownButton5.AppearanceHovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DropDownButton5.AppearanceHovered.Options.UseBackColor = True
        Me.DropDownButton5.AppearanceHovered.Options.UseFont = True
        Me.DropDownButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DropDownButton5.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Show
        Me.DropDownButton5.Image = My.Resources.Resources.cloud
        Me.DropDownButton5.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.DropDownButton5.Location = New System.Drawing.Point(39, 273)
        Me.DropDownButton5.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.DropDownButton5.Name = "DropDownButton5"
        Me.DropDownButton5.Size = New System.Drawing.Size(75, 77)
        Me.DropDownButton5.TabIndex = 96
        Me.DropDownButton5.Text = "Folder Copy"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(128, 304)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(282, 16)
        Me.LabelControl11.TabIndex = 95
        Me.LabelControl11.Text = "To backup the file to the our server Agore Server"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(128, 277)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(97, 23)
        Me.LabelControl17.TabIndex = 94
        Me.LabelControl17.Text = "Folder Copy"
        '
        'Backup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DropDownButton5)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.DropDownButton2)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.HyperlinkLabelControl1)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.DropDownButton4)
        Me.Controls.Add(Me.DropDownButton3)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "Backup"
        Me.Size = New System.Drawing.Size(728, 487)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DropDownButton3 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents DropDownButton4 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HyperlinkLabelControl1 As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents DropDownButton2 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DropDownButton5 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
End Class
