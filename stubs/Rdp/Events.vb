' Stand-in for the event classes of the Remote Desktop ActiveX wrapper (no COM or ActiveX host
' under Mono): the delegates in src/AxMSTSCLib name them. Neither RdpFRM nor the stand-in control
' reads or sets a field of them, so they carry none.
Namespace AxMSTSCLib
Public Class IMsTscAxEvents_OnAutoReconnecting2Event
End Class
Public Class IMsTscAxEvents_OnAutoReconnectingEvent
End Class
Public Class IMsTscAxEvents_OnChannelReceivedDataEvent
End Class
Public Class IMsTscAxEvents_OnConfirmCloseEvent
End Class
Public Class IMsTscAxEvents_OnDisconnectedEvent
End Class
Public Class IMsTscAxEvents_OnFatalErrorEvent
End Class
Public Class IMsTscAxEvents_OnFocusReleasedEvent
End Class
Public Class IMsTscAxEvents_OnLogonErrorEvent
End Class
Public Class IMsTscAxEvents_OnMouseInputModeChangedEvent
End Class
Public Class IMsTscAxEvents_OnNetworkStatusChangedEvent
End Class
Public Class IMsTscAxEvents_OnReceivedTSPublicKeyEvent
End Class
Public Class IMsTscAxEvents_OnRemoteDesktopSizeChangeEvent
End Class
Public Class IMsTscAxEvents_OnRemoteProgramDisplayedEvent
End Class
Public Class IMsTscAxEvents_OnRemoteProgramResultEvent
End Class
Public Class IMsTscAxEvents_OnRemoteWindowDisplayedEvent
End Class
Public Class IMsTscAxEvents_OnServiceMessageReceivedEvent
End Class
Public Class IMsTscAxEvents_OnUserNameAcquiredEvent
End Class
Public Class IMsTscAxEvents_OnWarningEvent
End Class
Public Class IRemoteDesktopClientEvents_OnAutoReconnectingEvent
End Class
End Namespace
