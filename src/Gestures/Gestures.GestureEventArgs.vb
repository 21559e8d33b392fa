' GestureEventArgs carries one gesture's type and its start and end points to event handlers.
' Those three values are fixed at construction and exposed read-only. AcceptGesture is the only
' writable value, so it is how a handler can answer the code that raised the event.
Imports System

Namespace Gestures
    Public Class GestureEventArgs
        Inherits System.EventArgs

        Private gGestureType As GestureType
        Private pGestureStart As Point
        Private pGestureEnd As Point
        Private bAcceptGesture As Boolean

        Public ReadOnly Property GestureType() As GestureType
            Get
                Return gGestureType
            End Get
        End Property

        Public ReadOnly Property GestureStartPosition() As Point
            Get
                Return pGestureStart
            End Get
        End Property

        Public ReadOnly Property GestureEndPosition() As Point
            Get
                Return pGestureEnd
            End Get
        End Property

        Public Property AcceptGesture() As Boolean
            Get
                Return bAcceptGesture
            End Get
            Set(ByVal value As Boolean)
                bAcceptGesture = value
            End Set
        End Property

        Public Sub New(ByVal gestureType As GestureType, ByVal gestureStartPosition As Point, ByVal gestureEndPosition As Point)
            gGestureType = gestureType
            pGestureStart = gestureStartPosition
            pGestureEnd = gestureEndPosition

            ' Every new instance starts unaccepted, so a handler must set AcceptGesture to True
            ' explicitly. The three constructor arguments are stored as given, with no validation.
            bAcceptGesture = False
        End Sub
    End Class

End Namespace
