' Stand-in for DevExpress WinForms (simple controls): StyleController, shared appearance for the editors
' whose StyleController it is.
Namespace DevExpress.XtraEditors

    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize, IStyleController

        Private ReadOnly fAppearance As New DevExpress.Utils.AppearanceObject()
        Private ReadOnly fAppearanceFocused As New DevExpress.Utils.AppearanceObject()

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject Implements IStyleController.Appearance
            Get
                Return fAppearance
            End Get
        End Property

        Public ReadOnly Property AppearanceFocused As DevExpress.Utils.AppearanceObject
            Get
                Return fAppearanceFocused
            End Get
        End Property

        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
