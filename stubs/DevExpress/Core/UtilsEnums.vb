' Stand-in for DevExpress (Core): the DevExpress.Utils enums that appearances, formats and
' the other parts share.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Enum AnchorAlignment
        [Default] = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum BeakPanelBeakLocation
        [Default] = 0
        Top = 1
        TopLeft = 2
        TopRight = 3
        Bottom = 4
        BottomLeft = 5
        BottomRight = 6
        Left = 7
        Right = 8
        West = 9
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

End Namespace
