' Stand-in for DevExpress WinForms (basic editors): the editors' input masks (Properties.Mask).
Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Class MaskProperties
        Private fEditMask As String = ""
        Private fMaskType As MaskType = MaskType.None

        Friend Event Changed As EventHandler

        Public Property EditMask As String
            Get
                Return fEditMask
            End Get
            Set(value As String)
                fEditMask = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property MaskType As MaskType
            Get
                Return fMaskType
            End Get
            Set(value As MaskType)
                fMaskType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

End Namespace
