' Stand-in for DevExpress WinForms (basic editors): IStyleController, the type of an editor's StyleController
' (StyleController and the layout controls implement it).
Namespace DevExpress.XtraEditors

    Public Interface IStyleController
        ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Interface

End Namespace
