''' <summary>
''' Checks that the session form connects to localhost as demo when shown, and that it closes itself
''' only once the session ends. Disconnect reports the end later, through BeginInvoke, so both tests
''' pump messages with Warten before expecting the form disposed, and Close alone must leave it
''' open.
''' </summary>
Public Class RdpTests

    Private Function Verbinden() As RdpFRM
        Dim f As New RdpFRM
        f.Show()
        Assert.Equal(1S, f.AxMsRdpClient.Connected)
        Assert.Equal("localhost", f.AxMsRdpClient.Server)
        Assert.Equal("demo", f.AxMsRdpClient.UserName)
        Return f
    End Function

    <Fact>
    Public Sub Verbindet_mit_Server_und_Benutzer_der_Einstellungen_und_schließt_mit_der_Sitzung()
        Dim f = Verbinden()
        f.AxMsRdpClient.Disconnect()
        Warten(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Schließen_beendet_zuerst_die_Sitzung()
        Dim f = Verbinden()
        f.Close()
        Assert.False(f.IsDisposed)
        Assert.Equal(0S, f.AxMsRdpClient.Connected)
        Warten(Function() f.IsDisposed)
        Assert.True(f.IsDisposed)
    End Sub
End Class
