<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Email_WorkShop
    Inherits SMS_WorkShop

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Email_WorkShop
        '
        Me.Name = "Email_WorkShop"
        Me.ResumeLayout(False)

    End Sub
End Class
