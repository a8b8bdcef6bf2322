' Stand-in for DevExpress WinForms (basic editors): the editors' enums (DevExpress.XtraEditors and .Controls).
Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum PictureStoreMode
        [Default]
        [Object]
        ByteArray
        Image
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ProgressViewStyle
        Broken
        Solid
    End Enum

End Namespace

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleCenter
        MiddleLeft
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum ImageAlignToText
        None
        LeftTop
        LeftCenter
        LeftBottom
        RightTop
        RightCenter
        RightBottom
        TopLeft
        TopCenter
        TopRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    Public Enum DropDownArrowStyle
        [Default]
        SplitButton
        Show
        Hide
    End Enum

    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum

    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum

    Public Enum RadioItemHorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum RadioGroupItemsLayout
        [Default]
        Column
        Flow
    End Enum

    ''' <summary>
    ''' Only four plain members, numbered 0 to 3. In DevExpress, FilterDateType is a flags enum with
    ''' many more date ranges, each a bit value, so combined values and the library's numbers do not
    ''' carry over to this stub.
    ''' </summary>
    Public Enum FilterDateType
        None
        Today
        Yesterday
        Tomorrow
    End Enum

    Public Enum FindMode
        [Default]
        Always
        FindClick
    End Enum

    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum

    Public Enum ScrollUIMode
        [Default]
        Desktop
        Touch
    End Enum

    Public Enum TileControlScrollMode
        [Default]
        None
        ScrollBar
        ScrollButtons
    End Enum

    Public Enum TileItemBorderVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum TileItemContentAlignment
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Manual
    End Enum

    Public Enum TileItemImageScaleMode
        [Default]
        NoScale
        Stretch
        StretchHorizontal
        StretchVertical
        ZoomInside
        ZoomOutside
        ZoomCropped
        Squeeze
    End Enum

End Namespace
