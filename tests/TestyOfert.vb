''' <summary>
''' Exercises the program's offer windows end to end: each test runs as one action on the shared UI
''' thread through NaWatkuUI. The action builds a fresh data folder with NowyKatalog, fetches the
''' three downloads with PobierzDane, and seeds offers with DodajOferte or plain SQL. It then queues
''' Kierowca steps and opens the first window with ShowDialog, which blocks until a step closes it.
''' Steps must therefore be queued before ShowDialog; an assertion failing inside a step is caught
''' by the driver, recorded and its window closed, and only K.Zatrzymaj turns it into a test
''' failure. The outcome is then read back from the local database, the MariaDB server, the SMTP
''' listener or the web-server record.
''' </summary>
Public Class TestyOfert

    <Fact>
    Public Sub NowaOfertaZTowaremRabatemStatusemIAlarmemZapisujeSieLokalnieIWChmurze()
        ' The last argument runs the whole action under en-GB regional settings; a failure outside
        ' a driver step is rethrown to xUnit by NaWatkuUI.
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' Zaloguj writes a random seller number into setup and returns it; the
                      ' server rows are looked up by user equal to it, so rows left by other runs
                      ' do not match.
                      Dim Klient As Integer = Zaloguj()
                      ' Number 0 makes frmOferta start a new offer; the checks after ShowDialog
                      ' expect it saved as numer 1 in the fresh database.
                      PublicznyNumerOferty = 0
                      ' Steps play in the order queued, each one waiting until a window of its
                      ' type is on top.
                      Dim K As New Kierowca
                      K.Gdy(Of frmOferta)(Sub(f)
                                              Wpisz(f.txtFirma, "Hotel Pod Lipami")
                                              Wpisz(f.txtEmail, "recepcja@hotel")
                                              ' The first address has no domain ending, so the
                                              ' label reads blad; the completed address turns it
                                              ' to ok.
                                              Assert.Equal("blad", f.lblBlad.Text)
                                              Wpisz(f.txtEmail, "recepcja@hotel.pl")
                                              Assert.Equal("ok", f.lblBlad.Text)
                                              f.chkAlarm.Checked = True
                                              f.dtpData.Value = New Date(2027, 1, 10)
                                              ' frmTowary opens modally from inside this step; the
                                              ' step was posted with BeginInvoke, so the driver's
                                              ' timer keeps ticking and answers the next windows.
                                              Kliknij(f.cmdDodajTowar)
                                          End Sub)
                      K.Gdy(Of frmTowary)(Sub(f)
                                              ' KIP-200 is item 101 of the downloaded data, the
                                              ' one later expected in oferty_detale with
                                              ' towar=101.
                                              f.lvwSpis.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "KIP-200").Selected = True
                                              Zdarzenie(f.lvwSpis, "OnClick")
                                              Kliknij(f.cmdWybierziZamknij)
                                          End Sub)
                      K.Gdy(Of frmIlosci)(Sub(f)
                                              Assert.Equal("320", f.txtCena.Text)
                                              f.nmrIlosc.Value = 2
                                              ' 12,5 with a comma is accepted under en-GB as 12.5
                                              ' %, so the price becomes KIP-200's purchase price
                                              ' 240 × 1.125 = 270.
                                              Wpisz(f.txtNarzut, "12,5")
                                              Assert.Equal(CStr(270), f.txtCena.Text)
                                              Wpisz(f.txtCena, "300,50")
                                              ' A price of 300.50 against purchase 240 gives
                                              ' profit 60.50 and markup 60.50 / 240 = 25.208…,
                                              ' shown as 25.21.
                                              Assert.Equal({CStr(60.5), CStr(25.21)}, {f.lblZysk.Text, f.lblNarzut.Text})
                                              ' Reset to a round 300 so the saved line is 2 × 300
                                              ' = 600.
                                              Wpisz(f.txtCena, "300")
                                              Kliknij(f.cmdOK)
                                          End Sub)
                      K.Gdy(Of frmOferta)(Sub(f)
                                              Dim Wiersz As ListViewItem = f.lvwSpis.Items(0)
                                              ' Columns: 0 item code, 1 item id, 3 quantity, 4
                                              ' purchase price, 5 sale price.
                                              Assert.Equal({"KIP-200", "101", "2"}, {Wiersz.Text, Wiersz.SubItems(1).Text, Wiersz.SubItems(3).Text})
                                              Assert.Equal(Formatuj(240), Wiersz.SubItems(4).Text)
                                              Assert.Equal(Formatuj(300), Wiersz.SubItems(5).Text)
                                              ' Sale 2 × 300 = 600 and purchase 2 × 240 = 480; the
                                              ' 10 % discount below leaves 600 − 60 = 540.
                                              Assert.Equal(Formatuj(600), f.lblSprzedazNetto.Text)
                                              Assert.Equal(Formatuj(480), f.lblZakupNetto.Text)
                                              Kliknij(f.cmdRabatProcentowy)
                                              Wpisz(f.txtRabatNew, "10")
                                              Assert.Equal(Formatuj(540), f.lblSprzedazNettoPoRabacie.Text)
                                              Kliknij(f.cmdStatusZrealizowane)
                                              f.trkPrawdopodobienstwo.Value = 70
                                              ' Setting Value alone does not raise Scroll, so
                                              ' OnScroll is raised as a user's drag would.
                                              Zdarzenie(f.trkPrawdopodobienstwo, "OnScroll")
                                              Kliknij(f.cmdZamknijZapisz)
                                          End Sub)
                      ' Returns once the last step has clicked cmdZamknijZapisz; Zatrzymaj then
                      ' fails on any recorded step error or any step left unplayed.
                      Okna.frmOferta.ShowDialog()
                      K.Zatrzymaj()

                      ' Wartosc leaves RSwew on the fetched row, so the following lines read more
                      ' fields of the same offer without a new query.
                      Assert.Equal("Hotel Pod Lipami", Wartosc("SELECT * FROM oferty_spis WHERE numer=1", "firma"))
                      Assert.Equal(540.0, CDbl(RSwew.Fields("porabacie").Value))
                      Assert.Equal(600.0, CDbl(RSwew.Fields("wartosc").Value))
                      Assert.Equal(480.0, CDbl(RSwew.Fields("zakup").Value))
                      ' Expected codes: status 2 from the completed-status button, jakirabat 3 for
                      ' the percentage discount, alarm 1 from the ticked box, probability 70; the
                      ' last is cast to Long so the array types match.
                      Assert.Equal({2L, 3L, 1L, 70L}, {RSwew.Fields("status").Value, RSwew.Fields("jakirabat").Value, RSwew.Fields("alarm").Value, CLng(RSwew.Fields("prawdopodobienstwo").Value)})
                      ' Only the date part is compared.
                      Assert.Equal(New Date(2027, 1, 10), CDate(RSwew.Fields("data_alarmu").Value).Date)
                      Assert.Equal(2L, CLng(Wartosc("SELECT * FROM oferty_detale WHERE numer=1", "ilosc")))
                      Assert.Equal(300.0, CDbl(RSwew.Fields("cenasprzedazy").Value))
                      ' ostatnia_oferta follows the newest offer number.
                      Assert.Equal(1.0, CDbl(Wartosc("SELECT ostatnia_oferta FROM setup", "ostatnia_oferta")))
                      ' The same offer must also be on the MariaDB server, keyed by this seller's
                      ' number and the offer number.
                      Assert.Equal(540.0, CDbl(WartoscMySQL("SELECT porabacie FROM oferty_spis WHERE user=" & Klient & " AND numer=1")))
                      Assert.Equal(2.0, CDbl(WartoscMySQL("SELECT ilosc FROM oferty_detale WHERE user=" & Klient & " AND numer=1 AND towar=101")))
                  End Sub, "en-GB")
    End Sub

    <Fact>
    Public Sub EdycjaZmieniaIloscICeneUsuwaIPrzestawiaPozycje()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' Items seeded in order: 101 KIP-200 1 × 320, 105 REJ-8 1 × 699, 107 ZAS-12
                      ' 3 × 29.9; the alarm date is given month first, as the #…# literal in
                      ' DodajOferte's SQL is read.
                      DodajOferte(4, "Sklep", 0, "12/01/2026", "", {101, 1, 240, 320}, {105, 1, 520, 699}, {107, 3, 18, 29.9})
                      ' Inny is a seller number other than this test's; its server row for offer 4
                      ' must survive this seller's save of offer 4 untouched.
                      Dim Inny As Integer = Zaloguj() + 1
                      WartoscMySQL("INSERT INTO oferty_spis (user,numer,firma) VALUES (" & Inny & ",4,'Inny sprzedawca')")
                      PublicznyNumerOferty = 4
                      Dim K As New Kierowca
                      K.Gdy(Of frmOferta)(Sub(f)
                                              Assert.Equal({"KIP-200", "REJ-8", "ZAS-12"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                              f.lvwSpis.Items(1).Selected = True
                                              ' Up moves the selected REJ-8 from index 1 to 0; the
                                              ' two Down clicks take it to 1 and then 2, the
                                              ' selection following it.
                                              Kliknij(f.cmdWyzej)
                                              Assert.Equal({"REJ-8", "KIP-200", "ZAS-12"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                              Kliknij(f.cmdNizej)
                                              Kliknij(f.cmdNizej)
                                              Assert.Equal({"KIP-200", "ZAS-12", "REJ-8"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                              Assert.True(f.lvwSpis.Items(2).Selected)
                                              f.lvwSpis.Items(1).Selected = True
                                              ' Deleting index 1 (ZAS-12) leaves two rows,
                                              ' compared sorted so the check does not depend on
                                              ' the list's order after a removal.
                                              Kliknij(f.cmdUsunTowar)
                                              Assert.Equal({"KIP-200", "REJ-8"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(t) t).ToArray())
                                              Dim Pierwszy As ListViewItem = f.lvwSpis.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "KIP-200")
                                              Pierwszy.Selected = True
                                              ' OnClick loads the selected row into the editing
                                              ' fields; three Up presses raise quantity 1 to 4,
                                              ' and price 300 gives the line total 4 × 300 = 1200
                                              ' in column 8 and the offer total 1200 + 699 = 1899.
                                              Zdarzenie(f.lvwSpis, "OnClick")
                                              f.nmrIlosc.Focus()
                                              For i As Integer = 1 To 3
                                                  f.nmrIlosc.UpButton()
                                              Next
                                              Wpisz(f.txtCenaNetto, "300")
                                              Assert.Equal("4", Pierwszy.SubItems(3).Text)
                                              Assert.Equal(Formatuj(1200), Pierwszy.SubItems(8).Text)
                                              Assert.Equal(Formatuj(1200 + 699), f.lblSprzedazNetto.Text)
                                              ' With no row selected, a price typed into the
                                              ' editor must change no row and no total.
                                              f.lvwSpis.SelectedItems.Clear()
                                              Wpisz(f.txtCenaNetto, "310")
                                              Assert.Equal(Formatuj(1200 + 699), f.lblSprzedazNetto.Text)
                                              Kliknij(f.cmdZamknijZapisz)
                                          End Sub)
                      Okna.frmOferta.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Equal(4L, CLng(Wartosc("SELECT * FROM oferty_detale WHERE numer=4 AND towar=101", "ilosc")))
                      Assert.Equal(300.0, CDbl(RSwew.Fields("cenasprzedazy").Value))
                      ' Wartosc returns Nothing when no row matches, so the deleted ZAS-12 line is
                      ' checked by its id coming back Nothing.
                      Assert.Null(Wartosc("SELECT * FROM oferty_detale WHERE numer=4 AND towar=107", "id"))
                      Assert.Equal(1899.0, CDbl(Wartosc("SELECT wartosc FROM oferty_spis WHERE numer=4", "wartosc")))
                      ' The alarm date must survive a save made under en-GB, whose day-first order
                      ' is the reverse of the month-first literal DodajOferte used.
                      Assert.Equal(New Date(2026, 12, 1), CDate(Wartosc("SELECT data_alarmu FROM oferty_spis WHERE numer=4", "data_alarmu")).Date)
                      Assert.Equal("Inny sprzedawca", WartoscMySQL("SELECT firma FROM oferty_spis WHERE user=" & Inny & " AND numer=4"))
                  End Sub, "en-GB")
    End Sub

    ''' <summary>Each of the four discount modes gives its own total after discount.</summary>
    <Fact>
    Public Sub CzteryRodzajeRabatu()
        ' No Kultura argument, so this test keeps the thread's own culture.
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' One item: sale 4 × 250 = 1000, purchase 4 × 200 = 800.
                      DodajOferte(2, "Biuro", 0, "12/01/2026", "", {101, 4, 200, 250})
                      PublicznyNumerOferty = 2
                      Dim K As New Kierowca
                      K.Gdy(Of frmOferta)(Sub(f)
                                              Assert.Equal(Formatuj(1000), f.lblSprzedazNetto.Text)
                                              Kliknij(f.cmdRabatProcentowy)
                                              ' 10 % of 1000 gives a discount of 100 and 900 after
                                              ' it.
                                              Wpisz(f.txtRabatNew, "10")
                                              Assert.Equal({Formatuj(100), Formatuj(900)}, {f.lblRabatNetto.Text, f.lblSprzedazNettoPoRabacie.Text})
                                              Kliknij(f.cmdRabatKwotowy)
                                              ' An amount of 150 gives 850 after it and 150 / 1000
                                              ' = 15 %.
                                              Wpisz(f.txtRabatNew, "150")
                                              Assert.Equal({Formatuj(150), Formatuj(850), Formatuj(15)}, {f.lblRabatNetto.Text, f.lblSprzedazNettoPoRabacie.Text, f.lblProcentRabatu.Text})
                                              Kliknij(f.cmdRabatWgSumyCalosci)
                                              ' In this mode the typed value is the wanted total:
                                              ' 800 means a discount of 1000 − 800 = 200, that is
                                              ' 20 %, and 200 × 1.23 = 246 gross.
                                              Wpisz(f.txtRabatNew, "800")
                                              Assert.Equal({Formatuj(200), Formatuj(800), Formatuj(20)}, {f.lblRabatNetto.Text, f.lblSprzedazNettoPoRabacie.Text, f.lblProcentRabatu.Text})
                                              Assert.Equal(Formatuj(200 * 1.23), f.lblRabatBrutto.Text)
                                              ' No discount hides the entry box and restores the
                                              ' full 1000.
                                              Kliknij(f.cmdBezRabatu)
                                              Assert.False(f.txtRabatNew.Visible)
                                              Assert.Equal({Formatuj(0), Formatuj(1000)}, {f.lblRabatNetto.Text, f.lblSprzedazNettoPoRabacie.Text})
                                              ' cmdZamknij leaves without saving; only the labels
                                              ' are checked.
                                              Kliknij(f.cmdZamknij)
                                          End Sub)
                      Okna.frmOferta.ShowDialog()
                      K.Zatrzymaj()
                  End Sub)
    End Sub

    <Fact>
    Public Sub ListaOfertSzukaFiltrujeSortujeKolorujeIPokazujePodglad()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' Statuses 0, 1 and 4; DodajOferte gives probabilities numer × 10 mod 100 =
                      ' 10, 20, 30. Sums 640, 699, 299; profits 160, 179, 119.
                      DodajOferte(1, "Hotel Pod Lipami", 0, "11/02/2026", "Dostawa w styczniu", {101, 2, 240, 320})
                      DodajOferte(2, "Apteka", 1, "11/20/2026", "", {105, 1, 520, 699})
                      DodajOferte(3, "Szkoła", 4, "12/05/2026", "", {107, 10, 18, 29.9})
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f)
                                            Dim Numery = Function() f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                                            ' Offer 3 (status 4) is hidden by the default filters;
                                            ' the two rows shown take the two list colours of
                                            ' Ustawienia in turn.
                                            Assert.Equal({"2", "1"}, Numery())
                                            Assert.Equal({Ustawienia.KolorListy1, Ustawienia.KolorListy2}, {f.lvwSpis.Items(0).BackColor, f.lvwSpis.Items(1).BackColor})
                                            Assert.NotEqual(Ustawienia.KolorListy1, Ustawienia.KolorListy2)
                                            Zaznacz(f.chkFiltrOdmowa, True)
                                            ' The refusal filter brings in status 4.
                                            Assert.Equal({"3", "2", "1"}, Numery())
                                            ' A mouse click under Mono: Click while the box is not focused.
                                            Zdarzenie(f.chkFiltrAll, "OnClick")
                                            ' Raising OnClick on the all box ticks all six
                                            ' filters.
                                            Assert.True({f.chkFiltrAll, f.chkFiltrBiezace, f.chkFiltrZamowione, f.chkFiltrZrealizowane, f.chkFiltrZrealizowanaInna, f.chkFiltrOdmowa}.All(Function(p) p.Checked))
                                            Kliknij(f.cmdSortSumaOfertyRosnaco)
                                            ' Ascending sum 299, 640, 699 gives 3, 1, 2.
                                            Assert.Equal({"3", "1", "2"}, Numery())
                                            Kliknij(f.cmdSortDataSporzadzeniaRosnaco)
                                            Assert.Equal({"1", "2", "3"}, Numery())
                                            Kliknij(f.cmdSortSumaZyskuMalejaco)
                                            ' Descending profit 179, 160, 119 gives 2, 1, 3.
                                            Assert.Equal({"2", "1", "3"}, Numery())
                                            Kliknij(f.cmdSortPrawdopodobienstwoMalejaco)
                                            ' Descending probability 30, 20, 10 gives 3, 2, 1.
                                            Assert.Equal({"3", "2", "1"}, Numery())
                                            Zaznacz(f.chkFiltrAll, False)
                                            ' Clearing the all box clears every filter; the
                                            ' ordered filter alone then shows offer 2, of status
                                            ' 1.
                                            Assert.Empty(Numery())
                                            Zaznacz(f.chkFiltrZamowione, True)
                                            Assert.Equal({"2"}, Numery())
                                            Zaznacz(f.chkFiltrBiezace, True)
                                            f.txtSzukaj.Text = "Li"
                                            Assert.True(f.lblInfoOWyszukiwaniu.Visible)
                                            ' Li still keeps offer 2, whose company lacks it, so
                                            ' the search looks beyond the company name; Lip
                                            ' narrows the list to offer 1.
                                            Assert.Equal({"2", "1"}, Numery())
                                            f.txtSzukaj.Text = "Lip"
                                            Assert.Equal({"1"}, Numery())
                                            Assert.Equal("KIP-200", f.lvwKrotkiPodglad.Items(0).Text)
                                            ' The preview of offer 1 shows KIP-200 at 2 × 320 =
                                            ' 640, and its remarks.
                                            Assert.Equal(Formatuj(640), f.lvwKrotkiPodglad.Items(0).SubItems(4).Text)
                                            Assert.Equal("Dostawa w styczniu", f.lblUwagiDoOferty.Text)
                                            Kliknij(f.cmdZamknij)
                                        End Sub)
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      PolaczzBaza()
                      ' PolaczzBaza opens the local database again, as NowyKatalog does, before
                      ' setup is read; the last sort chosen, probability descending, is expected
                      ' stored as 9.
                      Assert.Equal(9L, CLng(Wartosc("SELECT sortowanie_ofert FROM setup", "sortowanie_ofert")))
                  End Sub)
    End Sub

    ''' <summary>
    ''' Clone of an offer with no remarks and no alarm date, delete, and an edit whose new status
    ''' hides the last offer of the list under the filters.
    ''' </summary>
    <Fact>
    Public Sub KasowanieIKlonowanieOferty()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      DodajOferte(1, "Hotel", 0, "11/02/2026", "", {101, 2, 240, 320})
                      DodajOferte(2, "Apteka", 0, "11/20/2026", "", {105, 1, 520, 699}, {107, 2, 18, 29.9})
                      ' Offer 2 loses its remarks and alarm date, so the clone must copy NULL
                      ' fields.
                      WykonajSQL("UPDATE oferty_spis SET uwagi=NULL,alarm=0,data_alarmu=NULL WHERE numer=2")
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f)
                                            f.lvwSpis.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "2").Selected = True
                                            ' The clone takes the next free number, 3, which the
                                            ' first message box announces.
                                            Kliknij(f.cmdKlonujOferte)
                                        End Sub)
                      K.GdyKomunikat()
                      K.Gdy(Of frmMain)(Sub(f)
                                            f.lvwSpis.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "1").Selected = True
                                            Kliknij(f.cmdKasujOferte)
                                        End Sub)
                      ' Yes confirms deleting offer 1.
                      K.GdyKomunikat(DialogResult.Yes)
                      K.Gdy(Of frmMain)(Sub(f)
                                            ' After the clone and the delete the list shows 3 then
                                            ' 2; index 1 is offer 2, edited next.
                                            Assert.Equal({"3", "2"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                            f.lvwSpis.Items(1).Selected = True
                                            Kliknij(f.cmdEdycjaOferty)
                                        End Sub)
                      K.Gdy(Of frmOferta)(Sub(f)
                                              ' The refusal status (4) hides offer 2 under the
                                              ' default filters once saved, leaving only 3.
                                              Kliknij(f.cmdStatusOdmowa)
                                              Kliknij(f.cmdZamknijZapisz)
                                          End Sub)
                      K.Gdy(Of frmMain)(Sub(f)
                                            Assert.Equal({"3"}, f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                            Kliknij(f.cmdZamknij)
                                        End Sub)
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Contains("numer 3", K.Komunikaty(0))
                      PolaczzBaza()
                      ' The clone keeps data_alarmu as DBNull, and keeps the company and both item
                      ' rows.
                      Assert.IsType(Of DBNull)(Wartosc("SELECT * FROM oferty_spis WHERE numer=3", "data_alarmu"))
                      Assert.Equal("Apteka", Wartosc("SELECT * FROM oferty_spis WHERE numer=3", "firma"))
                      Assert.Equal(2L, CLng(Wartosc("SELECT count(id) AS ile FROM oferty_detale WHERE numer=3", "ile")))
                      Assert.Equal(3.0, CDbl(Wartosc("SELECT ostatnia_oferta FROM setup", "ostatnia_oferta")))
                      ' Offer 1 and its detail rows are gone.
                      Assert.Null(Wartosc("SELECT * FROM oferty_spis WHERE numer=1", "id"))
                      Assert.Equal(0L, CLng(Wartosc("SELECT count(id) AS ile FROM oferty_detale WHERE numer=1", "ile")))
                      Assert.Equal(4L, CLng(Wartosc("SELECT status FROM oferty_spis WHERE numer=2", "status")))
                  End Sub, "en-GB")
    End Sub

    <Fact>
    Public Sub PodgladOfertyBudujeStroneZSzablonu()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      Zaloguj()
                      DodajOferte(5, "Hotel", 0, "11/02/2026", "", {102, 2, 380, 499})
                      PublicznyNumerOferty = 5
                      Dim K As New Kierowca
                      ' The preview is asked for only after frmOferta has set
                      ' PublicznyPlikSzablonu, the template being loaded by then.
                      K.Gdy(Of frmOferta)(Function(f) PublicznyPlikSzablonu <> "", Sub(f) Kliknij(f.cmdPodgląd))
                      ' The preview window is closed only once its text reaches the closing html
                      ' tag.
                      K.Gdy(Of frmPrzegladarka)(Function(f) f.rtb.Text.Contains("</html>"), Sub(f) Kliknij(f.cmdZamknij))
                      K.Gdy(Of frmOferta)(Sub(f) Kliknij(f.cmdZamknij))
                      Okna.frmOferta.ShowDialog()
                      K.Zatrzymaj()
                      ' The page is a.htm in the pictures folder: 2 × 499 = 998 net, the
                      ' rabatNOVisible marker for no discount, and the seller's e-mail set by
                      ' Zaloguj.
                      Dim Strona As String = File.ReadAllText(PublicznyKatalogZdjec & "a.htm")
                      Assert.Contains("Oferta nr 5", Strona)
                      Assert.Contains("Oferta dla:<br>Hotel", Strona)
                      Assert.Contains("<b>KIP-400</b><br>Rozdzielczość<b>4 Mpx</b>", Strona)
                      Assert.Contains("Razem netto: " & Formatuj(998), Strona)
                      Assert.Contains("rabatNOVisible", Strona)
                      Assert.Contains("jan.kowalski@firma.test", Strona)
                  End Sub)
    End Sub

    <Fact>
    Public Sub OfertaMailemZKartamiKatalogowymiIKopiaDoSprzedawcy()
        NaWatkuUI(Sub()
                      ' The listener takes a free loopback port and stops when the Using block
                      ' ends, after the checks.
                      Using Poczta As New SerwerSMTP
                          NowyKatalog()
                          PobierzDane()
                          Zaloguj()
                          ' setup points the program's mail at the listener, and WczytajSetup
                          ' reloads it into the program.
                          WykonajSQL("UPDATE setup SET serwerSMTP='127.0.0.1',port=" & Poczta.Port & ",nadawcamaila='Jan Kowalski',sprawdzone_parametry_maila=1")
                          WczytajSetup()
                          DodajOferte(6, "Hotel", 0, "11/02/2026", "", {101, 2, 240, 320}, {106, 1, 890, 1190})
                          PublicznyNumerOferty = 6
                          Dim K As New Kierowca
                          K.Gdy(Of frmOferta)(Function(f) PublicznyPlikSzablonu <> "",
                                              Sub(f)
                                                  Wpisz(f.txtEmail, "recepcja@hotel.pl")
                                                  ' With a copy to the seller two messages are sent,
                                                  ' yet the counter shows 1.
                                                  Zaznacz(f.chkKopiaDoMnie, True)
                                                  Kliknij(f.cmdWyslijMail)
                                                  Assert.Equal("Mail wysłany", f.cmdWyslijMail.Text)
                                                  Assert.Equal("1", f.lblIleMaili.Text)
                                                  Kliknij(f.cmdZamknij)
                                              End Sub)
                          Okna.frmOferta.ShowDialog()
                          K.Zatrzymaj()
                          Assert.Equal(2, Poczta.Wiadomosci.Count)
                          Dim DoKlienta As String = Poczta.Wiadomosci(0)
                          Assert.Contains("To: recepcja@hotel.pl", DoKlienta)
                          Assert.Contains("Subject: Oferta na system monitoringu nr 6", DoKlienta)
                          ' Only KIP-200's sheet goes with the client's HTML message; the seller's
                          ' copy carries no sheet.
                          Assert.Contains("KIP-200.jpg", DoKlienta)
                          Assert.DoesNotContain("REJ-16.jpg", DoKlienta)
                          Assert.Contains("text/html", DoKlienta)
                          Assert.Contains("To: jan.kowalski@firma.test", Poczta.Wiadomosci(1))
                          Assert.DoesNotContain("KIP-200.jpg", Poczta.Wiadomosci(1))
                          ' The counter and the mail date are saved in the offer row too.
                          Assert.Equal(1L, CLng(Wartosc("SELECT * FROM oferty_spis WHERE numer=6", "wyslanych_maili")))
                          Assert.Equal(Date.Today, CDate(RSwew.Fields("data_maila").Value))
                      End Using
                  End Sub)
    End Sub

    ''' <summary>
    ''' Ordering posts the order page with the seller's remarks and marks the offer ordered; an
    ''' order cancelled in the remarks window posts nothing; an order the server does not get is
    ''' not reported as placed.
    ''' </summary>
    <Fact>
    Public Sub ZamowienieWysylaStroneZamowieniaIOznaczaOferte()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      Zaloguj()
                      DodajOferte(7, "Hotel", 0, "11/02/2026", "", {101, 2, 240, 320})
                      ' The record file is shared by all tests, so only what is written after this
                      ' length is examined.
                      Dim Przed As Integer = OdebraneWWW().Length
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdZamowwPelveRex))
                      ' Message boxes in order: 0 confirm and 1 placed; 2 confirm, 3 a further
                      ' question after cancelling, 4 cancelled; 5 confirm and 6 connection
                      ' failure. The checks after ShowDialog use these indices.
                      K.GdyKomunikat(DialogResult.Yes)
                      K.Gdy(Of frmUwagiDoZamowienia)(Sub(f)
                                                         Wpisz(f.rtbUwagi, "Proszę o szybką dostawę & montaż")
                                                         Kliknij(f.cmdWyslij)
                                                     End Sub)
                      K.GdyKomunikat()
                      K.Gdy(Of frmMain)(Sub(f)
                                            ' A placed order sets status 1.
                                            Assert.Equal(1L, CLng(Wartosc("SELECT status FROM oferty_spis WHERE numer=7", "status")))
                                            Kliknij(f.cmdZamowwPelveRex)
                                        End Sub)
                      K.GdyKomunikat(DialogResult.Yes)
                      K.Gdy(Of frmUwagiDoZamowienia)(Sub(f) Kliknij(f.cmdAnuluj))
                      K.GdyKomunikat(DialogResult.Yes)
                      K.GdyKomunikat()
                      Dim Posrednik As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
                      ' The web server out of reach: a proxy where nothing listens.
                      K.Gdy(Of frmMain)(Sub(f)
                                            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
                                            Kliknij(f.cmdZamowwPelveRex)
                                        End Sub)
                      K.GdyKomunikat(DialogResult.Yes)
                      K.Gdy(Of frmUwagiDoZamowienia)(Sub(f) Kliknij(f.cmdWyslij))
                      K.GdyKomunikat()
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdZamknij))
                      Try
                          Okna.frmMain.ShowDialog()
                      Finally
                          Net.WebRequest.DefaultWebProxy = Posrednik
                      End Try
                      K.Zatrzymaj()
                      Assert.Equal("Zamówienie zostało złożone", K.Komunikaty(1))
                      Assert.Equal("Wysyłka zamówienia została anulowana", K.Komunikaty(4))
                      Assert.Equal("Próba połączenia z serwerem nie powiodła się!", K.Komunikaty(6))
                      Dim Zamowienie As String = OdebraneWWW().Substring(Przed)
                      ' The record lists the query fields, then the body fields.
                      Assert.Contains("POST /oferciarz/uwagi.php temat=zamowienie | email=jan.kowalski@firma.test | dane=", Zamowienie)
                      Assert.Contains("Zamówienie do oferty nr 7", Zamowienie)
                      ' Order lines: quantity 2, purchase price 240, 2 × 240 = 480; gross 480 ×
                      ' 1.23.
                      Assert.Contains("<td>KIP-200</td><td>" & Formatuj(2) & "</td><td>" & Formatuj(240) & "</td><td>" & Formatuj(480) & "</td>", Zamowienie)
                      Assert.Contains("Razem brutto: " & Formatuj(480 * 1.23), Zamowienie)
                      ' The remarks arrive with their diacritics dropped and the & kept as text.
                      Assert.Contains("Uwagi: Prosze o szybka dostawe & montaz</p>", Zamowienie)
                      ' Exactly one order post: the cancelled and the unreachable attempts must
                      ' add none.
                      Assert.Equal(1, Zamowienie.Split({"temat=zamowienie"}, StringSplitOptions.None).Length - 1)
                  End Sub)
    End Sub

    <Fact>
    Public Sub RaportOfertZapisujeWidoczneOferty()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' Angle brackets in a company name check HTML escaping; offer 3 has status
                      ' 4, so the default filters hide it and it must stay out of the report.
                      DodajOferte(1, "Hotel <Lipy>", 0, "11/02/2026", "", {101, 2, 240, 320})
                      DodajOferte(2, "Apteka", 1, "11/20/2026", "", {105, 1, 520, 699})
                      DodajOferte(3, "Szkoła", 4, "12/05/2026", "", {107, 10, 18, 29.9})
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdRaport))
                      K.Gdy(Of frmPrzegladarka)(Function(f) f.rtb.Text.Contains("Koniec raportu"), Sub(f) Kliknij(f.cmdZamknij))
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdZamknij))
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      Dim Raport As String = File.ReadAllText(PublicznyKatalogZdjec & "raport.htm")
                      ' Dates are written day first with dashes, and the company is followed by
                      ' the contact's name.
                      Assert.Contains("<td>2&nbsp</td><td>20-11-2026&nbsp</td><td>Apteka Ewa Nowak &nbsp</td>", Raport)
                      Assert.Contains("Hotel &lt;Lipy&gt;", Raport)
                      Assert.DoesNotContain("Szkoła", Raport)
                      ' Offer 2's sum, 699, is listed.
                      Assert.Contains(Formatuj(699) & "&nbsp", Raport)
                  End Sub)
    End Sub

End Class
