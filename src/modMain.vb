' Holds the program's shared state and helpers: company data, settings, mail sending through
' AddEmailLib, loading setup values from the local database, and small text routines. WczytajSetup
' first writes any pending values from DziewiczeDane into the setup table, then fills DaneFirmy
' and Ustawienia from that table. WyslijMaila uses DaneFirmy for any mail parameter the caller
' leaves empty, so WczytajSetup must run before it. Database access goes through OtworzRS, RS and
' WykonajSQL. Fields are read from RS right after each OtworzRS call, so values must be copied out
' before the next query.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Net.Mail
Imports System.Security.Permissions
Imports System.Net.WebRequestMethods
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports AddEmailLib
Imports System.Net.Mime.MediaTypeNames

Module modMain

    Public CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu As Boolean
    Public PublicznyDostepHaslo As Boolean
    Public PublicznyCoUaktualniac As Byte
    Public PublicznyNumerOferty As Double
    Public PublicznyEmail As String
    Public PublicznyTelefon As String
    Public PublicznyLiczymyOdCenyNetto As Byte
    Public KolorGot As Color
    Public KolorLost As Color
    Public PublicznyKatalogZdjec As String
    Public PublicznyKatalogKart As String
    Public PublicznyKatalogBanerow As String
    Public PublicznySQLSpisOfert As String
    Public PublicznaAkcjaPrzegladarka As Byte
    Public PublicznaAktualnaKartaKatalogowa As String
    Public PubliczneHasloOdczytanezBazy As String
    Public PublicznyKatalogGlowny As String
    Public PublicznyOnline As Integer
    Public PublicznyZeton As String
    ''' <summary>
    ''' The two VAT constants must stay consistent: the multiplier is 1 + percent/100, so a net
    ''' price of 100 gives a gross price of 123.
    ''' </summary>
    Public Const VATmnoznik As Double = 1.23
    Public Const VATprocent As Integer = 23
    Public TymczasoweUstawienia As typUstawienia
    ''' <summary>
    ''' Filled by WczytajSetup. Its sorting, price-mode and markup values are normalised or fixed
    ''' there rather than taken as stored.
    ''' </summary>
    Public Ustawienia As typUstawienia
    ''' <summary>
    ''' Holds company details waiting to be saved. The next WczytajSetup writes them to the setup
    ''' table when any of email, phone, first name, surname or company name is non-empty, then
    ''' clears them.
    ''' </summary>
    Public DziewiczeDane As typDaneFirmy
    Public DaneFirmy As typDaneFirmy
    Public IloscCena As typIloscCena
    Public Zamowienie As typZamowienie
    Public Baner As typBaner
    
    Public Structure typBaner
        Dim Towar As Integer
        Dim Symbol As String
        Dim Cena As Double
        Dim Uwagi As String
        Dim PokazWSpisie As Boolean
    End Structure

    ''' <summary>
    ''' The SPAM-prefixed fields are a second, separate set of SMTP account values, loaded from
    ''' their own SPAM columns. WczytajSetup does not fill SSL or SPAMSSL.
    ''' </summary>
    Public Structure typDaneFirmy
        Dim Nazwa As String
        Dim Imie As String
        Dim Nazwisko As String
        Dim Email As String
        Dim HasloMaila As String
        Dim NadawcaMaila As String
        Dim www As String
        Dim HasloDoProgramu As String
        Dim Telefon As String
        Dim SerwerSMTP As String
        Dim Port As Double
        Dim SSL As Boolean
        Dim SprawdzoneParametryMaila As Byte
        Dim SPAMSerwerSMTP As String
        Dim SPAMPort As Double
        Dim SPAMEmail As String
        Dim SPAMHasloMaila As String
        Dim SPAMNadawcaMaila As String
        Dim SPAMSprawdzoneParametryMaila As Byte
        Dim SPAMSSL As Boolean
        Dim HasloDoPelveRexPL As String
        Dim NumerPelveRex As Integer
        Dim EmailDoPelveRex As String
        Dim Zdjecia As Integer
        Dim Karty As Integer
        Dim Towary As Integer
        Dim Oferty As Integer
    End Structure

    Public Structure typZamowienie
        Dim Ilosc As Integer
        Dim Cena As Double
        Dim Uwagi As String
        Dim Anulowane As Byte
    End Structure

    Public Structure typIloscCena
        Dim Ilosc As Integer
        Dim Cena As Double
        Dim Sposob As Byte 'netto/brutto
        Dim Narzut As Double
    End Structure

    ''' <summary>
    ''' KolorListyNumer1/2 hold the stored integers, and KolorListy1/2 are the Color values built
    ''' from them.
    ''' </summary>
    Public Structure typUstawienia
        Dim KolorListy1 As Color
        Dim KolorListy2 As Color
        Dim SposobWyliczeniaCenySprzedazy As Byte
        Dim Narzut As Double
        Dim KolorListyNumer1 As Integer
        Dim KolorListyNumer2 As Integer
        Dim DataAktualizacjiTowarow As String
        Dim DataAktualizacjiKategorii As String
        Dim DataAktualizacjiZdjec As String
        Dim MySQLDataAktualizacjiTowarow As String
        Dim MySQLDataAktualizacjiKategorii As String
        Dim MySQLDataAktualizacjiZdjec As String
        Dim SortowanieOfert As Byte
        Dim SortowanieTowarow As Byte
    End Structure

    ''' <summary>
    ''' Returns "ok" only when the library reports error code 0. Any other outcome returns readable
    ''' text starting with "blad", and exceptions are caught and returned the same way, so callers
    ''' must compare the result with "ok".
    ''' </summary>
    Public Function WyslijMaila(Tresc As String, Temat As String, Adresat As String, Optional NadawcaEmail As String = "", Optional NadawcaNazwa As String = "", Optional HasloMaila As String = "", Optional SerwerSMTP As String = "", Optional Port As Double = 0, Optional SSL As Boolean = False, Optional Uwierzytelnianie As Boolean = False, Optional Zalaczniki As String = "") As String
        Dim NazwaNadawcyMaila As String

        WyslijMaila = ""

        ' Each argument that CzyPusty reports as empty falls back to the loaded company settings.
        ' SSL and Uwierzytelnianie have no such fallback and must be passed explicitly.
        If CzyPusty(NadawcaEmail) Then NadawcaEmail = DaneFirmy.Email
        If CzyPusty(NadawcaNazwa) Then NadawcaNazwa = DaneFirmy.NadawcaMaila
        If CzyPusty(HasloMaila) Then HasloMaila = DaneFirmy.HasloMaila
        If CzyPusty(SerwerSMTP) Then SerwerSMTP = DaneFirmy.SerwerSMTP
        If CzyPusty(Port) Then Port = DaneFirmy.Port

        NazwaNadawcyMaila = Microsoft.VisualBasic.Left(NadawcaEmail, Math.Max(InStr(NadawcaEmail, "@") - 1, 0))

        Try
            Dim smtp As SmtpMailClass = New SmtpMailClass()

            smtp.SerialNumber = "YOUR-ADDEMAIL-SERIAL-NUMBER"
            smtp.SmtpServer = SerwerSMTP
            smtp.SmtpPort = Port
            smtp.SmtpSSL = SSL
            ' The login uses the bare address. The sender is rewritten to the "Name <address>"
            ' form only afterwards, so this assignment must stay before that step.
            smtp.SmtpUsername = NadawcaEmail
            smtp.SmtpPassword = HasloMaila
            smtp.SmtpSPA = Uwierzytelnianie

            Dim description As String = ""


            NadawcaEmail = NadawcaNazwa + " <" + NadawcaEmail + ">"

            Dim intErr As Integer
            If Len(Zalaczniki) = 0 Then
                intErr = smtp.SimpleSend(NadawcaEmail, Adresat, Temat, Tresc, description)
            Else
                ' Callers separate attachment paths with "#". They are passed on separated by ";"
                ' instead, e.g. "a.pdf#b.jpg" becomes "a.pdf;b.jpg".
                Zalaczniki = Replace(Zalaczniki, "#", ";")
                intErr = smtp.SimpleSendAttachment(NadawcaEmail, Adresat, Temat, Tresc, Zalaczniki, description)
            End If

            If intErr = 0 Then
                WyslijMaila = "ok"
            Else
                ' The failure text includes the server, user, port, SSL and SPA settings actually
                ' used, plus the library's code and description.
                WyslijMaila = "blad serwer: " + smtp.SmtpServer + vbCrLf + "smtpusername " + smtp.SmtpUsername + vbCrLf + " port " + CStr(smtp.SmtpPort) + vbCrLf + " SSL " + CStr(smtp.SmtpSSL) + vbCrLf + " SPA " + CStr(smtp.SmtpSPA) + vbCrLf + intErr.ToString + ". " + description
            End If
        Catch ex As Exception
            WyslijMaila = "blad ogolny " + ex.ToString
        End Try

    End Function

    ''' <summary>
    ''' Wczytuje ustawienia programu.
    ''' </summary>
    Public Sub WczytajSetup()
        Dim Tekst As String
        Dim Pliki, PlikiSheets As ObjectModel.ReadOnlyCollection(Of String)

        ' Concatenating the five fields tests whether any of them is non-empty with a single
        ' length check.
        If Len(DziewiczeDane.Email & DziewiczeDane.Telefon & DziewiczeDane.Imie & DziewiczeDane.Nazwisko & DziewiczeDane.Nazwa) > 0 Then
            ' Single quotes are doubled so that names such as O'Neil stay inside the SQL literals.
            ' The UPDATE has no WHERE clause, so it sets every row of setup.
            Tekst = "UPDATE setup SET numerXR=" & Val(DziewiczeDane.NumerPelveRex) & ",emailXRplusPL='" & Replace(DziewiczeDane.EmailDoPelveRex, "'", "''") & "',hasloXRplusPL='" & Replace(DziewiczeDane.HasloDoPelveRexPL, "'", "''") & "',mail_user='" & Replace(DziewiczeDane.Email, "'", "''") & "',telefon='" & Replace(DziewiczeDane.Telefon, "'", "''") & "',imie='" & Replace(DziewiczeDane.Imie, "'", "''") & "',nazwisko='" & Replace(DziewiczeDane.Nazwisko, "'", "''") & "',firma='" & Replace(DziewiczeDane.Nazwa, "'", "''") & "'"
            WykonajSQL(Tekst)
            ' Clearing the pending values keeps later calls from writing them again.
            DziewiczeDane.Email = ""
            DziewiczeDane.Imie = ""
            DziewiczeDane.Nazwisko = ""
            DziewiczeDane.Nazwa = ""
            DziewiczeDane.Telefon = ""
            DziewiczeDane.HasloDoPelveRexPL = ""
            DziewiczeDane.EmailDoPelveRex = ""
            DziewiczeDane.NumerPelveRex = 0
        End If

        OtworzRS("SELECT * FROM setup")
        DaneFirmy.Nazwa = RS.Fields("firma").Value.ToString
        DaneFirmy.Zdjecia = CInt(Val(RS.Fields("zdjecia").Value.ToString))
        DaneFirmy.Karty = CInt(Val(RS.Fields("karty").Value.ToString))
        DaneFirmy.NumerPelveRex = CInt(Val(RS.Fields("numerXR").Value.ToString))
        DaneFirmy.EmailDoPelveRex = RS.Fields("emailXRplusPL").Value.ToString
        DaneFirmy.HasloDoPelveRexPL = RS.Fields("hasloXRplusPL").Value.ToString
        ' The three update dates are treated as a group: if the goods date is empty, all three are
        ' cleared, even when the other two columns hold values.
        If Len(RS.Fields("aktualizacja_towary").Value.ToString) = 0 Then
            Ustawienia.DataAktualizacjiTowarow = ""
            Ustawienia.DataAktualizacjiKategorii = ""
            Ustawienia.DataAktualizacjiZdjec = ""
        Else
            Ustawienia.DataAktualizacjiTowarow = RS.Fields("aktualizacja_towary").Value.ToString
            Ustawienia.DataAktualizacjiKategorii = RS.Fields("aktualizacja_kategorie").Value.ToString
            Ustawienia.DataAktualizacjiZdjec = RS.Fields("aktualizacja_zdjecia").Value.ToString
        End If
        Ustawienia.MySQLDataAktualizacjiTowarow = RS.Fields("MYSQL_data_towary").Value.ToString
        Ustawienia.MySQLDataAktualizacjiKategorii = RS.Fields("MYSQL_data_kategorie").Value.ToString
        Ustawienia.MySQLDataAktualizacjiZdjec = RS.Fields("MYSQL_data_zdjecia").Value.ToString
        Ustawienia.SortowanieOfert = CByte(Val(RS.Fields("sortowanie_ofert").Value.ToString))
        Ustawienia.SortowanieTowarow = CByte(Val(RS.Fields("sortowanie_towarow").Value.ToString))
        ' A stored 0 or an empty value is turned into sort mode 1, so the sort modes are never 0
        ' after loading.
        If Ustawienia.SortowanieOfert = 0 Then Ustawienia.SortowanieOfert = 1
        If Ustawienia.SortowanieTowarow = 0 Then Ustawienia.SortowanieTowarow = 1
        DaneFirmy.Imie = RS.Fields("imie").Value.ToString
        DaneFirmy.Nazwisko = RS.Fields("nazwisko").Value.ToString
        DaneFirmy.www = RS.Fields("www").Value.ToString
        DaneFirmy.NadawcaMaila = RS.Fields("nadawcamaila").Value.ToString
        DaneFirmy.HasloMaila = RS.Fields("mail_password").Value.ToString
        DaneFirmy.Email = RS.Fields("mail_user").Value.ToString
        DaneFirmy.Telefon = RS.Fields("telefon").Value.ToString
        DaneFirmy.HasloDoProgramu = RS.Fields("haslo").Value.ToString

        DaneFirmy.SerwerSMTP = RS.Fields("serwerSMTP").Value.ToString
        ' An empty port column becomes 0 instead of failing the conversion.
        DaneFirmy.Port = Val(IIf(Len(RS.Fields("port").Value.ToString) = 0, 0, RS.Fields("port").Value.ToString))
        DaneFirmy.SprawdzoneParametryMaila = CByte(Val(RS.Fields("sprawdzone_parametry_maila").Value.ToString))

        DaneFirmy.SPAMSprawdzoneParametryMaila = CByte(Val(RS.Fields("SPAMsprawdzone_parametry_maila").Value.ToString))
        DaneFirmy.SPAMNadawcaMaila = RS.Fields("SPAMnadawcamaila").Value.ToString
        DaneFirmy.SPAMHasloMaila = RS.Fields("SPAMmail_password").Value.ToString
        DaneFirmy.SPAMEmail = RS.Fields("SPAMmail_user").Value.ToString
        DaneFirmy.SPAMSerwerSMTP = RS.Fields("SPAMserwerSMTP").Value.ToString
        DaneFirmy.SPAMPort = Val(IIf(Len(RS.Fields("SPAMport").Value.ToString) = 0, 0, RS.Fields("SPAMport").Value.ToString))

        Ustawienia.KolorListyNumer1 = CInt(Val(IIf(Len(RS.Fields("kolorlisty1").Value.ToString) = 0, 0, RS.Fields("kolorlisty1").Value.ToString)))
        Ustawienia.KolorListyNumer2 = CInt(Val(IIf(Len(RS.Fields("kolorlisty2").Value.ToString) = 0, 0, RS.Fields("kolorlisty2").Value.ToString)))

        ' The stored integer is read as packed ARGB. For example, -16777216 (0xFF000000) gives
        ' opaque black, and 0 gives fully transparent black.
        Ustawienia.KolorListy1 = Color.FromArgb(Ustawienia.KolorListyNumer1)
        Ustawienia.KolorListy2 = Color.FromArgb(Ustawienia.KolorListyNumer2)

        ' Price mode and markup are set to 1 and 10 here on every load, whatever the database
        ' holds.
        Ustawienia.SposobWyliczeniaCenySprzedazy = 1
        Ustawienia.Narzut = 10

        ' Below 400, the files in the fixed pictures and sheets folders are counted and written
        ' back to setup. DaneFirmy.Zdjecia and DaneFirmy.Karty keep the values read above until
        ' the next load.
        If DaneFirmy.Zdjecia < 400 Then
            Pliki = My.Computer.FileSystem.GetFiles("c:/PelveRex_oferty/pictures")
            PlikiSheets = My.Computer.FileSystem.GetFiles("c:/PelveRex_oferty/sheets")
            Tekst = "UPDATE setup SET zdjecia=" & TrimStr(Pliki.Count) & ",karty=" & TrimStr(PlikiSheets.Count)
            WykonajSQL(Tekst)
        End If

        ' These counts replace RS, so every setup field must already have been read at this point.
        OtworzRS("SELECT COUNT(id) AS ile FROM towary")
        DaneFirmy.Towary = CInt(Val(RS.Fields("ile").Value.ToString))
        OtworzRS("SELECT COUNT(id) AS ile FROM oferty_spis")
        DaneFirmy.Oferty = CInt(Val(RS.Fields("ile").Value.ToString))

    End Sub


    ''' <summary>
    ''' Replaces the 18 Polish diacritic letters, both cases, with their plain ASCII base letters
    ''' and leaves everything else as is, e.g. "Łódź" becomes "Lodz".
    ''' </summary>
    Function PL(Tekst As String) As String

        Tekst = Replace(Tekst, "ł", "l")
        Tekst = Replace(Tekst, "Ł", "L")
        Tekst = Replace(Tekst, "ą", "a")
        Tekst = Replace(Tekst, "Ą", "A")
        Tekst = Replace(Tekst, "ć", "c")
        Tekst = Replace(Tekst, "Ć", "C")
        Tekst = Replace(Tekst, "ż", "z")
        Tekst = Replace(Tekst, "Ż", "Z")
        Tekst = Replace(Tekst, "ź", "z")
        Tekst = Replace(Tekst, "Ź", "Z")
        Tekst = Replace(Tekst, "ó", "o")
        Tekst = Replace(Tekst, "Ó", "O")
        Tekst = Replace(Tekst, "ę", "e")
        Tekst = Replace(Tekst, "Ę", "E")
        Tekst = Replace(Tekst, "ś", "s")
        Tekst = Replace(Tekst, "Ś", "S")
        Tekst = Replace(Tekst, "ń", "n")
        Tekst = Replace(Tekst, "Ń", "N")

        Return Tekst
    End Function

    ''' <summary>
    ''' Builds an HTML fragment from the product's specification. As a side effect it stores that
    ''' specification in Towar.Specyfikacja, overwriting whatever that field held.
    ''' </summary>
    Function PodajOpisHTML(NumerTowaru) As String
        Dim tablica, tablica2 As Array
        Dim element

        Dim Tekst As String = "SELECT * FROM towary WHERE idtowaru=" & Val(NumerTowaru)
        OtworzRS(Tekst)
        Towar.Specyfikacja = RS.Fields("specyfikacja").Value.ToString
        tablica = Split(Towar.Specyfikacja, "?")

        Dim opis As String = ""

        ' A specification without any "?", including an empty one, splits into a single element,
        ' so the short description is used instead.
        If UBound(tablica) = 0 Then
            opis = RS.Fields("opisskrocony").Value.ToString
        Else
            For Each element In tablica
                tablica2 = Split(CStr(element), ":")
                ' Only items with exactly one colon are used. The key is trimmed and the value is
                ' bolded untrimmed, e.g. "Kolor: red?Waga:2kg" gives "Kolor<b> red</b>
                ' Waga<b>2kg</b> ".
                If UBound(tablica2) = 1 Then
                    opis = opis + Trim(tablica2(0).ToString) + "<b>" + tablica2(1).ToString + "</b> "
                End If

            Next element
        End If

        Return opis
    End Function

    Function Prawy(Tekst As String, Ile As Integer) As String
        Return Microsoft.VisualBasic.Right(Tekst, Ile)
    End Function
    Function Lewy(Tekst As String, Ile As Integer) As String
        Return Microsoft.VisualBasic.Left(Tekst, Ile)
    End Function

    ''' <summary>
    ''' Returns the upper-cased input reversed. Each letter A–Z is replaced by one character of
    ''' Klucz, and all other characters are copied unchanged.
    ''' </summary>
    Function Zakoduj(Tekst As String) As String
        Dim TekstNowy As String = ""
        Dim Klucz As String
        Dim i, d As Integer
        Dim w As Byte

        Klucz = "SXGWLZPDOKFIVUHJYTQBNMACERxswgzldpkoifuvjhtybqmncare"
        Tekst = UCase(Tekst)

        For i = Len(Tekst) To 1 Step -1
            w = Asc(Mid(Tekst, i, 1))
            If (w >= 65 And w <= 90) Then
                Randomize()
                ' A random choice picks between the two 26-character halves of Klucz for every
                ' letter, so the same input can give different outputs and the result cannot be
                ' reversed by a fixed lookup.
                If Int(2 * Rnd()) = 0 Then d = 26 Else d = 0
                ' For "A" (65) the index is 27 when d = 0 and 1 when d = 26.
                TekstNowy = TekstNowy + Mid(Klucz, w - 65 + 26 + 1 - d, 1)
            Else
                TekstNowy = TekstNowy + Mid(Tekst, i, 1)
            End If
        Next

        ' The replacement runs after encoding, so every "@" in the input appears as "_" in the
        ' result.
        TekstNowy = Replace(TekstNowy, "@", "_")

        Return TekstNowy
    End Function

    ''' <summary>
    ''' Returns the text before the first space, trimmed, or the whole trimmed text when there is no
    ''' space. For example, "ABC-12 filtr" gives "ABC-12", while a name starting with a space gives
    ''' an empty string.
    ''' </summary>
    Function SamSymbol(Nazwa As String) As String
        Dim zn As String = ""
        Dim czyzn As Boolean = False
        Dim i As Integer

        For i = 1 To Len(Nazwa)
            If Mid(Nazwa, i, 1) = " " Then
                zn = Trim(Microsoft.VisualBasic.Left(Nazwa, i))
                czyzn = True
                Exit For
            End If
        Next
        If Not czyzn Then zn = Trim(Nazwa)
        Return zn
    End Function


    ''' <summary>
    ''' Pings a public host with a 1000 ms timeout. Any exception, such as no network or a failed
    ''' name lookup, returns False, so False only means that this ping failed.
    ''' </summary>
    Public Function CzyJestOnline() As Boolean
        Try
            If My.Computer.Network.Ping("www.google.com", 1000) Then
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function


End Module
