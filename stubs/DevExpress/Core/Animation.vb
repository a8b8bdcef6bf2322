' Stand-in for DevExpress (Core): DevExpress.Utils.Animation (TransitionManager, Transition,
' transition types, waiting-indicator properties and enums). Transitions end at once: the control
' simply shows its new state; the settings are kept.
Namespace DevExpress.Utils.Animation

    Public Enum Transitions
        Fade = 0
        Slide = 1
        Push = 2
        Shape = 3
        Dissolve = 4
        Clock = 5
        Comb = 6
        Cover = 7
        SlideFade = 8
        ZoomIn = 9
        Pull = 10
        Rotation = 11
        OverlapAnimation = 12
        OverFlipHorizontal = 13
    End Enum

    Public Enum WaitingAnimatorType
        [Default] = 0
        Ring = 1
        Line = 2
        Bar = 3
    End Enum

    Public Interface IWaitingIndicatorProperties
        Property AllowBackground As Boolean
        Property Caption As String
        Property Description As String
        Property ShowCaption As Boolean
        Property ShowDescription As Boolean
    End Interface

    Public Interface IDotWaitingIndicatorProperties
        Inherits IWaitingIndicatorProperties
        Property AnimationElementCount As Integer
        Property AnimationSpeed As Single
        ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Property ContentAlignment As ContentAlignment
        Property Padding As Padding
    End Interface

    Public Class WaitingIndicatorProperties
        Implements IDotWaitingIndicatorProperties

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()

        Public Property AllowBackground As Boolean = True Implements IWaitingIndicatorProperties.AllowBackground
        Public Property Caption As String = "" Implements IWaitingIndicatorProperties.Caption
        Public Property Description As String = "" Implements IWaitingIndicatorProperties.Description
        Public Property ShowCaption As Boolean = True Implements IWaitingIndicatorProperties.ShowCaption
        Public Property ShowDescription As Boolean = True Implements IWaitingIndicatorProperties.ShowDescription
        Public Property AnimationElementCount As Integer = 5 Implements IDotWaitingIndicatorProperties.AnimationElementCount
        Public Property AnimationSpeed As Single = 10 Implements IDotWaitingIndicatorProperties.AnimationSpeed
        Public Property ContentAlignment As ContentAlignment = ContentAlignment.MiddleCenter Implements IDotWaitingIndicatorProperties.ContentAlignment
        Public Property Padding As Padding Implements IDotWaitingIndicatorProperties.Padding

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject Implements IDotWaitingIndicatorProperties.Appearance
            Get
                Return _appearance
            End Get
        End Property
    End Class

    Public Interface IBaseTransition
    End Interface

    Public Class FadeTransition
        Implements IBaseTransition
    End Class

    Public Class ShapeTransition
        Implements IBaseTransition
    End Class

    Public Class Transition
        Public Property Control As Control
        Public Property TransitionType As IBaseTransition
        Public Property WaitingAnimatorType As WaitingAnimatorType
        Public ReadOnly Property WaitingIndicatorProperties As New WaitingIndicatorProperties()
        Public ReadOnly Property BarWaitingIndicatorProperties As New WaitingIndicatorProperties()
        Public ReadOnly Property LineWaitingIndicatorProperties As New WaitingIndicatorProperties()
        Public ReadOnly Property RingWaitingIndicatorProperties As New WaitingIndicatorProperties()
    End Class

    Public Class TransitionManager
        Inherits Component

        Private ReadOnly _transitions As New List(Of Transition)

        Public ReadOnly Property Transitions As List(Of Transition)
            Get
                Return _transitions
            End Get
        End Property

        Public Property FrameCount As Integer = 1000
        Public Property FrameInterval As Integer = 10000
        Public Property ShowWaitingIndicator As Boolean = True

        ''' <summary>Begins a transition of the control; it ends at once (the new state just shows).</summary>
        Public Sub StartTransition(ByVal control As Control)
        End Sub

        ''' <summary>
        ''' This does nothing here, as StartTransition does, so no animation ever runs. In
        ''' DevExpress, StartTransition takes a picture of the control, and EndTransition animates
        ''' from that picture to the control's new look.
        ''' </summary>
        Public Sub EndTransition()
        End Sub
    End Class

End Namespace
