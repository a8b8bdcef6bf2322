' Stand-in for DevExpress WinForms (simple controls): IBaseButton, the buttons of the button panels
' (WindowsUIButtonPanel, flyout panels), whose click handlers read e.Button.Properties; and NavigatorCustomButton.
Namespace DevExpress.XtraEditors.ButtonPanel

    Public Interface IBaseButton
        ReadOnly Property Properties As IButtonProperties
    End Interface

    Public Interface IButtonProperties
        Property Caption As String
        Property Tag As Object
    End Interface

End Namespace

Namespace DevExpress.XtraEditors

    ' A custom button of the grid's embedded navigator.
    Public Class NavigatorCustomButton
    End Class

End Namespace
