''' <summary>
''' Runs the settings, mailing-list and main windows end to end on the UI thread, with a local
''' SerwerSMTP listener collecting outgoing mail where a test needs it. Each test queues its window
''' steps on a Kierowca, opens the window with ShowDialog, stops the driver and then checks the
''' texts of the message boxes it answered, the mail received and what reached the database or the
''' web endpoint. GdyKomunikat answers the next message box, with Yes where a question is asked, and
''' K.Komunikaty keeps the texts in the order they were shown. The first test closes the database,
''' reconnects and reloads setup, so its checks see what a fresh start would read.
''' </summary>
Public Class TestyUstawien

    ''' <summary>
    ''' Seller data, the default-server button, both test mails, the password, the list colour and
    ''' the last offer number are kept in setup and there after a restart.
    ''' </summary>
    <Fact>
    Public Sub UstawieniaZapisujaSieIZostajaPoPonownymUruchomieniu()
        NaWatkuUI(Sub()
                      Using Poczta As New SerwerSMTP
                          NowyKatalog()
                          PobierzDane()
                          Zaloguj()
                          ' The offer numbered 12 exists before the settings are edited; the
                          ' stored last-offer number read back after the restart is 12, although 5
                          ' is typed into the field.
                          DodajOferte(12, "Hotel", 0, "11/02/2026", "", {101, 1, 240, 320})
                          Dim K As New Kierowca
                          K.Gdy(Of frmSetup)(Sub(f)
                                                 Wpisz(f.txtFirma, "Kowalski Monitoring Sp. z o.o.")
                                                 ' Typed in lower case, the name comes back
                                                 ' capitalised as "Adam" after the restart.
                                                 Wpisz(f.txtImie, "adam")
                                                 Wpisz(f.txtEmail, "jan@wp.pl")
                                                 ' For a mailbox at this provider the default-server
                                                 ' button is visible and fills in its server and
                                                 ' port; with an unknown domain it hides again.
                                                 Assert.True(f.cmdUzyjDomyslnychUstawienPoczty.Visible)
                                                 Kliknij(f.cmdUzyjDomyslnychUstawienPoczty)
                                                 Assert.Equal({"smtp.wp.pl", "587"}, {f.txtSerwerSMTP.Text, f.txtPort.Text})
                                                 Wpisz(f.txtEmail, "jan@firma.test")
                                                 Assert.False(f.cmdUzyjDomyslnychUstawienPoczty.Visible)
                                                 ' Server and port point at the local listener, so
                                                 ' the test mails are received and counted there.
                                                 Wpisz(f.txtSerwerSMTP, "127.0.0.1")
                                                 Wpisz(f.txtPort, CStr(Poczta.Port))
                                                 ' This copies the company name into the sender
                                                 ' field; after the restart NadawcaMaila equals the
                                                 ' company name.
                                                 Kliknij(f.cmdNadawcaToFirma)
                                                 ' A successful test mail produces the first
                                                 ' confirmation text and leaves
                                                 ' SprawdzoneParametryMaila at 1 after the restart.
                                                 Kliknij(f.cmdWyslijMailaTestowego)
                                             End Sub)
                          K.GdyKomunikat()
                          K.Gdy(Of frmSetup)(Sub(f)
                                                 ' Copying the main mail settings into the bulk-mail
                                                 ' ones sends the second test mail to the same
                                                 ' listener; SPAMEmail and the second confirmation
                                                 ' both show the main address.
                                                 Kliknij(f.cmdKopiujZPodstawowego)
                                                 Kliknij(f.cmdWyslijMailaTestowegoSPAM)
                                             End Sub)
                          K.GdyKomunikat()
                          K.Gdy(Of frmSetup)(Sub(f)
                                                 Wpisz(f.txtHaslo, "tajne")
                                                 ' Mismatched entries give the "must be the same"
                                                 ' message; the next step retypes the second entry to
                                                 ' match and sets the password with no message box
                                                 ' expected.
                                                 Wpisz(f.txtHaslo2, "tajna")
                                                 Kliknij(f.cmdHaslo)
                                             End Sub)
                          K.GdyKomunikat()
                          K.Gdy(Of frmSetup)(Sub(f)
                                                 Wpisz(f.txtHaslo2, "tajne")
                                                 Kliknij(f.cmdHaslo)
                                                 ' The colour is preset on the dialog before the
                                                 ' button opens it, so accepting the dialog applies
                                                 ' exactly this ARGB value.
                                                 f.kolorDialog.Color = Drawing.Color.FromArgb(255, 200, 220, 240)
                                                 Kliknij(f.cmdZmienKolorListy2)
                                             End Sub)
                          ' The predicate matches any window other than the settings form, which
                          ' here is the one opened by the colour button, and accepts it with OK.
                          K.Gdy(Of Form)(Function(f) Not TypeOf f Is frmSetup, Sub(f) f.DialogResult = DialogResult.OK)
                          K.Gdy(Of frmSetup)(Sub(f)
                                                 ' Colours are compared through ToArgb because Color
                                                 ' equality also compares whether the colour is
                                                 ' named, not only its channels.
                                                 Assert.Equal(Drawing.Color.FromArgb(255, 200, 220, 240).ToArgb(), f.cmdZmienKolorListy2.BackColor.ToArgb())
                                                 Wpisz(f.txtNumerOstatniejOferty, "5")
                                                 Kliknij(f.cmdZamknij)
                                             End Sub)
                          ' ShowDialog returns only after cmdZamknij; every queued step and
                          ' message box runs inside this call.
                          Okna.frmSetup.ShowDialog()
                          K.Zatrzymaj()
                          ' Three message boxes were answered: the two test-mail confirmations and
                          ' the password mismatch, in that order.
                          Assert.Equal("Mail wyslany prawidlowo na adres jan@firma.test", K.Komunikaty(0))
                          Assert.Equal("Mail wyslany prawidlowo na adres jan@firma.test", K.Komunikaty(1))
                          Assert.Equal("Haslo i powtorka hasla musza byc takie same !", K.Komunikaty(2))
                          Assert.Equal(2, Poczta.Wiadomosci.Count)
                          Assert.Contains("Subject: Mail testowy z systemu ofertowania PelveRex.pl", Poczta.Wiadomosci(0))

                          ' Closing and reopening the database and reloading setup refills
                          ' DaneFirmy from storage, so the checks below prove the values were
                          ' saved.
                          ZamknijBazaMDB()
                          PolaczzBaza()
                          WczytajSetup()
                          Assert.Equal({"Kowalski Monitoring Sp. z o.o.", "Adam", "jan@firma.test", "127.0.0.1", "Kowalski Monitoring Sp. z o.o."}, {DaneFirmy.Nazwa, DaneFirmy.Imie, DaneFirmy.Email, DaneFirmy.SerwerSMTP, DaneFirmy.NadawcaMaila})
                          ' Port and both flags are compared as Double; each flag is 1 after its
                          ' successful test mail.
                          Assert.Equal({CDbl(Poczta.Port), 1.0, 1.0}, {DaneFirmy.Port, CDbl(DaneFirmy.SprawdzoneParametryMaila), CDbl(DaneFirmy.SPAMSprawdzoneParametryMaila)})
                          Assert.Equal("jan@firma.test", DaneFirmy.SPAMEmail)
                          Assert.Equal(DaneFirmy.HasloDoProgramu, "tajne")
                          Assert.Equal(Drawing.Color.FromArgb(255, 200, 220, 240).ToArgb(), Ustawienia.KolorListy2.ToArgb())
                          Assert.Equal(12.0, CDbl(Wartosc("SELECT ostatnia_oferta FROM setup", "ostatnia_oferta")))
                      End Using
                  End Sub)
    End Sub

    <Fact>
    Public Sub HasloWylaczoneWUstawieniach()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' The password is written straight into setup, so the window opens with the
                      ' password check box ticked.
                      WykonajSQL("UPDATE setup SET haslo='tajne'")
                      Dim K As New Kierowca
                      K.Gdy(Of frmSetup)(Sub(f)
                                             Assert.True(f.chkHasloAktywne.Checked)
                                             Wpisz(f.txtHaslo, "")
                                             Wpisz(f.txtHaslo2, "")
                                             ' Setting an empty password twice gives the warning
                                             ' that access will not be password-protected, and
                                             ' clears haslo in setup.
                                             Kliknij(f.cmdHaslo)
                                         End Sub)
                      K.GdyKomunikat()
                      ' The password was already stored when cmdHaslo ran; cancelling the window
                      ' afterwards does not bring it back.
                      K.Gdy(Of frmSetup)(Sub(f) Kliknij(f.cmdAnuluj))
                      Okna.frmSetup.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Equal("Dostep do programu NIE bedzie strzezony haslem !", K.Komunikaty(0))
                      Assert.Equal("", Wartosc("SELECT haslo FROM setup", "haslo").ToString)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ListaMailingowaDodajImportujKasujIWysylkaMasowa()
        NaWatkuUI(Sub()
                      Using Poczta As New SerwerSMTP
                          NowyKatalog()
                          PobierzDane()
                          Zaloguj()
                          ' Bulk mail uses the separate SPAM server settings; they point at the
                          ' listener and are marked as checked, and the sender user shows up in
                          ' the received message.
                          WykonajSQL("UPDATE setup SET SPAMserwerSMTP='127.0.0.1',SPAMport=" & Poczta.Port & ",SPAMmail_user='oferty@firma.test',SPAMnadawcamaila='Kowalski',SPAMsprawdzone_parametry_maila=1")
                          WczytajSetup()
                          ' Reads the second column of each row, which holds the address.
                          Dim Adresy = Function(f As frmMailing) f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray()
                          Dim K As New Kierowca
                          K.Gdy(Of frmMailing)(Sub(f)
                                                   Wpisz(f.txtMail, "zly@adres")
                                                   Kliknij(f.cmdDodaj)
                                                   Assert.Equal("Niepoprawny mail", f.lblKoment.Text)
                                                   Wpisz(f.txtMail, "anna@sklep.pl")
                                                   Kliknij(f.cmdDodaj)
                                                   Assert.Equal("Mail dodany", f.lblKoment.Text)
                                                   ' Five import lines: one new address, one already
                                                   ' listed, one malformed, one blank and another new
                                                   ' address.
                                                   Wpisz(f.rtbImport, "piotr@hurt.pl" & vbLf & "anna@sklep.pl" & vbLf & "bledny" & vbLf & vbLf & "ewa@biuro.pl")
                                                   Kliknij(f.cmdImportujDane)
                                                   Assert.Equal({"anna@sklep.pl", "piotr@hurt.pl", "ewa@biuro.pl"}, Adresy(f))
                                                   ' Four records are reported, because the blank line
                                                   ' is not counted.
                                                   Assert.Equal("Znaleziono rekordow: " & vbTab & vbTab & vbTab & "4", f.rtbKoment.Lines(0))
                                                   ' The counts 2, 1 and 1 match the two new addresses,
                                                   ' the one already listed and the malformed line.
                                                   Assert.Equal({"2", "1", "1"}, f.rtbKoment.Lines.Skip(1).Take(3).Select(Function(l) l.Split(vbTab).Last()).ToArray())
                                                   ' Only the rejected line stays in the import box
                                                   ' after importing.
                                                   Assert.Equal("bledny", f.rtbImport.Text.Trim())
                                                   ' A second connection counts the rows in baza_maile,
                                                   ' which shows the three addresses were written to
                                                   ' the database and not only to the list.
                                                   Dim Ponownie As New ADODB.Connection
                                                   Ponownie.Open(Polaczenie.ConnectionString)
                                                   Assert.Equal(3L, CLng(Ponownie.Execute("SELECT count(id) AS ile FROM baza_maile").Fields("ile").Value))
                                                   Ponownie.Close()
                                                   ' Items(1) is the second imported address; deleting
                                                   ' it asks for confirmation, which the next
                                                   ' GdyKomunikat answers with Yes.
                                                   f.lvwSpis.Items(1).Selected = True
                                                   Kliknij(f.cmdKasowanie)
                                               End Sub)
                          K.GdyKomunikat(DialogResult.Yes)
                          K.Gdy(Of frmMailing)(Sub(f)
                                                   Assert.Equal({"anna@sklep.pl", "ewa@biuro.pl"}, Adresy(f))
                                                   Kliknij(f.cmdWysylka)
                                                   Wpisz(f.txtTytul, "Nowości w ofercie")
                                                   Kliknij(f.cmdWyslij)
                                               End Sub)
                          ' The predicate holds this step back until the sending log reports that
                          ' sending has finished, so the counters are final.
                          K.Gdy(Of frmMailing)(Function(f) f.rtbOpisWysylki.Text.Contains("wysylka zakonczona"),
                                               Sub(f)
                                                   Assert.Equal({"2", "0"}, {f.lblIleWyslanych.Text, f.lblIleNieWyslanych.Text})
                                                   Kliknij(f.cmdEdycja)
                                                   ' Deleting the sends keeps the addresses and moves
                                                   ' both back to unsent, giving 0 and 2.
                                                   Kliknij(f.cmdKasujWysylki)
                                               End Sub)
                          K.GdyKomunikat(DialogResult.Yes)
                          K.Gdy(Of frmMailing)(Sub(f)
                                                   Assert.Equal({"0", "2"}, {f.lblIleWyslanych.Text, f.lblIleNieWyslanych.Text})
                                                   f.lvwSpis.Items(0).Selected = True
                                                   ' Deleting all addresses asks two questions; both
                                                   ' must be answered Yes before the list is empty.
                                                   Kliknij(f.cmdKasujWszystkieMaile)
                                               End Sub)
                          K.GdyKomunikat(DialogResult.Yes)
                          K.GdyKomunikat(DialogResult.Yes)
                          K.Gdy(Of frmMailing)(Sub(f)
                                                   Assert.Empty(Adresy(f))
                                                   Kliknij(f.cmdZamknij)
                                               End Sub)
                          Okna.frmMailing.ShowDialog()
                          K.Zatrzymaj()
                          ' One message went to each remaining address, in list order, with the
                          ' bulk-mail user in the first one.
                          Assert.Equal(2, Poczta.Wiadomosci.Count)
                          Assert.Contains("To: anna@sklep.pl", Poczta.Wiadomosci(0))
                          Assert.Contains("To: ewa@biuro.pl", Poczta.Wiadomosci(1))
                          Assert.Contains("oferty@firma.test", Poczta.Wiadomosci(0))
                      End Using
                  End Sub)
    End Sub

    ''' <summary>
    ''' Feedback reaches the server whole, with the form's own characters (&amp;, =, %, +) in its
    ''' text, and so does the contact request.
    ''' </summary>
    <Fact>
    Public Sub UwagiIProsbaOKontaktTrafiajaNaSerwer()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      Zaloguj()
                      ' The request log's current length is taken first, so the Substring below
                      ' keeps only requests made by this test.
                      Dim Przed As Integer = OdebraneWWW().Length
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdUwagi))
                      K.Gdy(Of frmUwagi)(Sub(f)
                                             ' The logged body shows this text unchanged, followed
                                             ' by two spaces and the logged-in user's email.
                                             Wpisz(f.txtUwagi, "Dodajcie eksport do PDF z łącznym zyskiem & marżą = 5% + VAT")
                                             Kliknij(f.cmdWyslij)
                                             ' After sending, the text box is hidden, and
                                             ' cancelling then closes the window.
                                             Assert.False(f.txtUwagi.Visible)
                                             Kliknij(f.cmdAnuluj)
                                         End Sub)
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdKontakt))
                      ' The contact request is sent as a GET with the user's email and phone, and
                      ' a message box confirms it.
                      K.Gdy(Of frmKontakt)(Sub(f) Kliknij(f.cmdKontakt))
                      K.GdyKomunikat()
                      K.Gdy(Of frmMain)(Sub(f) Kliknij(f.cmdZamknij))
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Equal("Prośba o kontakt została wysłana !", K.Komunikaty(0))
                      Dim Odebrane As String = OdebraneWWW().Substring(Przed)
                      Assert.Contains("POST /oferciarz/uwagi.php temat=uwagi | dane=Dodajcie eksport do PDF z łącznym zyskiem & marżą = 5% + VAT  email: jan.kowalski@firma.test" & Environment.NewLine, Odebrane)
                      Assert.Contains("GET /oferciarz/helpZoferciarza.php email=jan.kowalski@firma.test | telefon=600100200" & Environment.NewLine, Odebrane)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The main window shows both banners with the banner product's price from the shop
    ''' database, the refused licence check is written to setup, the usage row goes to the offer
    ''' server and is closed with the program, which keeps its sort settings.
    ''' </summary>
    <Fact>
    Public Sub BaneryWskaznikOnlineInformacjaOSystemieIZamkniecie()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      ' Zaloguj returns the client ID used to find this session's row in the offer
                      ' server's log table.
                      Dim Klient As Integer = Zaloguj()
                      Dim K As New Kierowca
                      ' AndAlso binds tighter than OrElse, so the step runs once banner 2 is
                      ' visible with the online timer stopped, or once the timer interval is
                      ' 10000.
                      K.Gdy(Of frmMain)(Function(f) f.picBaner2.Visible AndAlso Not f.tmrOnline.Enabled OrElse f.tmrOnline.Interval = 10000,
                                        Sub(f)
                                            ' Banner 1's image must have been saved as 1.jpg in
                                            ' the public banner folder.
                                            Assert.True(File.Exists(PublicznyKatalogBanerow & "1.jpg"))
                                            Assert.True(f.picBaner1.Visible)
                                            Assert.Equal({"102", "KIP-400", "349"}, {CStr(Baner.Towar), Baner.Symbol, CStr(Baner.Cena)})
                                            ' A value of -1 in setup.offline records the refused
                                            ' licence check.
                                            Assert.Equal(-1L, CLng(Wartosc("SELECT offline FROM setup", "offline")))
                                            ' The version label turns green when PublicznyOnline
                                            ' is 1 and red in every other case.
                                            Assert.Equal(If(PublicznyOnline = 1, Drawing.Color.Green, Drawing.Color.Red), f.lblVersion.BackColor)
                                            ' Clicking banner 2 opens the product browser searched
                                            ' for the banner's symbol, showing one row priced at
                                            ' the banner's 349.
                                            Zdarzenie(f.picBaner2, "OnClick")
                                        End Sub)
                      K.Gdy(Of frmTowary)(Sub(f)
                                              Assert.Equal("KIP-400", f.txtSzukaj.Text)
                                              Assert.Equal(1, f.lvwSpis.Items.Count)
                                              Assert.Equal(Formatuj(349), f.lvwSpis.Items(0).SubItems(3).Text)
                                              ' This sort choice is saved with the program and
                                              ' read back at the end as 5 in sortowanie_towarow.
                                              Kliknij(f.cmdSortAlfabetRosnaco)
                                              Kliknij(f.cmdZamknij)
                                          End Sub)
                      ' The system-info button is hidden in the designer; its Click is raised directly.
                      K.Gdy(Of frmMain)(Sub(f) Zdarzenie(f.Button2, "OnClick"))
                      K.GdyKomunikat()
                      K.Gdy(Of frmMain)(Sub(f)
                                            ' This sort choice in the main window is read back at
                                            ' the end as 6 in sortowanie_ofert.
                                            Kliknij(f.cmdSortSumaZyskuRosnaco)
                                            Kliknij(f.cmdZamknij)
                                        End Sub)
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Contains(Environment.OSVersion.ToString(), K.Komunikaty(0))
                      ' State 0 is ADO's closed state: closing the main window closes the database
                      ' connection.
                      Assert.Equal(0, Polaczenie.State)
                      ' Exactly one log row for this user and session token has its stop time
                      ' filled in.
                      Assert.Equal(1L, CLng(WartoscMySQL("SELECT count(*) FROM logi WHERE user=" & Klient & " AND zeton=" & PublicznyZeton & " AND stop IS NOT NULL")))
                      PolaczzBaza()
                      ' The second value is read from RSwew, which relies on Wartosc leaving the
                      ' setup row open there.
                      Assert.Equal({6L, 5L}, {CLng(Wartosc("SELECT * FROM setup", "sortowanie_ofert")), CLng(RSwew.Fields("sortowanie_towarow").Value)})
                  End Sub)
    End Sub

End Class
