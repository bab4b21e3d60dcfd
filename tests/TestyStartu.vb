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
                                             Kliknij(f.cmdZaloguj)
                                             Assert.True(f.lblNiepoprawneHaslo.Visible)
                                             Wpisz(f.txtHaslo, "sekret")
                                             Kliknij(f.cmdZaloguj)
                                         End Sub)
                      K.Gdy(Of frmMain)(Sub(f)
                                            OknoGlowne = True
                                            Kliknij(f.cmdZamknij)
                                        End Sub)
                      Okna.frmHaslo.ShowDialog()
                      K.Zatrzymaj()
                      Assert.True(OknoGlowne)
                      Assert.True(PublicznyDostepHaslo)
                  End Sub)
    End Sub

End Class
