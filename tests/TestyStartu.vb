''' <summary>
''' Drives the program's start-up paths end to end: a real first run launched under mono, then the
''' welcome and login window, the update buttons, a cancelled update, the password window, the
''' offline counter and a refused licence. Except for the first, each test runs on the UI thread
''' through NaWatkuUI and starts from a fresh data folder made by NowyKatalog. Each queues window
''' and message handlers on a Kierowca before the blocking ShowDialog call, stops it afterwards,
''' then checks the collected messages and database rows. Wartosc leaves its row in the shared
''' RSwew, so later asserts read further fields of that same row.
''' </summary>
Public Class TestyStartu

    ''' <summary>
    ''' The program itself, started in an empty folder: it makes the data folders, copies the
    ''' template database once, writes both config.ini files and opens the first-run window, which
    ''' writes its terms file into the data folder. Started again where the data folder is gone
    ''' but config.ini beside the program is left, it lays the data folder out anew.
    ''' </summary>
    <Fact>
    Public Sub StartZakladaFolderyKopiujeBazeIRozpoznajePierwszeUruchomienie()
        ' The first pass must start with no config.ini beside the program; the second pass depends
        ' on the file the first pass writes there.
        File.Delete(Path.Combine(KatalogTestow, "config.ini"))
        ' False is a clean first run; True is a new empty working folder with the program-side
        ' config.ini kept from the previous pass.
        For Each Ponownie As Boolean In {False, True}
            ' A unique temp folder per pass keeps the second run from finding the first run's data
            ' folder.
            Dim Katalog As String = Path.Combine(Path.GetTempPath(), "oferty-start-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(Katalog)
            ' config.ini is expected to hold c:/PelveRex_oferty, and under mono this path resolves
            ' relative to the working folder, so the data folder is looked for inside Katalog.
            Dim Dane As String = Path.Combine(Katalog, "c:", "PelveRex_oferty")
            ' This file is the only sign the test waits for to know the first-run window has
            ' opened.
            Dim Regulamin As String = Path.Combine(Dane, "regulamin.rtf")
            ' This is the precondition of each pass: the program-side config.ini is absent on the
            ' first pass and present on the second.
            Assert.Equal(Ponownie, File.Exists(Path.Combine(KatalogTestow, "config.ini")))
            ' The working folder is set to Katalog so the relative data path lands in this pass's
            ' temp folder.
            Dim Program As Process = Process.Start(New ProcessStartInfo("mono", Path.Combine(KatalogTestow, "Oferty.exe")) With {.WorkingDirectory = Katalog, .UseShellExecute = False})
            Try
                Dim Czas As Stopwatch = Stopwatch.StartNew()
                ' Polling every 200 ms stops when the terms file appears, after 60 seconds, or as
                ' soon as the process exits, so a crash fails at once instead of waiting out the
                ' minute.
                While Not File.Exists(Regulamin) AndAlso Czas.Elapsed < TimeSpan.FromSeconds(60) AndAlso Not Program.HasExited
                    Threading.Thread.Sleep(200)
                End While
                Assert.True(File.Exists(Regulamin), "Nie otwarto okna pierwszego uruchomienia")
                For Each Folder As String In {"pictures", "sheets", "banners"}
                    Assert.True(Directory.Exists(Path.Combine(Dane, Folder)), Folder)
                Next
                ' The template database must be copied byte for byte, with no change made to it at
                ' start.
                Assert.Equal(File.ReadAllBytes(Path.Combine(KatalogTestow, "baza.mdb")), File.ReadAllBytes(Path.Combine(Dane, "baza.mdb")))
                ' The data-folder config.ini holds just "0", while the one beside the program
                ' holds the data path.
                Assert.Equal("0", File.ReadAllText(Path.Combine(Dane, "config.ini")))
                Assert.Equal("c:/PelveRex_oferty", File.ReadAllText(Path.Combine(KatalogTestow, "config.ini")))
            Finally
                ' The program stays open on its first-run window, so it is killed here; otherwise
                ' each pass would leave a running process.
                If Not Program.HasExited Then Program.Kill()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Walks the welcome window through a wrong password, a failed and a successful password
    ''' recovery, and a correct login that reveals the terms box. Confirming without the tick box
    ''' produces one message, and the second handler then accepts the terms.
    ''' </summary>
    <Fact>
    Public Sub PierwszeUruchomienieLogujeAkceptujeRegulaminIPobieraDane()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      Dim K As New Kierowca
                      K.Gdy(Of frmStronaPowitalna)(Sub(f)
                                                       Wpisz(f.txtNumer, "1001")
                                                       Wpisz(f.txtHaslo, "zle")
                                                       Kliknij(f.cmdZaloguj)
                                                       Assert.True(f.lblBladLogowania.Visible)
                                                       Wpisz(f.txtNumer, "nikt@nigdzie.pl")
                                                       Kliknij(f.cmdZapomnianeHaslo)
                                                       Assert.True(f.lblNieudaneRecovery.Visible)
                                                       Wpisz(f.txtNumer, "jan.kowalski@firma.test")
                                                       Kliknij(f.cmdZapomnianeHaslo)
                                                       Assert.True(f.lblUdaneRecovery.Visible)
                                                       Wpisz(f.txtHaslo, "tajne123")
                                                       Kliknij(f.cmdZaloguj)
                                                       Assert.True(f.grpRegulamin.Visible)
                                                       Assert.Contains("Regulamin", f.rtbRegulamin.Text)
                                                       Kliknij(f.cmdOK)
                                                   End Sub)
                      ' This sits between the two window handlers because the first OK, pressed
                      ' with the terms not accepted, raises this message.
                      K.GdyKomunikat()
                      K.Gdy(Of frmStronaPowitalna)(Sub(f)
                                                       Zaznacz(f.chkAkceptRegulaminu, True)
                                                       Kliknij(f.cmdOK)
                                                   End Sub)
                      ' ShowDialog blocks until the window closes, which is why every handler is
                      ' queued before it.
                      Okna.frmStronaPowitalna.ShowDialog()
                      K.Zatrzymaj()
                      ' The only message collected is the refusal caused by the unticked terms
                      ' box.
                      Assert.Equal("Musisz zaakceptować regulamin", K.Komunikaty(0))
                      Assert.Equal({"1001", "jan.kowalski@firma.test", "tajne123", "Jan", "Kowalski Monitoring"}, {CStr(DziewiczeDane.NumerPelveRex), DziewiczeDane.Email, DziewiczeDane.HasloDoPelveRexPL, DziewiczeDane.Imie, DziewiczeDane.Nazwa})
                      ' The successful login also downloads data: 8 products and 8 categories land
                      ' in the local database.
                      Assert.Equal(8L, CLng(Wartosc("SELECT count(id) AS ile FROM towary", "ile")))
                      Assert.Equal(8L, CLng(Wartosc("SELECT count(id) AS ile FROM kategorie", "ile")))
                      Assert.True(File.Exists(PublicznyKatalogZdjec & "KIP-200.jpg"))
                      ' Setup is read again so the values saved by the window come from the
                      ' database rather than from memory.
                      WczytajSetup()
                      ' numerXR goes through Wartosc; the email and first name are then read from
                      ' the same setup row that Wartosc left in RSwew.
                      Assert.Equal({"1001", "jan.kowalski@firma.test", "Jan"}, {CStr(Wartosc("SELECT * FROM setup", "numerXR")), RSwew.Fields("emailXRplusPL").Value.ToString, RSwew.Fields("imie").Value.ToString})
                  End Sub)
    End Sub

    ''' <summary>
    ''' The three "Uaktualnij" buttons fill the local products, categories, pictures, sheets and
    ''' templates, write the dates and leave the caller's RS as it was; a file the server lacks
    ''' is skipped.
    ''' </summary>
    <Fact>
    Public Sub UaktualnieniaZOknaGlownegoPobierajaDaneIZapisujaDaty()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      Dim K As New Kierowca
                      K.Gdy(Of frmMain)(Sub(f)
                                            ' RS is opened on setup before the clicks, so the
                                            ' assert below can show the updates did not refresh or
                                            ' move the caller's recordset, whose date column still
                                            ' reads empty.
                                            OtworzRS("SELECT * FROM setup")
                                            Kliknij(f.cmdUaktualnijTowary)
                                            Kliknij(f.cmdUaktualnijKategorie)
                                            Kliknij(f.cmdUaktualnijZdjecia)
                                            Assert.Equal("", RS.Fields("MYSQL_data_towary").Value.ToString)
                                            Assert.NotEqual("", f.lblAktualnoscTowarow.Text)
                                            Assert.Equal(Ustawienia.DataAktualizacjiKategorii, f.lblAktualnoscKategorie.Text)
                                            Assert.Equal(Ustawienia.DataAktualizacjiZdjec, f.lblAktualnoscZdjecia.Text)
                                            Kliknij(f.cmdZamknij)
                                        End Sub)
                      Okna.frmMain.ShowDialog()
                      K.Zatrzymaj()
                      ' The checks below query the database, so the connection is opened again
                      ' once the window's run is over.
                      PolaczzBaza()
                      Assert.Equal("Kamera IP 4 Mpx", Wartosc("SELECT * FROM towary WHERE idtowaru=102", "nazwa"))
                      ' These fields come from the same product 102 row that the previous Wartosc
                      ' call left in RSwew.
                      Assert.Equal({"KIP-400", "aa", "8", "0"}, {RSwew.Fields("symbol").Value.ToString, RSwew.Fields("grupa").Value.ToString, RSwew.Fields("punkty").Value.ToString, RSwew.Fields("martwy").Value.ToString})
                      Assert.Equal(380.0, CDbl(RSwew.Fields("cenazakupunetto").Value))
                      Assert.Contains("Zasięg IR:30 m", RSwew.Fields("specyfikacja").Value.ToString)
                      ' KAN-50 ends up flagged martwy = 1, whereas the updated KIP-400 above keeps
                      ' 0.
                      Assert.Equal("1", Wartosc("SELECT * FROM towary WHERE symbol='KAN-50'", "martwy").ToString)
                      ' The category tree code "aa" matches the product's grupa above, and root
                      ' holds its first level, "a".
                      Assert.Equal("aa", Wartosc("SELECT * FROM kategorie WHERE nazwa='Kamery IP'", "tree"))
                      Assert.Equal("a", RSwew.Fields("root").Value)
                      For Each Plik As String In {PublicznyKatalogZdjec & "KIP-400.jpg", PublicznyKatalogKart & "KIP-400.jpg", PublicznyKatalogZdjec & "raport_ofert.htm", PublicznyKatalogZdjec & "potwierdzenie_zamowienia.htm", PublicznyKatalogZdjec & "mail_testowy.htm"}
                          Assert.True(File.Exists(Plik), Plik)
                      Next
                      ' REJ-16.jpg is missing on the server; the update skips it and still writes
                      ' the other files and dates.
                      Assert.False(File.Exists(PublicznyKatalogZdjec & "REJ-16.jpg"))
                      WczytajSetup()
                      ' The MySQL dates are the server's stamps, while the local update date below
                      ' is the day the update ran.
                      Assert.StartsWith("12/01/2026", Ustawienia.MySQLDataAktualizacjiTowarow)
                      Assert.StartsWith("11/20/2026", Ustawienia.MySQLDataAktualizacjiKategorii)
                      Assert.StartsWith("11/25/2026", Ustawienia.MySQLDataAktualizacjiZdjec)
                      Assert.Equal(Date.Today, CDate(Ustawienia.DataAktualizacjiTowarow).Date)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Presses Anuluj during a products update and expects the interrupt flag to be set and no
    ''' dates to be stored.
    ''' </summary>
    <Fact>
    Public Sub AnulowaneUaktualnienieUstawiaZnacznikINieZapisujeDaty()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' The flag is cleared first so that the assert can only pass if the cancel
                      ' sets it.
                      CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu = False
                      ' Anuluj is pressed at once, while the short update still runs.
                      Dim K As New Kierowca With {.Zwloka = 0}
                      K.Gdy(Of frmUaktualnianie)(Sub(f) Kliknij(f.cmdAnuluj))
                      ' Kind 1 is the update whose product date columns are checked below.
                      PublicznyCoUaktualniac = 1
                      Okna.frmUaktualnianie.ShowDialog()
                      K.Zatrzymaj()
                      Assert.True(CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu)
                      ' Neither the server date nor the local update date of products is written
                      ' after a cancel.
                      Assert.Equal("", Wartosc("SELECT * FROM setup", "MYSQL_data_towary").ToString)
                      Assert.Equal("", RSwew.Fields("aktualizacja_towary").Value.ToString)
                  End Sub)
    End Sub

    ''' <summary>
    ''' A wrong password shows the warning and leaves frmHaslo open; the right one opens the main
    ''' window from inside it.
    ''' </summary>
    <Fact>
    Public Sub HasloOtwieraOknoGlowneAZlePokazujeOstrzezenie()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' This is the stored password the window compares the entry against.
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
                      ' This handler can only run if the correct password opened frmMain while
                      ' frmHaslo's dialog was still active.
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

    ''' <summary>
    ''' With the database server out of reach an update says so and changes nothing, and the
    ''' main window counts the start as offline, past 20 of them telling the user and closing.
    ''' </summary>
    <Fact>
    Public Sub BezSerweraBazNicSieNieZmieniaALicznikOfflineRosnie()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      ' At 20 offline starts, one more offline start raises the counter to 21,
                      ' which is past 20 and triggers the warning and close.
                      WykonajSQL("UPDATE setup SET offline=20")
                      BezSerweraBaz(Sub()
                                        Dim K As New Kierowca
                                        ' Two messages are expected in order: the failed update
                                        ' first, then the main window's offline warning.
                                        K.GdyKomunikat()
                                        K.GdyKomunikat()
                                        PublicznyCoUaktualniac = 1
                                        Okna.frmUaktualnianie.ShowDialog()
                                        Okna.frmMain.ShowDialog()
                                        K.Zatrzymaj()
                                        Assert.Equal("Brak połączenia z serwerem, bazy danych nie zostały uaktualnione.", K.Komunikaty(0))
                                        Assert.StartsWith("Program należy regularnie włączać w trybie ONLINE", K.Komunikaty(1))
                                    End Sub)
                      PolaczzBaza()
                      ' Worked number: 20 + 1 = 21, while the products date and the product count
                      ' stay untouched.
                      Assert.Equal(21L, CLng(Wartosc("SELECT * FROM setup", "offline")))
                      Assert.Equal("", RSwew.Fields("MYSQL_data_towary").Value.ToString)
                      Assert.Equal(0L, CLng(Wartosc("SELECT count(id) AS ile FROM towary", "ile")))
                  End Sub)
    End Sub

    ''' <summary>
    ''' A start that the licence check refuses, then a start with the database server out of
    ''' reach: the refusal outlives the offline counter, the program is blocked and closes.
    ''' </summary>
    <Fact>
    Public Sub OdmowaAutoryzacjiBlokujeStartBezSerweraBaz()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      Zaloguj()
                      Dim K As New Kierowca
                      ' The handler closes the window only once picBaner2 has become visible.
                      K.Gdy(Of frmMain)(Function(f) f.picBaner2.Visible, Sub(f) Kliknij(f.cmdZamknij))
                      Okna.frmMain.ShowDialog()
                      ' The connection is reopened before the offline phase so the second start
                      ' begins from a connected state.
                      PolaczzBaza()
                      BezSerweraBaz(Sub()
                                        K.GdyKomunikat()
                                        Okna.frmMain.ShowDialog()
                                        K.Zatrzymaj()
                                    End Sub)
                      ' The block message is the only one shown; the offline warning never
                      ' appears, because the refusal takes precedence.
                      Assert.Equal({"Program został zablokowany, proszę skontaktować sie z Doradcą PelveRex.pl"}, K.Komunikaty)
                      ' A State of 0 means the blocked start left the database connection closed.
                      Assert.Equal(0, Polaczenie.State)
                      PolaczzBaza()
                      ' The refusal is stored as -1 in the offline column, and the offline start
                      ' did not increment it.
                      Assert.Equal(-1L, CLng(Wartosc("SELECT offline FROM setup", "offline")))
                  End Sub)
    End Sub

End Class
