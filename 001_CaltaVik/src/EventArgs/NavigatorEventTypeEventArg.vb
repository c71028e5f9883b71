' Pairs a navigator button with an event type; the constructor takes the event type first, which
' is the opposite of the field order.
Namespace EventArgs
Public Class NavigatorEventTypeEventArg
	Inherits System.EventArgs

	Public NavigatorButton As Enums.NavigatorButtons
	Public NavigatorEventType As Enums.NavigatorEventTypes

    Public Sub New(ByVal NavigatorEventType As Enums.NavigatorEventTypes, ByVal NavigatorButton As Enums.NavigatorButtons)
        Me.NavigatorButton = NavigatorButton
        Me.NavigatorEventType = NavigatorEventType
    End Sub
End Class
End Namespace
