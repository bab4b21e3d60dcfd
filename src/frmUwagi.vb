''' <summary>
''' Passes the typed remarks, with the company email appended and URL-encoded, to
''' OdczytajInternetPost at a fixed address, then hides the text box and send button.
''' </summary>
Public Class frmUwagi

    Private Sub cmdWyslij_Click(sender As Object, e As EventArgs) Handles cmdWyslij.Click
        OdczytajInternetPost("http://oferty.example/oferciarz/uwagi.php", "temat=uwagi&dane=" + System.Net.WebUtility.UrlEncode(txtUwagi.Text + "  email: " + DaneFirmy.Email))
        txtUwagi.Visible = False
        cmdWyslij.Visible = False

    End Sub

    Private Sub cmdAnuluj_Click(sender As Object, e As EventArgs) Handles cmdAnuluj.Click
        Me.Close()
    End Sub
End Class
