<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHandlerCaptain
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
        Dim Transition1 As DevExpress.Utils.Animation.Transition = New DevExpress.Utils.Animation.Transition()
        Dim FadeTransition1 As DevExpress.Utils.Animation.FadeTransition = New DevExpress.Utils.Animation.FadeTransition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHandlerCaptain))
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager()
        Me.SuspendLayout()
        '
        'TransitionManager1
        '
        Me.TransitionManager1.FrameCount = 1
        Me.TransitionManager1.FrameInterval = 1
        Transition1.BarWaitingIndicatorProperties.Caption = ""
        Transition1.BarWaitingIndicatorProperties.Description = ""
        Transition1.Control = Me
        Transition1.LineWaitingIndicatorProperties.AllowBackground = False
        Transition1.LineWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.LineWaitingIndicatorProperties.AnimationSpeed = 10.0!
        Transition1.LineWaitingIndicatorProperties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Transition1.LineWaitingIndicatorProperties.Appearance.Options.UseForeColor = True
        Transition1.LineWaitingIndicatorProperties.Caption = ""
        Transition1.LineWaitingIndicatorProperties.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Transition1.LineWaitingIndicatorProperties.Description = ""
        Transition1.LineWaitingIndicatorProperties.Padding = New System.Windows.Forms.Padding(200, 0, 200, 0)
        Transition1.LineWaitingIndicatorProperties.ShowCaption = False
        Transition1.LineWaitingIndicatorProperties.ShowDescription = False
        Transition1.RingWaitingIndicatorProperties.AnimationElementCount = 5
        Transition1.RingWaitingIndicatorProperties.Caption = ""
        Transition1.RingWaitingIndicatorProperties.Description = ""
        Transition1.TransitionType = FadeTransition1
        Transition1.WaitingAnimatorType = DevExpress.Utils.Animation.WaitingAnimatorType.Line
        Transition1.WaitingIndicatorProperties.Caption = ""
        Transition1.WaitingIndicatorProperties.Description = ""
        Me.TransitionManager1.Transitions.Add(Transition1)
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
