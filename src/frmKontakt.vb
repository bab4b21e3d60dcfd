''' <summary>
''' Sends the company's email and phone number as escaped query parameters in a contact request;
''' only an exact "ok" reply starts a timer, whose tick confirms and closes the form.
''' </summary>
Public Class frmKontakt

    Private Sub cmdKontakt_Click(sender As Object, e As EventArgs) Handles cmdKontakt.Click
        cmdKontakt.Text = "łączę z serwerem ..."
        ' Repaints now so the new caption shows while the synchronous request holds the UI thread.
        cmdKontakt.Refresh()
        Me.Refresh()
        If OdczytajInternet("http://www.pelverex.pl/oferciarz/helpZoferciarza.php?email=" & Uri.EscapeDataString(DaneFirmy.Email) & "&telefon=" & Uri.EscapeDataString(DaneFirmy.Telefon)) = "ok" Then
            tmrWylacz.Enabled = True
        Else
            MsgBox("Próba połączenia z serwerem nie powiodła się!")
        End If
    End Sub

    Private Sub cmdAnuluj_Click(sender As Object, e As EventArgs) Handles cmdAnuluj.Click
        Me.Close()
    End Sub

    Private Sub tmrWylacz_Tick(sender As Object, e As EventArgs) Handles tmrWylacz.Tick
        ' Disabled first so the tick runs once while the message box waits.
        tmrWylacz.Enabled = False
        MsgBox("Prośba o kontakt została wysłana !")
        Me.Close()
    End Sub
End Class
