' Defines argument classes for remote desktop client events and the handler delegate types that
' receive them. Whoever raises an event builds an argument object by passing the event's values to
' its constructor, then invokes a matching delegate with the sender and that object, and handlers
' read the values back from public fields. The fields are plain writable fields, so with several
' handlers on one delegate, a change made by one handler is seen by the handlers after it. Three
' handler types return a value to the raiser instead of nothing: a reconnect state, or a Boolean
' for the confirm-close and public-key events. Every type carries ComVisible(True), which exposes
' it to COM.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace AxMSTSCLib
''' <summary>
''' Carries the three values of a disconnect; the constructor copies its parameters into the
''' same-named fields by position, so swapping the two Integer arguments at a call site still
''' compiles but stores each in the other's field.
''' </summary>
<ComVisible(True)> _
Public Class IRemoteDesktopClientEvents_OnDisconnectedEvent
    Public disconnectReason As Integer
    Public extendedDisconnectReason As Integer
    Public disconnectErrorMessage As String
    Public Sub New(ByVal disconnectReason As Integer, _
        ByVal extendedDisconnectReason As Integer, _
        ByVal disconnectErrorMessage As String)

        ' Me. is required because each parameter shadows the field of the same name; without it
        ' the parameter would be assigned to itself and the field would keep its default.
        Me.disconnectReason = disconnectReason
        Me.extendedDisconnectReason = extendedDisconnectReason
        Me.disconnectErrorMessage = disconnectErrorMessage
    End Sub
End Class
''' <summary>
''' Holds a numeric status code with its message text; nothing here checks that the two agree or
''' that the message is not Nothing.
''' </summary>
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnStatusChangedEvent
    Public statusCode As Integer
    Public statusMessage As String
    Public Sub New(ByVal statusCode As Integer, _
        ByVal statusMessage As String)

        Me.statusCode = statusCode
        Me.statusMessage = statusMessage
    End Sub
End Class
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnNetworkStatusChangedEvent
    ''' <summary>
    ''' Unsigned, unlike bandwidth and rtt, so it can't hold a negative value; converting a negative
    ''' Integer with CUInt raises an OverflowException under VB's default overflow checking.
    ''' </summary>
    Public qualityLevel As UInteger
    Public bandwidth As Integer
    Public rtt As Integer
    Public Sub New(ByVal qualityLevel As UInteger, _
        ByVal bandwidth As Integer, _
        ByVal rtt As Integer)

        Me.qualityLevel = qualityLevel
        Me.bandwidth = bandwidth
        Me.rtt = rtt
    End Sub
End Class
''' <summary>
''' Stores whatever string reference it is given, including Nothing.
''' </summary>
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnAdminMessageReceivedEvent
    Public adminMessage As String
    Public Sub New(ByVal adminMessage As String)
        Me.adminMessage = adminMessage
    End Sub
End Class
''' <summary>
''' The key combination arrives as a raw Integer with no enum attached, so its meaning is decided by
''' whoever raises the event.
''' </summary>
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnKeyCombinationPressedEvent
    Public keyCombination As Integer
    Public Sub New(ByVal keyCombination As Integer)
        Me.keyCombination = keyCombination
    End Sub
End Class
''' <summary>
''' Width and height are stored as given, with no check that either is positive.
''' </summary>
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnRemoteDesktopSizeChangedEvent
    Public width As Integer
    Public height As Integer
    Public Sub New(ByVal width As Integer, _
        ByVal height As Integer)

        Me.width = width
        Me.height = height
    End Sub
End Class
''' <summary>
''' The coordinates are stored as given; no coordinate space or range is enforced here.
''' </summary>
<ComVisible(True)>
Public Class IRemoteDesktopClientEvents_OnTouchPointerCursorMovedEvent
    Public x As Integer
    Public y As Integer
    Public Sub New(ByVal x As Integer, _
        ByVal y As Integer)

        Me.x = x
        Me.y = y
    End Sub
End Class
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnAutoReconnecting2EventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnAutoReconnecting2Event)
''' <summary>
''' Returns the reconnect state to the raiser; when several handlers are combined in one multicast
''' delegate, invoking it yields only the last handler's return value.
''' </summary>
<ComVisible(True)>
Public Delegate Function IMsTscAxEvents_OnAutoReconnectingEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnAutoReconnectingEvent) As MSTSCLib.AutoReconnectContinueState
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnChannelReceivedDataEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnChannelReceivedDataEvent)
''' <summary>
''' The Boolean result flows back to whoever invokes the delegate; with combined handlers, earlier
''' results are discarded and the last one wins.
''' </summary>
<ComVisible(True)>
Public Delegate Function IMsTscAxEvents_OnConfirmCloseEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnConfirmCloseEvent) As Boolean
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnDisconnectedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnDisconnectedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnFatalErrorEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnFatalErrorEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnFocusReleasedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnFocusReleasedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnLogonErrorEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnLogonErrorEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnMouseInputModeChangedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnMouseInputModeChangedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnNetworkStatusChangedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnNetworkStatusChangedEvent)
''' <summary>
''' Like the confirm-close handler, this one returns a Boolean to the raiser, with the same
''' last-handler-wins rule for combined handlers.
''' </summary>
<ComVisible(True)>
Public Delegate Function IMsTscAxEvents_OnReceivedTSPublicKeyEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnReceivedTSPublicKeyEvent) As Boolean
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnRemoteDesktopSizeChangeEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnRemoteDesktopSizeChangeEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnRemoteProgramDisplayedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnRemoteProgramDisplayedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnRemoteProgramResultEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnRemoteProgramResultEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnRemoteWindowDisplayedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnRemoteWindowDisplayedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnServiceMessageReceivedEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnServiceMessageReceivedEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnUserNameAcquiredEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnUserNameAcquiredEvent)
<ComVisible(True)>
Public Delegate Sub IMsTscAxEvents_OnWarningEventHandler(ByVal sender As Object, ByVal e As IMsTscAxEvents_OnWarningEvent)
''' <summary>
''' From here on the delegates take IRemoteDesktopClientEvents_ argument types and all return
''' nothing, so handlers can report back only by changing fields on the argument.
''' </summary>
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnAdminMessageReceivedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnAdminMessageReceivedEvent)
''' <summary>
''' Unlike the IMsTscAxEvents reconnecting handler, this one is a Sub and can't hand back a
''' reconnect state.
''' </summary>
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnAutoReconnectingEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnAutoReconnectingEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnDisconnectedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnDisconnectedEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnKeyCombinationPressedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnKeyCombinationPressedEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnNetworkStatusChangedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnNetworkStatusChangedEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnRemoteDesktopSizeChangedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnRemoteDesktopSizeChangedEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnStatusChangedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnStatusChangedEvent)
<ComVisible(True)>
Public Delegate Sub IRemoteDesktopClientEvents_OnTouchPointerCursorMovedEventHandler(ByVal sender As Object, ByVal e As IRemoteDesktopClientEvents_OnTouchPointerCursorMovedEvent)
End Namespace
