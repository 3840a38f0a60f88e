Public Class FeedbackTests

    Private Function Öffnen() As RückfrageFRM
        Vorbereiten()
        GV.norvetraWebService = New norvetraLizenz.norvetraLizenz
        GV.SessionGUID = Guid.NewGuid()
        Dim f As New RückfrageFRM
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Like_und_Dislike_lassen_sich_wechseln_aber_nicht_leeren()
        Using f = Öffnen()
            Klicken(f.CheckBoxLike)
            Assert.Equal({True, False}, {f.CheckBoxLike.Checked, f.CheckBoxDislike.Checked})
            Klicken(f.CheckBoxDislike)
            Assert.Equal({False, True}, {f.CheckBoxLike.Checked, f.CheckBoxDislike.Checked})
            ' A second click on the box that is already checked is expected to leave it checked,
            ' so once a choice is made one of the two always stays set.
            Klicken(f.CheckBoxDislike)
            Assert.Equal({False, True}, {f.CheckBoxLike.Checked, f.CheckBoxDislike.Checked})
            ' The first click switches back to Like and the second must not clear it.
            Klicken(f.CheckBoxLike)
            Klicken(f.CheckBoxLike)
            Assert.Equal({True, False}, {f.CheckBoxLike.Checked, f.CheckBoxDislike.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub Schließen_sendet_das_Feedback_und_dankt()
        Dim f = Öffnen()
        Klicken(f.CheckBoxLike)
        f.TextBoxKommentar.Text = "Sehr gut"
        f.TextBoxEMail.Text = "kunde@example.org"
        Dim dank = MitDialogen(AddressOf f.Close, Sub(d) d.Close())
        Assert.Equal("Das hilft uns :)", dank.Single().Text)
        ' Expected in the service's log format: the operation name, then each field in order as
        ' name="text", with the session GUID that Öffnen set.
        Assert.Equal({"FeedBackMeldung Quelle=""Demoraum"" Positiv=""true"" Negativ=""false"" Kommentar=""Sehr gut"" EMail=""kunde@example.org"" DemoRaumSessionGUID=""" &
                      GV.SessionGUID.ToString() & """ SetupSessionGUID=""" & Guid.Empty.ToString() & """ KundenGUID=""" & Guid.Empty.ToString() & """"},
                     Zeilen("FeedBackMeldung"))
    End Sub

    <Fact>
    Public Sub Ohne_Angaben_wird_nichts_gesendet()
        Dim f = Öffnen()
        ' With no box ticked and no text entered, closing is expected to show no dialog and send
        ' nothing.
        Assert.Empty(MitDialogen(AddressOf f.Close, Sub(d) d.Close()))
        Assert.Empty(Zeilen("FeedBackMeldung"))
    End Sub

    <Fact>
    Public Sub Ohne_erreichbaren_Dienst_schließt_es_ohne_Dank()
        Dim f = Öffnen()
        ' Port 1 on loopback is expected to refuse the connection, so the send fails, yet the form
        ' must still close and show no thank-you window.
        GV.norvetraWebService.Url = "http://127.0.0.1:1/ewalizenz.asmx"
        Klicken(f.CheckBoxLike)
        Assert.Empty(MitDialogen(AddressOf f.Close, Sub(d) d.Close()))
        Assert.True(f.IsDisposed)
    End Sub
End Class
