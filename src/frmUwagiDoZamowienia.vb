''' <summary>
''' Gathers order remarks into the shared Zamowienie: loading resets Anulowane to 0, and sending
''' stores the text box content and closes. Cancel sets Anulowane to 1 and closes only after a Yes
''' answer; No keeps the form open.
''' </summary>
Public Class frmUwagiDoZamowienia

    Private Sub cmdAnuluj_Click(sender As Object, e As EventArgs) Handles cmdAnuluj.Click
        Dim ap As MsgBoxResult

        ap = MsgBox("Czy na pewno chcesz anulować wysyłkę zamówienia?", vbYesNo, "Potwierdzenie")
        If ap = vbNo Then
            Exit Sub
        End If
        Zamowienie.Anulowane = 1

        Me.Close()
    End Sub

    Private Sub cmdWyslij_Click(sender As Object, e As EventArgs) Handles cmdWyslij.Click
        Zamowienie.Uwagi = rtbUwagi.Text
        Me.Close()

    End Sub

    Private Sub frmUwagiDoZamowienia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Zamowienie.Anulowane = 0
    End Sub
End Class
