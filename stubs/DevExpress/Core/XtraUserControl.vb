' Stand-in for DevExpress (part 1, Core): DevExpress.XtraEditors.XtraUserControl, a WinForms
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
    End Class

End Namespace
