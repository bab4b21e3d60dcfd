Public Class TestyStartu

    <Fact>
    Public Sub HasloOtwieraOknoGlowneAZlePokazujeOstrzezenie()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PubliczneHasloOdczytanezBazy = "sekret"
                      Dim OknoGlowne As Boolean = False
                      Dim K As New Kierowca
                      K.Gdy(Of frmHaslo)(Sub(f)
                                             Wpisz(f.txtHaslo, "zle")
                                             f.cmdZaloguj.PerformClick()
                                             Assert.True(f.lblNiepoprawneHaslo.Visible)
                                             Wpisz(f.txtHaslo, "sekret")
                                             f.cmdZaloguj.PerformClick()
                                         End Sub)
                      K.Gdy(Of frmMain)(Sub(f)
                                            OknoGlowne = True
                                            f.cmdZamknij.PerformClick()
                                        End Sub)
                      Okna.frmHaslo.ShowDialog()
                      K.Zatrzymaj()
                      Assert.True(OknoGlowne)
                      Assert.True(PublicznyDostepHaslo)
                  End Sub)
    End Sub

End Class
