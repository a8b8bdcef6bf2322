<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class BackStage_View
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
        Dim FadeTransition1 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition2 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim Transition2 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition3 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim Transition3 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition4 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim Transition4 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Me.BackstageViewClientControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.BackstageViewClientControl2 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.BackstageViewClientControl3 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.BackstageViewClientControl4 = New DevExpress.XtraBars.Ribbon.BackstageViewClientControl()
        Me.BackstageViewControl1 = New DevExpress.XtraBars.Ribbon.BackstageViewControl()
        Me.BackstageViewTabItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem2 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewTabItem3 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewButtonItem1 = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewItemSeparator1 = New DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator()
        Me.BackstageViewTabItem4 = New DevExpress.XtraBars.Ribbon.BackstageViewTabItem()
        Me.BackstageViewButtonItem2 = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.BackstageViewButtonItem3 = New DevExpress.XtraBars.Ribbon.BackstageViewButtonItem()
        Me.FormAssistant1 = New DevExpress.XtraBars.FormAssistant()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BackstageViewControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackstageViewClientControl1
        '
        Me.BackstageViewClientControl1.AutoScroll = True
        Me.BackstageViewClientControl1.Location = New System.Drawing.Point(143, 63)
        Me.BackstageViewClientControl1.Name = "BackstageViewClientControl1"
        Me.BackstageViewClientControl1.Size = New System.Drawing.Size(665, 440)
        Me.BackstageViewClientControl1.TabIndex = 1
        '
        'BackstageViewClientControl2
        '
        Me.BackstageViewClientControl2.AutoScroll = True
        Me.BackstageViewClientControl2.Location = New System.Drawing.Point(143, 63)
        Me.BackstageViewClientControl2.Name = "BackstageViewClientControl2"
        Me.BackstageViewClientControl2.Size = New System.Drawing.Size(665, 440)
        Me.BackstageViewClientControl2.TabIndex = 2
        '
        'BackstageViewClientControl3
        '
        Me.BackstageViewClientControl3.AutoScroll = True
        Me.BackstageViewClientControl3.Location = New System.Drawing.Point(143, 63)
        Me.BackstageViewClientControl3.Name = "BackstageViewClientControl3"
        Me.BackstageViewClientControl3.Size = New System.Drawing.Size(665, 440)
        Me.BackstageViewClientControl3.TabIndex = 3
        '
        'BackstageViewClientControl4
        '
        Me.BackstageViewClientControl4.AutoScroll = True
        Me.BackstageViewClientControl4.Location = New System.Drawing.Point(143, 63)
        Me.BackstageViewClientControl4.Name = "BackstageViewClientControl4"
        Me.BackstageViewClientControl4.Size = New System.Drawing.Size(665, 440)
        Me.BackstageViewClientControl4.TabIndex = 4
        '
        'BackstageViewControl1
        '
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl1)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl2)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl3)
        Me.BackstageViewControl1.Controls.Add(Me.BackstageViewClientControl4)
        Me.BackstageViewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem3)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewButtonItem1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewItemSeparator1)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewTabItem4)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewButtonItem2)
        Me.BackstageViewControl1.Items.Add(Me.BackstageViewButtonItem3)
        Me.BackstageViewControl1.Location = New System.Drawing.Point(0, 0)
        Me.BackstageViewControl1.Name = "BackstageViewControl1"
        Me.BackstageViewControl1.SelectedTab = Me.BackstageViewTabItem1
        Me.BackstageViewControl1.SelectedTabIndex = 0
        Me.BackstageViewControl1.Size = New System.Drawing.Size(809, 504)
        Me.BackstageViewControl1.Style = DevExpress.XtraBars.Ribbon.BackstageViewStyle.Office2013
        Me.BackstageViewControl1.TabIndex = 0
        Me.BackstageViewControl1.Text = "BackstageViewControl1"
        '
        'BackstageViewTabItem1
        '
        Me.BackstageViewTabItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackstageViewTabItem1.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem1.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem1.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewTabItem1.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem1.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem1.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem1.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem1.Caption = "Info"
        Me.BackstageViewTabItem1.ContentControl = Me.BackstageViewClientControl1
        Me.BackstageViewTabItem1.Glyph = My.Resources.Resources.info
        Me.BackstageViewTabItem1.Name = "BackstageViewTabItem1"
        Me.BackstageViewTabItem1.Selected = True
        '
        'BackstageViewTabItem2
        '
        Me.BackstageViewTabItem2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem2.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem2.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem2.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewTabItem2.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem2.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem2.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem2.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem2.Caption = "Backup"
        Me.BackstageViewTabItem2.ContentControl = Me.BackstageViewClientControl2
        Me.BackstageViewTabItem2.Glyph = My.Resources.Resources.BackupSite
        Me.BackstageViewTabItem2.Name = "BackstageViewTabItem2"
        Me.BackstageViewTabItem2.Selected = False
        '
        'BackstageViewTabItem3
        '
        Me.BackstageViewTabItem3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem3.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem3.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem3.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewTabItem3.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem3.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem3.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem3.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem3.Caption = "Share"
        Me.BackstageViewTabItem3.ContentControl = Me.BackstageViewClientControl3
        Me.BackstageViewTabItem3.Glyph = My.Resources.Resources.connections
        Me.BackstageViewTabItem3.Name = "BackstageViewTabItem3"
        Me.BackstageViewTabItem3.Selected = False
        '
        'BackstageViewButtonItem1
        '
        Me.BackstageViewButtonItem1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem1.Appearance.Options.UseFont = True
        Me.BackstageViewButtonItem1.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem1.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewButtonItem1.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem1.AppearanceHover.Options.UseFont = True
        Me.BackstageViewButtonItem1.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem1.AppearancePressed.Options.UseFont = True
        Me.BackstageViewButtonItem1.Caption = "Help"
        Me.BackstageViewButtonItem1.Glyph = My.Resources.Resources.Help_35px
        Me.BackstageViewButtonItem1.Name = "BackstageViewButtonItem1"
        '
        'BackstageViewItemSeparator1
        '
        Me.BackstageViewItemSeparator1.Name = "BackstageViewItemSeparator1"
        '
        'BackstageViewTabItem4
        '
        Me.BackstageViewTabItem4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem4.Appearance.Options.UseFont = True
        Me.BackstageViewTabItem4.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem4.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewTabItem4.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem4.AppearanceHover.Options.UseFont = True
        Me.BackstageViewTabItem4.AppearanceSelected.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewTabItem4.AppearanceSelected.Options.UseFont = True
        Me.BackstageViewTabItem4.Caption = "Account"
        Me.BackstageViewTabItem4.ContentControl = Me.BackstageViewClientControl4
        Me.BackstageViewTabItem4.Glyph = My.Resources.Resources.account
        Me.BackstageViewTabItem4.Name = "BackstageViewTabItem4"
        Me.BackstageViewTabItem4.Selected = False
        '
        'BackstageViewButtonItem2
        '
        Me.BackstageViewButtonItem2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem2.Appearance.Options.UseFont = True
        Me.BackstageViewButtonItem2.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem2.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewButtonItem2.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem2.AppearanceHover.Options.UseFont = True
        Me.BackstageViewButtonItem2.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem2.AppearancePressed.Options.UseFont = True
        Me.BackstageViewButtonItem2.Caption = "Options"
        Me.BackstageViewButtonItem2.Glyph = My.Resources.Resources.GroupControls
        Me.BackstageViewButtonItem2.Name = "BackstageViewButtonItem2"
        '
        'BackstageViewButtonItem3
        '
        Me.BackstageViewButtonItem3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem3.Appearance.Options.UseFont = True
        Me.BackstageViewButtonItem3.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem3.AppearanceDisabled.Options.UseFont = True
        Me.BackstageViewButtonItem3.AppearanceHover.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem3.AppearanceHover.Options.UseFont = True
        Me.BackstageViewButtonItem3.AppearancePressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackstageViewButtonItem3.AppearancePressed.Options.UseFont = True
        Me.BackstageViewButtonItem3.Caption = "Exit"
        Me.BackstageViewButtonItem3.Glyph = My.Resources.Resources.Delete_32px
        Me.BackstageViewButtonItem3.Name = "BackstageViewButtonItem3"
        '
        'TransitionManager1
        '
        Me.TransitionManager1.FrameInterval = 1500
        Me.TransitionManager1.ShowWaitingIndicator = False
        Transition1.BarWaitingIndicatorProperties.Caption = ""
        Transition1.BarWaitingIndicatorProperties.Description = ""
        Transition1.Control = Me.BackstageViewClientControl1
        Transition1.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.LineWaitingIndicatorProperties.Caption = ""
        Transition1.LineWaitingIndicatorProperties.Description = ""
        Transition1.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.RingWaitingIndicatorProperties.Caption = ""
        Transition1.RingWaitingIndicatorProperties.Description = ""
        Transition1.TransitionType = FadeTransition1
        Transition1.WaitingIndicatorProperties.Caption = ""
        Transition1.WaitingIndicatorProperties.Description = ""
        Transition2.BarWaitingIndicatorProperties.Caption = ""
        Transition2.BarWaitingIndicatorProperties.Description = ""
        Transition2.Control = Me.BackstageViewClientControl2
        Transition2.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition2.LineWaitingIndicatorProperties.Caption = ""
        Transition2.LineWaitingIndicatorProperties.Description = ""
        Transition2.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition2.RingWaitingIndicatorProperties.Caption = ""
        Transition2.RingWaitingIndicatorProperties.Description = ""
        Transition2.TransitionType = FadeTransition2
        Transition2.WaitingIndicatorProperties.Caption = ""
        Transition2.WaitingIndicatorProperties.Description = ""
        Transition3.BarWaitingIndicatorProperties.Caption = ""
        Transition3.BarWaitingIndicatorProperties.Description = ""
        Transition3.Control = Me.BackstageViewClientControl3
        Transition3.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition3.LineWaitingIndicatorProperties.Caption = ""
        Transition3.LineWaitingIndicatorProperties.Description = ""
        Transition3.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition3.RingWaitingIndicatorProperties.Caption = ""
        Transition3.RingWaitingIndicatorProperties.Description = ""
        Transition3.TransitionType = FadeTransition3
        Transition3.WaitingIndicatorProperties.Caption = ""
        Transition3.WaitingIndicatorProperties.Description = ""
        Transition4.BarWaitingIndicatorProperties.Caption = ""
        Transition4.BarWaitingIndicatorProperties.Description = ""
        Transition4.Control = Me.BackstageViewClientControl4
        Transition4.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition4.LineWaitingIndicatorProperties.Caption = ""
        Transition4.LineWaitingIndicatorProperties.Description = ""
        Transition4.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition4.RingWaitingIndicatorProperties.Caption = ""
        Transition4.RingWaitingIndicatorProperties.Description = ""
        Transition4.TransitionType = FadeTransition4
        Transition4.WaitingIndicatorProperties.Caption = ""
        Transition4.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition1)
        Me.TransitionManager1.Transitions.Add(Transition2)
        Me.TransitionManager1.Transitions.Add(Transition3)
        Me.TransitionManager1.Transitions.Add(Transition4)
        '
        'BackStage_View
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 504)
        Me.Controls.Add(Me.BackstageViewControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "BackStage_View"
        Me.Text = " Manu"
        CType(Me.BackstageViewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BackstageViewControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BackstageViewControl1 As DevExpress.XtraBars.Ribbon.BackstageViewControl
    Friend WithEvents BackstageViewClientControl1 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewClientControl2 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewClientControl3 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewClientControl4 As DevExpress.XtraBars.Ribbon.BackstageViewClientControl
    Friend WithEvents BackstageViewTabItem1 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem2 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewTabItem3 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewButtonItem1 As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewItemSeparator1 As DevExpress.XtraBars.Ribbon.BackstageViewItemSeparator
    Friend WithEvents BackstageViewTabItem4 As DevExpress.XtraBars.Ribbon.BackstageViewTabItem
    Friend WithEvents BackstageViewButtonItem2 As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents BackstageViewButtonItem3 As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
End Class
