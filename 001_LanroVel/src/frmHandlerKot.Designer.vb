<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHandlerKot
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
        Dim Transition2 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition2 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHandlerKot))
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.SuspendLayout()
        '
        'TransitionManager1
        '
        Me.TransitionManager1.FrameCount = 1
        Me.TransitionManager1.FrameInterval = 1
        CType(Transition2.BarWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition2.BarWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        Transition2.Control = Me
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).AllowBackground = False
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationElementCount = 5
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationSpeed = 10.0!
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Appearance.ForeColor = System.Drawing.Color.DarkBlue
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Appearance.Options.UseForeColor = True
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Padding = New System.Windows.Forms.Padding(200, 0, 200, 0)
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).ShowCaption = False
        CType(Transition2.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).ShowDescription = False
        CType(Transition2.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationElementCount = 5
        CType(Transition2.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition2.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        Transition2.TransitionType = FadeTransition2
        Transition2.WaitingAnimatorType = DevExpress.Utils.Animation.WaitingAnimatorType.Ring
        Transition2.WaitingIndicatorProperties.Caption = ""
        Transition2.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition2)
        '
        'frmHandler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 340)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmHandler"
        Me.Text = "frmHandler"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
End Class
