<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHandler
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
        Dim Transition3 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition3 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHandler))
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.SuspendLayout()
        '
        'TransitionManager1
        '
        Me.TransitionManager1.FrameCount = 1
        Me.TransitionManager1.FrameInterval = 1
        CType(Transition3.BarWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition3.BarWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        Transition3.Control = Me
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).AllowBackground = False
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationElementCount = 5
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationSpeed = 10.0!
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Appearance.ForeColor = System.Drawing.Color.DarkBlue
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Appearance.Options.UseForeColor = True
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).Padding = New System.Windows.Forms.Padding(200, 0, 200, 0)
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).ShowCaption = False
        CType(Transition3.LineWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).ShowDescription = False
        CType(Transition3.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IDotWaitingIndicatorProperties).AnimationElementCount = 5
        CType(Transition3.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Caption = ""
        CType(Transition3.RingWaitingIndicatorProperties, DevExpress.Utils.Animation.IWaitingIndicatorProperties).Description = ""
        Transition3.TransitionType = FadeTransition3
        Transition3.WaitingAnimatorType = DevExpress.Utils.Animation.WaitingAnimatorType.Line
        Transition3.WaitingIndicatorProperties.Caption = ""
        Transition3.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition3)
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
