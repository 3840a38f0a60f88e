Imports zenmeVan.norvetraLizenz

Namespace zenmeVan
Public Class RückfrageFRM

    ''' <summary>
    ''' Works like a radio pair: a click that unchecks the box is undone, so a rating can be
    ''' switched but not cleared.
    ''' </summary>
    Private Sub CheckBoxDislike_Click(sender As Object, e As EventArgs) Handles CheckBoxDislike.Click
        If CheckBoxDislike.Checked Then
            CheckBoxLike.Checked = False
        Else
            ' Dislike soll wieder gewählt werden.
            CheckBoxDislike.Checked = True
        End If
        TextBoxKommentar.Focus()
    End Sub

    Private Sub CheckBoxLike_Click(sender As Object, e As EventArgs) Handles CheckBoxLike.Click
        If CheckBoxLike.Checked Then
            CheckBoxDislike.Checked = False
        Else
            ' Like soll wieder gewählt werden.
            CheckBoxLike.Checked = True
        End If
        TextBoxKommentar.Focus()
    End Sub

    Private Sub RückfrageFRM_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Runs on every close, including the title bar button, and sends only if something was
        ' given. If the service can't be reached, the window just closes, without the thanks.
        If (CheckBoxDislike.Checked OrElse CheckBoxLike.Checked OrElse TextBoxKommentar.Text <> "" OrElse TextBoxEMail.Text <> "") Then
            Try
                ' Senden des optionalen Feedbacks an WebService.
                GV.norvetraWebService.FeedBackMeldung(FeedBackQuelle.Demoraum, CheckBoxLike.Checked, CheckBoxDislike.Checked, TextBoxKommentar.Text, TextBoxEMail.Text, GV.SessionGUID, Nothing, Nothing)
            Catch ex As Exception
                Return
            End Try

            MessageBox.Show("Vielen Dank für Ihr Feedback.", "Das hilft uns :)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub RückfrageFRM_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextBoxKommentar.Focus()
    End Sub

End Class
End Namespace
