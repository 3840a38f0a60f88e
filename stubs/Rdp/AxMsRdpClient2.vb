' Stand-in for the Remote Desktop ActiveX control and its wrapper AxMSTSCLib.AxMsRdpClient2 (no COM
' or ActiveX host under Mono). It opens no session: connecting shows inside the control which server
' and user it was connected to, and ending the session raises OnDisconnected.
Imports System.Windows.Forms

Namespace AxMSTSCLib
Public Class AxMsRdpClient2
    Inherits Control

    Public Property Server As String
    Public Property UserName As String

    ''' <summary>
    ''' 1 while a session is open, 0 otherwise, as the control reports it.
    ''' </summary>
    Public ReadOnly Property Connected As Short

    Public Event OnDisconnected As IMsTscAxEvents_OnDisconnectedEventHandler

    Public Sub Connect()
        _Connected = 1
        Text = "Verbunden mit " & Server & " als " & UserName
        Invalidate()
    End Sub

    ''' <summary>
    ''' Like the control, it reports the end of the session afterwards, through OnDisconnected.
    ''' </summary>
    Public Sub Disconnect()
        _Connected = 0
        BeginInvoke(New MethodInvoker(Sub() RaiseEvent OnDisconnected(Me, New IMsTscAxEvents_OnDisconnectedEvent())))
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
    End Sub
End Class
End Namespace
