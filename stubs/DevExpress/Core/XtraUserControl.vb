' Stand-in for DevExpress (Core): DevExpress.XtraEditors.XtraUserControl, a WinForms
' UserControl whose Appearance (font, fore and back colour) is put on the control, with LookAndFeel.
Namespace DevExpress.XtraEditors

    Public Class XtraUserControl
        Inherits UserControl

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub New()
            AddHandler _appearance.Changed, Sub(s, e) _appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Private ReadOnly _uiThread As Threading.Thread = Threading.Thread.CurrentThread

        ''' <summary>Runs the method on the thread that made the control and waits for it, as Invoke does on .NET. (Mono's
        ''' Invoke at times runs it on the calling thread: a screen's Load task then built its grids off the UI thread, and
        ''' they were never painted or were rebuilt while the UI thread painted them.)</summary>
        Public Shadows Function Invoke(method As [Delegate]) As Object
            Return Invoke(method, Nothing)
        End Function

        Public Shadows Function Invoke(method As [Delegate], ParamArray args As Object()) As Object
            If Threading.Thread.CurrentThread Is _uiThread Then Return method.DynamicInvoke(args)
            Return EndInvoke(BeginInvoke(method, args))
        End Function
    End Class

End Namespace
