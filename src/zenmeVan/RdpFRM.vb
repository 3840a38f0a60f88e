Namespace zenmeVan
Public Class RdpFRM

    Private Sub RdpFRM_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Verbindung zum Demo-Server aus den Einstellungen.
        AxMsRdpClient.Server = My.Settings.DemoraumServer
        AxMsRdpClient.UserName = My.Settings.DemoraumBenutzer
        AxMsRdpClient.Connect()
    End Sub

    Private Sub AxMsRdpClient_OnDisconnected(sender As Object, e As AxMSTSCLib.IMsTscAxEvents_OnDisconnectedEvent) Handles AxMsRdpClient.OnDisconnected
        Me.Close()
    End Sub

    Private Sub RdpFRM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' During a session the control ends it first; the window then closes on OnDisconnected.
        If AxMsRdpClient.Connected <> 0 Then
            e.Cancel = True
            AxMsRdpClient.Disconnect()
        End If
    End Sub

End Class
End Namespace
