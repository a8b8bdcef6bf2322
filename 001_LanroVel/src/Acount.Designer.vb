<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Acount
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnUsers = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUserList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnActions = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCompanies = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(24, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(300, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Account"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(24, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(400, 18)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(24, 88)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(400, 18)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = ""
        '
        'btnUsers
        '
        Me.btnUsers.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnUsers.Appearance.Options.UseFont = True
        Me.btnUsers.Location = New System.Drawing.Point(24, 128)
        Me.btnUsers.Name = "btnUsers"
        Me.btnUsers.Size = New System.Drawing.Size(150, 30)
        Me.btnUsers.TabIndex = 1
        Me.btnUsers.Text = "Users"
        '
        'btnUserList
        '
        Me.btnUserList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnUserList.Appearance.Options.UseFont = True
        Me.btnUserList.Location = New System.Drawing.Point(182, 128)
        Me.btnUserList.Name = "btnUserList"
        Me.btnUserList.Size = New System.Drawing.Size(150, 30)
        Me.btnUserList.TabIndex = 2
        Me.btnUserList.Text = "User List"
        '
        'btnActions
        '
        Me.btnActions.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnActions.Appearance.Options.UseFont = True
        Me.btnActions.Location = New System.Drawing.Point(24, 166)
        Me.btnActions.Name = "btnActions"
        Me.btnActions.Size = New System.Drawing.Size(150, 30)
        Me.btnActions.TabIndex = 3
        Me.btnActions.Text = "Allowed Actions"
        '
        'btnCompanies
        '
        Me.btnCompanies.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCompanies.Appearance.Options.UseFont = True
        Me.btnCompanies.Location = New System.Drawing.Point(182, 166)
        Me.btnCompanies.Name = "btnCompanies"
        Me.btnCompanies.Size = New System.Drawing.Size(150, 30)
        Me.btnCompanies.TabIndex = 4
        Me.btnCompanies.Text = "Allowed Companies"
        '
        'Acount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCompanies)
        Me.Controls.Add(Me.btnActions)
        Me.Controls.Add(Me.btnUserList)
        Me.Controls.Add(Me.btnUsers)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "Acount"
        Me.Size = New System.Drawing.Size(460, 220)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUsers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUserList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnActions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCompanies As DevExpress.XtraEditors.SimpleButton

End Class
