Public Class StartTests

    Private Function Öffnen(Optional adresse As String = "198.51.100.7") As StartFRM
        Vorbereiten(adresse)
        Dim f As New StartFRM
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Load_meldet_Start_mit_neuer_Session_Adresse_und_Geolocation()
        Dim alt = GV.SessionGUID
        Using f = Öffnen()
            ' Loading the form must replace the session GUID, and the Start line must carry the
            ' new one.
            Assert.NotEqual(alt, GV.SessionGUID)
            Assert.Equal({"DemoraumStatistik Zeitpunkt=""Start"" SessionGUID=""" & GV.SessionGUID.ToString() & """ Ip=""198.51.100.7"" GeoInfo=""Berlin,DE"""},
                         Zeilen("DemoraumStatistik"))
            ' The closing year is read when the test runs, so the label must follow the current
            ' year.
            Assert.Equal(Chr(169) & " BrariTix GmbH 1999 - " & Now.Year, f.LabelCopyright.Text)
            Assert.NotNull(f.Logo.Image)
            Assert.Equal("Live-Demoraum", f.LabelLiveDomo.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("203.0.113.9", "203.0.113.9", ",DE")>
    <InlineData("192.0.2.200", "192.0.2.200", "Geolocation Failed for IP=192.0.2.200")>
    <InlineData("keine Adresse", "127.0.0.1", "Geolocation Failed for IP=127.0.0.1")>
    Public Sub Adresse_und_Geolocation_in_jedem_Zweig(adresse As String, ip As String, geo As String)
        Using Öffnen(adresse)
            Assert.EndsWith("Ip=""" & ip & """ GeoInfo=""" & geo & """", Zeilen("DemoraumStatistik").Single())
            ' The failure value 127.0.0.1 is not looked up.
            Assert.Equal(If(ip = "127.0.0.1", 0, 1), Zeilen("geoplugin").Length)
        End Using
    End Sub

    <Fact>
    Public Sub Start_meldet_Connect_zeigt_Sitzung_meldet_Close_dann_Feedback()
        Dim f = Öffnen()
        Dim stand As New Dictionary(Of Type, String())
        ' The handler copies the log at the moment each modal window appears, so the counts show
        ' what had been sent before the session window and before the feedback window.
        Dim fenster = MitDialogen(Sub() f.ButtonStart.PerformClick(),
                                  Sub(d)
                                      stand(d.GetType()) = Zeilen("DemoraumStatistik")
                                      d.Close()
                                  End Sub)
        Assert.Equal({GetType(RdpFRM), GetType(RückfrageFRM)}, fenster.Select(Function(d) d.GetType()))
        Dim guid = "SessionGUID=""" & GV.SessionGUID.ToString() & """"
        ' By the time the session window is up, Start and Connect are expected; Close must come
        ' third, before feedback opens.
        Assert.Equal(2, stand(GetType(RdpFRM)).Length)
        Assert.StartsWith("DemoraumStatistik Zeitpunkt=""Connect"" " & guid, stand(GetType(RdpFRM))(1))
        Assert.Equal(3, stand(GetType(RückfrageFRM)).Length)
        Assert.StartsWith("DemoraumStatistik Zeitpunkt=""Close"" " & guid, stand(GetType(RückfrageFRM))(2))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Ohne_erreichbaren_Dienst_läuft_die_Demo_trotzdem()
        ' The service URL setting points to loopback port 1, which is expected to be unreachable.
        ' Finally restores it, because the tests share one process and its settings.
        Dim adresse = My.Settings.zenmeVan_norvetraLizenz_norvetraLizenz
        My.Settings("zenmeVan_norvetraLizenz_norvetraLizenz") = "http://127.0.0.1:1/ewalizenz.asmx"
        Try
            Dim f = Öffnen()
            Assert.True(f.Visible)
            Dim fenster = MitDialogen(Sub() f.ButtonStart.PerformClick(), Sub(d) d.Close())
            Assert.Equal({GetType(RdpFRM), GetType(RückfrageFRM)}, fenster.Select(Function(d) d.GetType()))
            Assert.True(f.IsDisposed)
        Finally
            My.Settings("zenmeVan_norvetraLizenz_norvetraLizenz") = adresse
        End Try
    End Sub

    <Fact>
    Public Sub Link_öffnet_die_Website_im_Browser()
        Using f = Öffnen()
            Klicken(f.LabelURL)
            ' Warten pumps messages until the line arrives. It is expected through the stubs
            ' folder that Vorbereiten puts first on PATH and through DEMORAUM_LOG.
            Warten(Function() Zeilen("xdg-open").Any())
            Assert.Equal({"xdg-open http://www.zentara.de"}, Zeilen("xdg-open"))
        End Using
    End Sub

    <Fact>
    Public Sub Exit_schließt_das_Startfenster()
        Dim f = Öffnen()
        ' PerformClick runs the handler at once, so the form is expected to be disposed without
        ' pumping messages.
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
