''' <summary>
''' Compares the text typed in txtHaslo with PubliczneHasloOdczytanezBazy when cmdZaloguj is
''' clicked. On a match it sets PublicznyDostepHaslo, closes this form and opens frmMain modally;
''' otherwise it shows lblNiepoprawneHaslo. Loading the form puts focus on txtHaslo.
''' </summary>
Public Class frmHaslo

    Private Sub cmdZaloguj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdZaloguj.Click


        If PubliczneHasloOdczytanezBazy = txtHaslo.Text Then
            PublicznyDostepHaslo = True
            Me.Close()
            frmMain.ShowDialog()
        Else
            lblNiepoprawneHaslo.Visible = True
        End If

    End Sub

    Private Sub cmdZamknij_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        Me.Close()
    End Sub

    Private Sub frmHaslo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHaslo.Focus()
    End Sub
End Class
