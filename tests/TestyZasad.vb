''' <summary>
''' Checks shared helper routines one at a time: the result strings of mail sending, Jet SQL run
''' through the database module, email address checks, price, profit and margin arithmetic on
''' clsTowar, the offer page's product description and template sections, setup defaults, and the
''' pricing modes of frmIlosci. Tests that only compute run directly, while those touching the
''' database or windows run inside NaWatkuUI after NowyKatalog. Where a message box or window
''' appears, a Kierowca answers it and records its text.
''' </summary>
Public Class TestyZasad

    ''' <summary>WyslijMaila: "ok" when the server takes the message, "blad serwer" when not.</summary>
    <Fact>
    Public Sub WyslijMailaZwracaOkAlboOpisBledu()
        Using Poczta As New SerwerSMTP
            Assert.Equal("ok", WyslijMaila("<p>treść</p>", "Temat", "klient@hotel.pl", "jan@firma.test", "Kowalski Monitoring Sp. z o.o.", "", "127.0.0.1", Poczta.Port))
            ' The display name is sent in quotes before the sender address in the From header.
            Assert.Contains("From: ""Kowalski Monitoring Sp. z o.o."" <jan@firma.test>", Poczta.Wiadomosci(0))
            ' The port is kept before Dispose closes the listener, so the second send has no
            ' server to reach and returns the error text with the host.
            Dim Wolny As Integer = Poczta.Port
            Poczta.Dispose()
            Assert.StartsWith("blad serwer: 127.0.0.1", WyslijMaila("x", "Temat", "klient@hotel.pl", "jan@firma.test", "Jan", "", "127.0.0.1", Wolny))
        End Using
    End Sub

    ''' <summary>The Jet SQL that the jobs send, through modBaza and the ADO stand-in.</summary>
    <Fact>
    Public Sub JetSQLPrzezModBaza()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' Dates go into Jet SQL as #MM/dd/yyyy# literals, and the apostrophe is
                      ' doubled inside the quoted string.
                      WykonajSQL("INSERT INTO baza_maile (mail,data) VALUES ('o''brien@sklep.pl',#" & Format(New Date(2026, 12, 5), "MM/dd/yyyy") & "#)")
                      WykonajSQL("INSERT INTO baza_maile (mail) VALUES ('nowy@sklep.pl')")
                      ' The upper-case pattern still finds the lower-case address, because LIKE is
                      ' not case-sensitive here.
                      OtworzRS("SELECT * FROM baza_maile WHERE mail LIKE '%BRIEN%'")
                      Assert.Equal("o'brien@sklep.pl", RS.Fields("mail").Value)
                      Assert.Equal(New Date(2026, 12, 5), RS("data").Value)
                      ' Only the second row was inserted without a date, so isnull counts 1.
                      OtworzRS("SELECT count(id) AS ile FROM baza_maile WHERE isnull(data)")
                      Assert.Equal(1L, CLng(RS.Fields("ile").Value))
                      OtworzRS("SELECT * FROM baza_maile WHERE mail='nowy@sklep.pl'")
                      Assert.IsType(Of DBNull)(RS.Fields("data").Value)
                      Dim Alarm As New Date(2027, 2, 3, 14, 30, 0)
                      ' The date is concatenated through its default string form and comes back
                      ' equal, including the time of day.
                      WykonajSQL("INSERT INTO oferty_spis (numer,data_alarmu) VALUES (9,#" & Alarm & "#)")
                      Assert.Equal(Alarm, Wartosc("SELECT * FROM oferty_spis WHERE numer=9", "data_alarmu"))
                      WykonajSQL("INSERT INTO towary (idtowaru,symbol,grupa,martwy) VALUES (1,'X-1','ab',0)")
                      ' Both left(grupa,1)='a' and the case-insensitive LIKE match the single
                      ' inserted row, so EOF follows after one MoveNext.
                      OtworzRS("SELECT * FROM towary WHERE martwy=0 AND left(grupa,1)='a' AND symbol LIKE '%x%'")
                      Assert.False(RS.EOF)
                      RS.MoveNext()
                      Assert.True(RS.EOF)
                      Dim Poprzedni As ADODB.Recordset = RS
                      ' A failing query leaves RS as the same object, and reading a field from it
                      ' then throws.
                      OtworzRS("SELECT * FROM nie_ma_takiej")
                      Assert.Same(Poprzedni, RS)
                      Assert.Throws(Of InvalidOperationException)(Function() RS.Fields("id").Value)
                      ' DodajPole returns an empty string when it adds the column, and the new
                      ' column is null in existing rows; it returns text when the column is
                      ' already there.
                      Assert.Equal("", DodajPole("baza_maile", "zrodlo", "TEXT(20)"))
                      Assert.IsType(Of DBNull)(Wartosc("SELECT * FROM baza_maile", "zrodlo"))
                      Assert.NotEqual("", DodajPole("setup", "offline", "INTEGER"))
                      Dim K As New Kierowca
                      ' The message box handler is queued before the failing statement, whose text
                      ' is shown after " blad ".
                      K.GdyKomunikat()
                      WykonajSQL("UPDATE nie_ma_takiej SET x=1")
                      K.Zatrzymaj()
                      Assert.Equal(" blad UPDATE nie_ma_takiej SET x=1", K.Komunikaty(0))
                  End Sub)
    End Sub

    <Fact>
    Public Sub SprawdzanieAdresuEmail()
        For Each Dobry As String In {"jan.kowalski@firma.pl", "Jan_K-1@Sub.Domena.info"}
            Assert.True(IsValidEmail(Dobry), Dobry)
        Next
        ' Rejected cases: a second @, an empty or dot-led local part, a space, a double dot, a
        ' domain without a dot, and endings of one or six letters.
        For Each Zly As String In {"a@b@firma.pl", "@firma.pl", "jan kowalski@firma.pl", ".jan@firma.pl", "jan@firma", "jan@firma.online", "jan..k@firma.pl", "jan@firma.p"}
            Assert.False(IsValidEmail(Zly), Zly)
        Next
    End Sub

    ''' <summary>Gross prices, profit and the margin over the buy price of the product list.</summary>
    <Fact>
    Public Sub CenyZyskIMarzaTowaru()
        Dim T As New clsTowar With {.PodajCenaZakupuNetto = 80, .PodajCenaSprzedazyNetto = 100}
        Assert.Equal(Format(0.0, "f"), T.FormatujCeneZakupuBrutto())
        ' Worked figures: 80 × 1.23 = 98.4 gross purchase, profit 100 − 80 = 20, gross profit 20 ×
        ' 1.23 = 24.6, margin 20 / 80 = 25%.
        Assert.Equal(98.4, T.ObliczCeneZakupuBrutto(), 6)
        Assert.Equal(20.0, T.ObliczZyskNetto())
        Assert.Equal(24.6, T.ObliczZyskBrutto(), 6)
        Assert.Equal(25.0, T.ObliczMarze())
        T.PodajCenaZakupuNetto = 0
        ' With no purchase price the margin is 0 and no division by zero is attempted.
        Assert.Equal(0.0, T.ObliczMarze())
    End Sub

    ''' <summary>The product description of the offer page and the template sections.</summary>
    <Fact>
    Public Sub OpisTowaruIFragmentySzablonu()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' Entries are split on '?' into name and value at the colon; an entry with
                      ' more than one colon is left out, and the value keeps its leading space.
                      WykonajSQL("INSERT INTO towary (idtowaru,opisskrocony,specyfikacja) VALUES (1,'Krótki opis','Moc: 5 W?Kolor:biały?Zła:linia:tu')")
                      WykonajSQL("INSERT INTO towary (idtowaru,opisskrocony,specyfikacja) VALUES (2,'Sam opis','Moc:5 W')")
                      Assert.Equal("Moc<b> 5 W</b> Kolor<b>biały</b> ", PodajOpisHTML(1))
                      ' With no '?' in the specification, only the short description is returned.
                      Assert.Equal("Sam opis", PodajOpisHTML(2))
                      ' The start marker matches in any letter case, and an empty string comes
                      ' back when the end marker is missing.
                      Assert.Equal("środek", PobierzFragment("xxxPART1BEGINxxxśrodekxxxPART1ENDxxx", "xxxpart1beginxxx", "xxxPART1ENDxxx"))
                      Assert.Equal("", PobierzFragment("xxxPART1BEGINxxxśrodek", "xxxPART1BEGINxxx", "xxxPART1ENDxxx"))
                  End Sub)
    End Sub

    ''' <summary>WczytajSetup: empty sort settings become 1, list colours are signed ARGB.</summary>
    <Fact>
    Public Sub WczytajSetupUstawieniaDomyslne()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' Both 0 and NULL become 1; the colours are signed ARGB, so -1 is opaque
                      ' white and -16776961 is opaque blue.
                      WykonajSQL("UPDATE setup SET sortowanie_ofert=0,sortowanie_towarow=NULL,kolorlisty1=-1,kolorlisty2=-16776961")
                      WczytajSetup()
                      Assert.Equal({1, 1}, {CInt(Ustawienia.SortowanieOfert), CInt(Ustawienia.SortowanieTowarow)})
                      Assert.Equal(Drawing.Color.White.ToArgb(), Ustawienia.KolorListy1.ToArgb())
                      Assert.Equal(Drawing.Color.Blue.ToArgb(), Ustawienia.KolorListy2.ToArgb())
                  End Sub)
    End Sub

    ''' <summary>The three ways of pricing a picked product in frmIlosci, and cancelling.</summary>
    <Fact>
    Public Sub TrzySposobyCenyWOknieIlosci()
        NaWatkuUI(Sub()
                      Towar.CenaHurtNetto = 80
                      Towar.CenaDetalNetto = 110
                      IloscCena = New typIloscCena With {.Ilosc = 1, .Cena = 110, .Sposob = 0, .Narzut = 25}
                      Dim K As New Kierowca
                      K.Gdy(Of frmIlosci)(Sub(f)
                                              Assert.Equal("110", f.txtCena.Text)
                                              ' The starting mode uses the given price, and the
                                              ' profit is 110 − 80 = 30.
                                              Assert.Equal("30", f.lblZysk.Text)
                                              Zaznacz(f.optWgNarzutu)
                                              ' Pricing by markup takes the purchase price: 80 ×
                                              ' 1.25 = 100, and a markup of 50 then gives 120.
                                              Assert.Equal({"100", "25"}, {f.txtCena.Text, f.lblNarzut.Text})
                                              Wpisz(f.txtNarzut, "50")
                                              Assert.Equal("120", f.txtCena.Text)
                                              Zaznacz(f.optRecznie)
                                              Assert.Equal("0", f.txtCena.Text)
                                              ' Manual mode clears the price; "95,5" is read with
                                              ' a comma decimal separator as 95.5, and the mode is
                                              ' stored as 2 while the markup stays 50.
                                              Wpisz(f.txtCena, "95,5")
                                              f.nmrIlosc.Value = 3
                                              Kliknij(f.cmdOK)
                                          End Sub)
                      Okna.frmIlosci.ShowDialog()
                      Assert.Equal({3.0, 95.5, 2.0, 50.0}, {CDbl(IloscCena.Ilosc), IloscCena.Cena, CDbl(IloscCena.Sposob), IloscCena.Narzut})
                      Okna.frmIlosci = Nothing
                      K.Gdy(Of frmIlosci)(Sub(f)
                                              ' A fresh window starts with price 0, and cancelling
                                              ' sets the quantity to 0.
                                              Assert.Equal("0", f.txtCena.Text)
                                              Kliknij(f.cmdAnuluj)
                                          End Sub)
                      Okna.frmIlosci.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Equal(0, IloscCena.Ilosc)
                  End Sub)
    End Sub

End Class
