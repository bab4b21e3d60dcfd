' Builds and edits a sales offer on this form: products are picked into lvwSpis and stored in
' oferty_detale, a selected row is edited in the lower pane, a discount is applied to the whole
' offer, and the offer is rendered from an HTML template that can be previewed, printed or mailed.
' The list view is the shared working copy. Its columns are 0 symbol, 1 id, 2 name, 3 quantity, 4
' base price, 5 price after discount, 6 unit discount, 7 value, 8 value after discount, 9 discount
' value and 10 percent. Every edit writes into the selected row, then calls PrzeliczWiersz and
' PodSumujOferte in that order. The discount mode kept in txtRabatNew.Tag drives PrzeliczRabat.
Imports System.Security.Cryptography
Partial Public Class frmOferta
    Inherits System.Windows.Forms.Form

    ' The discount modes kept in txtRabatNew.Tag and jakirabat.
    Private Enum Rabat
        ''' <summary>
        ''' Values start at 1. PrzeliczRabat matches the Tag against them, so a Tag holding none of
        ''' these values matches no case and leaves the new total at 0.
        ''' </summary>
        Zadnego = 1
        WgSumyCalosci = 2
        Procentowy = 3
        Kwotowy = 4
    End Enum

    ''' <summary>
    ''' Adds one product: pick it, reject duplicates, ask for quantity and price, derive all row
    ''' figures, then show the row, insert it into the database and refresh the totals.
    ''' </summary>
    Private Sub cmdDodajTowar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDodajTowar.Click
        Dim Ilosc As Double
        Dim Rabat As Double
        Dim litem As ListViewItem
        Dim CenaBruttoPoRabacie As Double
        Dim CenaNettoPoRabacie As Double
        Dim Sql As String
        Dim CenaNetto As Double
        Dim CenaBrutto As Double
        Dim WartoscNetto As Double
        Dim WartoscBrutto As Double
        Dim RabatNetto As Double
        Dim RabatBrutto As Double
        Dim WartoscNettoPoRabacie As Double
        Dim WartoscBruttoPoRabacie As Double
        Dim WartoscRabatuNetto As Double
        Dim WartoscRabatuBrutto As Double

        ' Cleared before the dialog so that a value still 0 afterwards means no product was
        ' chosen.
        Towar.IdTowaru = 0
        frmTowary.ShowDialog()
        If Towar.IdTowaru = 0 Then Exit Sub

        ' Compares the id column text with the chosen id, so each product can appear in the offer
        ' only once.
        For Each litem In lvwSpis.Items
            If litem.SubItems(1).Text = Towar.IdTowaru Then
                MsgBox("Ten produkt juz jest w ofercie", vbOKOnly, "Blad")
                Exit Sub
            End If
        Next

        'CENA NETTO LUB BRUTTO
        IloscCena.Cena = Towar.CenaDetalNetto
        IloscCena.Ilosc = 1
        ZapytajoIlosciCene()
        ' A quantity of 0 from the dialog is treated as cancel and nothing is added.
        If IloscCena.Ilosc = 0 Then Exit Sub
        'OD NOWA
        Ilosc = Val(IloscCena.Ilosc)
        ' The wholesale net price is the base. The price typed in the dialog is taken as the price
        ' after discount, so the discount is the difference between the two.
        CenaNetto = Towar.CenaHurtNetto

        ' Any non-zero flag means the typed price is net, while the display branch below tests for
        ' exactly 1. For example, with a multiplier of 1.23 a net entry of 100 gives a gross of
        ' 123.
        If PublicznyLiczymyOdCenyNetto <> 0 Then
            CenaNettoPoRabacie = IloscCena.Cena
            CenaBruttoPoRabacie = Zaokr(CenaNettoPoRabacie * VATmnoznik)
        Else
            CenaBruttoPoRabacie = IloscCena.Cena
            CenaNettoPoRabacie = Zaokr(CenaBruttoPoRabacie / VATmnoznik)
        End If

        RabatNetto = CenaNettoPoRabacie - CenaNetto

        CenaBrutto = Zaokr(CenaNetto * VATmnoznik)
        RabatBrutto = Zaokr(RabatNetto * VATmnoznik)
        Rabat = Zaokr(((RabatNetto / CenaNetto) * 100))


        WartoscNetto = Zaokr(CenaNetto * Ilosc)
        WartoscBrutto = Zaokr(CenaBrutto * Ilosc)
        WartoscNettoPoRabacie = Zaokr(CenaNettoPoRabacie * Ilosc)
        WartoscBruttoPoRabacie = Zaokr(CenaBruttoPoRabacie * Ilosc)
        WartoscRabatuNetto = Zaokr(RabatNetto * Ilosc)
        WartoscRabatuBrutto = Zaokr(RabatBrutto * Ilosc)

        ' The column order set here is the one PrzeliczWiersz, WczytajDolneOkno and GenerujOferte
        ' index into.
        litem = lvwSpis.Items.Add(Towar.Symbol)
        litem.SubItems.Add(Towar.IdTowaru)
        litem.SubItems.Add(Towar.Nazwa)
        litem.SubItems.Add(TrimStr(Ilosc))
        ' The Tag keeps the product id for the DELETE in UsunTowarZOferty and for PodajOpisHTML.
        litem.Tag = Towar.IdTowaru
        nmrIlosc.Value = Ilosc

        ' Columns 4 to 9 hold either net or gross figures depending on the mode, and the matching
        ' price box in the lower pane is filled.
        If PublicznyLiczymyOdCenyNetto = 1 Then
            litem.SubItems.Add(Formatuj(CenaNetto))
            litem.SubItems.Add(Formatuj(CenaNettoPoRabacie))
            litem.SubItems.Add(Formatuj(RabatNetto))
            litem.SubItems.Add(Formatuj(WartoscNetto))
            litem.SubItems.Add(Formatuj(WartoscNettoPoRabacie))
            litem.SubItems.Add(Formatuj(WartoscRabatuNetto))
            txtCenaNetto.Text = CenaNettoPoRabacie
            lblBrutto.Text = Formatuj(CenaBruttoPoRabacie)
        Else
            litem.SubItems.Add(Formatuj(CenaBrutto))
            litem.SubItems.Add(Formatuj(CenaBruttoPoRabacie))
            litem.SubItems.Add(Formatuj(RabatBrutto))
            litem.SubItems.Add(Formatuj(WartoscBrutto))
            litem.SubItems.Add(Formatuj(WartoscBruttoPoRabacie))
            litem.SubItems.Add(Formatuj(WartoscRabatuBrutto))
            txtCenaBrutto.Text = CenaBruttoPoRabacie
            lblNetto.Text = Formatuj(CenaNettoPoRabacie)
        End If
        litem.SubItems.Add(Formatuj(Rabat))
        litem.Selected = True
        ' Always stores net prices, the base as the purchase price and the discounted one as the
        ' sale price, whatever the display mode.
        Sql = "INSERT INTO oferty_detale (numer,towar,ilosc,cenazakupu,cenasprzedazy) VALUES (" & TrimStr(PublicznyNumerOferty) & "," & TrimStr(Towar.IdTowaru) & "," & TrimStr(Ilosc) & "," & FormatujLiczbeSQL(CenaNetto) & "," & FormatujLiczbeSQL(CenaNettoPoRabacie) & ")"
        WykonajSQL(Sql)
        PodSumujOferte()
        WyswietlOknoEdycji()
    End Sub

    ''' <summary>
    ''' The modal frmIlosci returns its results through IloscCena. Clearing the default instance
    ''' afterwards makes the next call open a fresh form.
    ''' </summary>
    Private Sub ZapytajoIlosciCene()
        IloscCena.Ilosc = 1         ' Ustawiajac wartości startowe upewniamy się,
        IloscCena.Cena = Towar.CenaDetalNetto   ' że sterownik nie użyje wartości sprzed poprzedniego uruchomienia
        frmIlosci.ShowDialog()
        frmIlosci = Nothing
    End Sub

    Private Sub WyswietlOknoEdycji()
        If lvwSpis.Items.Count = 0 Then
            grpEdycjaJednejPozycji.Visible = False
        Else
            grpEdycjaJednejPozycji.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Rewrites the whole log text on each call, appending one line.
    ''' </summary>
    Private Sub Dziennik(ByVal Tekst As String)
        rtb.Text = rtb.Text + Tekst + vbCrLf
    End Sub

    ''' <summary>
    ''' One handler for all these boxes, using late-bound sender.backcolor.
    ''' </summary>
    Private Sub txtFirma_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNazwisko.GotFocus, txtImie.GotFocus, txtFirma.GotFocus, txtEmail.GotFocus, txtCenaNetto.GotFocus, txtCenaBrutto.GotFocus, txtUwagi.GotFocus
        sender.backcolor = KolorGot
    End Sub

    Private Sub txtTelefon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtFirma_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNazwisko.LostFocus, txtImie.LostFocus, txtFirma.LostFocus, txtEmail.LostFocus, txtCenaNetto.LostFocus, txtCenaBrutto.LostFocus, txtUwagi.LostFocus
        sender.BackColor = KolorLost
    End Sub


    ''' <summary>
    ''' An empty address clears the indicator and restores the background taken from lblIleMaili.
    ''' Otherwise IsValidEmail chooses between yellow "ok" and red "blad".
    ''' </summary>
    Private Sub txtEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        If Len(txtEmail.Text) = 0 Then
            lblBlad.Text = ""
            lblBlad.BackColor = lblIleMaili.BackColor
            Exit Sub
        End If
        If IsValidEmail(txtEmail.Text) Then
            lblBlad.Text = "ok"
            lblBlad.BackColor = System.Drawing.Color.Yellow
        Else
            lblBlad.Text = "blad"
            lblBlad.BackColor = System.Drawing.Color.Red
        End If
    End Sub



    ''' <summary>
    ''' Wired to both Click and DoubleClick, so a single click already loads the lower pane.
    ''' </summary>
    Private Sub lvwSpis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSpis.Click, lvwSpis.DoubleClick
        WczytajDolneOkno()
    End Sub

    ''' <summary>
    ''' Column 5 holds the discounted price in the active mode. The other price is derived, for
    ''' example 123 gross divided by 1.23 shows 100 net.
    ''' </summary>
    Private Sub WczytajDolneOkno()
        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub
        lblSymbol.Text = lvwSpis.SelectedItems(0).Text
        nmrIlosc.Value = Val(lvwSpis.SelectedItems(0).SubItems(3).Text)
        If PublicznyLiczymyOdCenyNetto = 1 Then
            txtCenaNetto.Text = Zaokr((Val(lvwSpis.SelectedItems(0).SubItems(5).Text)))
            lblBrutto.Text = Zaokr((Val(lvwSpis.SelectedItems(0).SubItems(5).Text) * VATmnoznik))
        Else
            txtCenaBrutto.Text = Zaokr((Val(lvwSpis.SelectedItems(0).SubItems(5).Text)))
            lblNetto.Text = Zaokr((Val(lvwSpis.SelectedItems(0).SubItems(5).Text) / VATmnoznik))
        End If
    End Sub

    Private Sub cmdUsunTowar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUsunTowar.Click
        UsunTowarZOferty()
    End Sub

    ''' <summary>
    ''' Deletes by the id in the Tag and the offer number and logs the SQL. It resets the discount
    ''' to zero because the total it was based on changes, then WczytajOferte reloads the offer.
    ''' </summary>
    Private Sub UsunTowarZOferty()
        Dim sql As String

        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub
        sql = "DELETE FROM oferty_detale WHERE towar=" & lvwSpis.SelectedItems(0).Tag & " AND numer=" & TrimStr(PublicznyNumerOferty)
        Dziennik(sql)
        WykonajSQL(sql)
        lblSprzedazNettoPoRabacie.Text = lblSprzedazNetto.Text
        lblRabatNetto.Text = Formatuj(0)
        lblRabatBrutto.Text = Formatuj(0)
        txtRabatNew.Text = "0"
        WczytajOferte()
    End Sub



    ''' <summary>
    ''' The Focused test limits this to user typing. Programmatic Text assignments from
    ''' WczytajDolneOkno or cmdDodajTowar_Click happen while focus is elsewhere. These edit handlers
    ''' change only the list view and run no SQL.
    ''' </summary>
    Private Sub txtCenaNetto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCenaNetto.TextChanged
        If txtCenaNetto.Focused AndAlso lvwSpis.SelectedItems.Count > 0 Then
            lvwSpis.SelectedItems(0).SubItems(5).Text = txtCenaNetto.Text
            lblBrutto.Text = Formatuj(Val(txtCenaNetto.Text) * VATmnoznik)
            PrzeliczWiersz()
            PodSumujOferte()
        End If

    End Sub

    Private Sub nmrIlosc_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nmrIlosc.ValueChanged
        If nmrIlosc.Focused AndAlso lvwSpis.SelectedItems.Count > 0 Then
            ' The decimal value is written as text into the quantity column that PrzeliczWiersz
            ' reads back with Val.
            lvwSpis.SelectedItems(0).SubItems(3).Text = nmrIlosc.Value
            PrzeliczWiersz()
            PodSumujOferte()
        End If

    End Sub

    Private Sub txtCenaBrutto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCenaBrutto.TextChanged
        If txtCenaBrutto.Focused AndAlso lvwSpis.SelectedItems.Count > 0 Then
            lvwSpis.SelectedItems(0).SubItems(5).Text = txtCenaBrutto.Text
            lblNetto.Text = Formatuj(Val(txtCenaBrutto.Text) / VATmnoznik)
            PrzeliczWiersz()
            PodSumujOferte()
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the row from quantity (3), base (4) and price (5). For example, 2, 80 and 100
    ''' give 20, 160, 200, 40 and 25 percent. Val reads only a period as decimal separator, so the
    ''' results depend on how Formatuj writes numbers.
    ''' </summary>
    Private Sub PrzeliczWiersz()
        lvwSpis.SelectedItems(0).SubItems(6).Text = Formatuj((Val(lvwSpis.SelectedItems(0).SubItems(5).Text) - Val(lvwSpis.SelectedItems(0).SubItems(4).Text)))
        lvwSpis.SelectedItems(0).SubItems(7).Text = Formatuj((Val(lvwSpis.SelectedItems(0).SubItems(3).Text) * Val(lvwSpis.SelectedItems(0).SubItems(4).Text)))
        lvwSpis.SelectedItems(0).SubItems(8).Text = Formatuj((Val(lvwSpis.SelectedItems(0).SubItems(3).Text) * Val(lvwSpis.SelectedItems(0).SubItems(5).Text)))
        lvwSpis.SelectedItems(0).SubItems(9).Text = Formatuj((Val(lvwSpis.SelectedItems(0).SubItems(3).Text) * Val(lvwSpis.SelectedItems(0).SubItems(6).Text)))
        ' A zero base price or quantity makes column 7 zero, so an "x" is shown instead of dividing
        ' by it.
        If Val(lvwSpis.SelectedItems(0).SubItems(7).Text) = 0 Then
            lvwSpis.SelectedItems(0).SubItems(10).Text = "x"
        Else
            lvwSpis.SelectedItems(0).SubItems(10).Text = Formatuj(((Val(lvwSpis.SelectedItems(0).SubItems(9).Text) / Val(lvwSpis.SelectedItems(0).SubItems(7).Text)) * 100))
        End If
    End Sub

    ''' <summary>
    ''' Collects catalogue images named by each row's symbol, keeping only files that exist. It
    ''' returns a "#"-separated list with a trailing "#", or an empty string when none exist.
    ''' </summary>
    Private Function DodajZalaczniki() As String
        Dim li As ListViewItem
        Dim plik As String
        Dim wynik As String = ""

        For Each li In lvwSpis.Items
            plik = PublicznyKatalogKart & li.Text & ".jpg"
            If Len(Dir(plik, vbNormal)) > 0 Then
                wynik = wynik & plik & "#"
            End If
        Next
        Return wynik
    End Function

    ''' <summary>
    ''' Both checks run before deciding, so both messages can appear. The button stays disabled
    ''' after sending.
    ''' </summary>
    Private Sub cmdWyslijMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWyslijMail.Click
        Dim sql, msg, temat, dataSQL As String
        Dim ok As Boolean = True

        If DaneFirmy.SprawdzoneParametryMaila = 0 Then
            MsgBox("Podaj prawidlowe dane konta mail w opcjach Ustawienia.", MsgBoxStyle.OkOnly, "Blad")
            ok = False
        End If
        If Len(txtEmail.Text) = 0 Then
            MsgBox("Wpisz adres email klienta.", MsgBoxStyle.OkOnly, "Niepełne dane")
            ok = False
        End If

        If ok Then
            cmdWyslijMail.Text = "Wysyłanie maila"
            cmdWyslijMail.BackColor = Drawing.Color.LightYellow
            cmdWyslijMail.Enabled = False
            ' Regenerates the HTML, which also refreshes rtbEmail, the mail body used below.
            ZapiszOferte()
            temat = "Oferta na system monitoringu nr " & TrimStr(PublicznyNumerOferty)
            ' Appends the discount percent to the subject only when it is above zero.
            If valPR(lblProcentRabatu.Text) > 0 Then
                temat = temat & " [" & lblProcentRabatu.Text & " % rabatu]"
            End If
            Dim zalaczniki As String
            If chkDolaczKartyKatalogowe.Checked Then
                zalaczniki = DodajZalaczniki()
            Else
                zalaczniki = ""
            End If
            msg = WyslijMaila(rtbEmail.Text, temat, txtEmail.Text, DaneFirmy.Email, DaneFirmy.NadawcaMaila, DaneFirmy.HasloMaila, DaneFirmy.SerwerSMTP, DaneFirmy.Port, DaneFirmy.SSL, False, zalaczniki)
            Dziennik(msg)
            If chkKopiaDoMnie.Checked Then
                ' The copy to the sender goes to the sender's own address and has no attachments.
                msg = WyslijMaila(rtbEmail.Text, temat, DaneFirmy.Email, DaneFirmy.Email, DaneFirmy.NadawcaMaila, DaneFirmy.HasloMaila, DaneFirmy.SerwerSMTP, DaneFirmy.Port, DaneFirmy.SSL, False, "")
                Dziennik(msg)
            End If
            ' The escaped slashes keep "/" regardless of the locale date separator, and the #
            ' delimiters form a date literal in the UPDATE.
            dataSQL = Format(Date.Now, "MM\/dd\/yyyy")
            sql = "UPDATE oferty_spis SET data_maila=#" & dataSQL & "#,wyslanych_maili=wyslanych_maili+1 WHERE numer=" & TrimStr(PublicznyNumerOferty)
            WykonajSQL(sql)
            ' The counters on screen are updated locally rather than reloaded from the database.
            lblIleMaili.Text = Val(lblIleMaili.Text) + 1
            lblDataOstatniegoMaila.Text = Format(Date.Now, "dd-MM-yyyy")

            cmdWyslijMail.Text = "Mail wysłany"
            cmdWyslijMail.BackColor = Drawing.Color.LightGreen
            cmdWyslijMail.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Clears and refills rtbEmail with the generated HTML and also writes it to a.htm in
    ''' PublicznyKatalogZdjec.
    ''' </summary>
    Private Sub ZapiszOferte()
        Dim tresc As String

        rtbEmail.Text = ""
        tresc = GenerujOferte(lvwSpis)
        rtbEmail.Text = tresc
        ZapiszDoPliku(tresc, PublicznyKatalogZdjec & "a.htm")

    End Sub

    ''' <summary>
    ''' Cuts five marked fragments from the template. Fragment 2 is repeated per row with the
    ''' product details, fragment 4 per row as a short summary, and fragments 1 and 5 carry the
    ''' header and the totals with contact data.
    ''' </summary>
    Private Function GenerujOferte(ByVal lvwSpisKontrolka As Object) As String
        Dim li As ListViewItem
        Dim tresc As String = ""
        Dim pobrane As String
        Dim PART1 As String
        Dim wiersze_towarow As String
        Dim PART3 As String
        Dim wiersze_towarow_2 As String
        Dim PART5 As String
        Dim linia As String
        Dim Kontakt As String

        PART1 = PobierzFragment(PublicznyPlikSzablonu, "xxxPART1BEGINxxx", "xxxPART1ENDxxx")
        wiersze_towarow = PobierzFragment(PublicznyPlikSzablonu, "xxxPART2BEGINxxx", "xxxPART2ENDxxx")
        PART3 = PobierzFragment(PublicznyPlikSzablonu, "xxxPART3BEGINxxx", "xxxPART3ENDxxx")
        wiersze_towarow_2 = PobierzFragment(PublicznyPlikSzablonu, "xxxPART4BEGINxxx", "xxxPART4ENDxxx")
        PART5 = PobierzFragment(PublicznyPlikSzablonu, "xxxPART5BEGINxxx", "xxxPART5ENDxxx")
        ' Sprawdz czy mamy komu wysylac...
        If Len(txtFirma.Text & txtImie.Text & txtNazwisko.Text) = 0 Then
            PART1 = Replace(PART1, "xxxOFERTAxxx", "")
        Else
            PART1 = Replace(PART1, "xxxOFERTAxxx", "Oferta dla:<br>" & txtFirma.Text & "<br>" & txtImie.Text & " " & txtNazwisko.Text)
        End If

        PART1 = Replace(PART1, "xxxNUMERxxx", TrimStr(PublicznyNumerOferty))
        tresc = tresc & PART1

        For Each li In lvwSpisKontrolka.Items
            pobrane = wiersze_towarow
            pobrane = Replace(pobrane, "xxxSYMBOLZDJECIExxx", li.SubItems(0).Text)
            pobrane = Replace(pobrane, "xxxSYMBOLxxx", li.SubItems(0).Text)
            pobrane = Replace(pobrane, "xxxILOSCxxx", li.SubItems(3).Text)
            pobrane = Replace(pobrane, "xxxCENAxxx", li.SubItems(5).Text)
            ' The value is recomputed from price times quantity with ZrobLiczbe, not taken from
            ' column 8.
            pobrane = Replace(pobrane, "xxxWARTOSCxxx", Formatuj((ZrobLiczbe(li.SubItems(5).Text) * ZrobLiczbe(li.SubItems(3).Text))))
            pobrane = Replace(pobrane, "xxxOPISxxx", PodajOpisHTML(li.Tag))

            tresc = tresc & pobrane
        Next

        tresc = tresc & PART3

        For Each li In lvwSpisKontrolka.Items
            linia = wiersze_towarow_2
            linia = Replace(linia, "xxxSYMBOLxxx", li.SubItems(0).Text)
            linia = Replace(linia, "xxxILOSCxxx", li.SubItems(3).Text)
            linia = Replace(linia, "xxxCENAxxx", li.SubItems(5).Text)
            linia = Replace(linia, "xxxWARTOSCxxx", Formatuj((ZrobLiczbe(li.SubItems(5).Text) * ZrobLiczbe(li.SubItems(3).Text))))
            tresc = tresc & linia
        Next

        PART5 = Replace(PART5, "xxxRNETxxx", lblSprzedazNetto.Text)
        ' With no discount only the visibility class is set, and the RABAT and PORABACIE
        ' placeholders are left in place.
        If Val(lblRabatNetto.Text) = 0 Then
            PART5 = Replace(PART5, "xxxVISIBLERABATxxx", "rabatNOVisible")
        Else
            PART5 = Replace(PART5, "xxxVISIBLERABATxxx", "rabatVisible")
            PART5 = Replace(PART5, "xxxRABATxxx", lblRabatNetto.Text)
            PART5 = Replace(PART5, "xxxPORABACIExxx", lblSprzedazNettoPoRabacie.Text)
        End If
        PART5 = Replace(PART5, "xxxRBRUxxx", lblSprzedazBruttoPoRabacie.Text)
        PART5 = Replace(PART5, "xxxSPRZEDAWCAxxx", DaneFirmy.Nazwa & "<br>" & DaneFirmy.Imie & " " & DaneFirmy.Nazwisko)
        PART5 = Replace(PART5, "xxxEMAILxxx", DaneFirmy.Email)
        PART5 = Replace(PART5, "xxxTELEFONxxx", DaneFirmy.Telefon)
        PART5 = Replace(PART5, "xxxWWWxxx", DaneFirmy.www)
        ' The contact link carries Zakoduj applied to "number/sender email".
        Kontakt = TrimStr(PublicznyNumerOferty) & "/" & DaneFirmy.Email
        Kontakt = Zakoduj(Kontakt)
        Kontakt = "http://www.kontakt-oferty.example/oferciarz/contact_request.php?id=" & Kontakt
        PART5 = Replace(PART5, "xxxKONTAKTxxx", Kontakt)
        tresc = tresc & PART5
        GenerujOferte = tresc
    End Function

    ''' <summary>
    ''' ASCII encoding turns non-ASCII characters into "?" before hashing. The result is 40
    ''' lowercase hex characters.
    ''' </summary>
    Function SkrotSHA1(ByVal ciag As String) As String
        Dim Csp As New SHA1Cng

        ' Convert the string to a byte array.
        Dim ByteSourceText() As Byte = _
            System.Text.Encoding.ASCII.GetBytes(ciag)

        ' Compute and get the hash result as a byte array.
        Dim ByteHash() As Byte = Csp.ComputeHash(ByteSourceText)

        Dim tmpHash As String = ""
        For Each bajt As Byte In ByteHash
            tmpHash = tmpHash + bajt.ToString("x2")
        Next

        Return tmpHash
    End Function

    ''' <summary>
    ''' The Delete key removes the selected row, the same as cmdUsunTowar.
    ''' </summary>
    Private Sub lvwSpis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwSpis.KeyDown

        If e.KeyCode = Keys.Delete Then
            UsunTowarZOferty()
        End If
    End Sub

    ''' <summary>
    ''' Reloading on KeyUp keeps the lower pane in step when the selection moves by keyboard.
    ''' </summary>
    Private Sub lvwSpis_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwSpis.KeyUp
        WczytajDolneOkno()
    End Sub

    Private Sub cmdPodgląd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPodgląd.Click
        ZapiszOferte()
        ' The value set before opening frmPrzegladarka is the only difference between the preview
        ' and print handlers. Both regenerate the file first.
        PublicznaAkcjaPrzegladarka = 2
        frmPrzegladarka.ShowDialog()
        frmPrzegladarka = Nothing
    End Sub

    Private Sub cmdWydruk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWydruk.Click
        ZapiszOferte()
        PublicznaAkcjaPrzegladarka = 3
        frmPrzegladarka.ShowDialog()
        frmPrzegladarka = Nothing
    End Sub
    ''' <summary>
    ''' One handler for all four discount buttons. It resets their colours to cmdWyslijSMS's,
    ''' highlights the pressed one and maps its name to a mode in txtRabatNew.Tag. The box is hidden
    ''' for no discount, and the result is recalculated immediately.
    ''' </summary>
    Private Sub cmdBezRabatu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRabatKwotowy.Click, cmdRabatProcentowy.Click, cmdRabatWgSumyCalosci.Click, cmdBezRabatu.Click

        lblOpisRabatu.Text = sender.text
        cmdBezRabatu.BackColor = cmdWyslijSMS.BackColor
        cmdRabatWgSumyCalosci.BackColor = cmdWyslijSMS.BackColor
        cmdRabatProcentowy.BackColor = cmdWyslijSMS.BackColor
        cmdRabatKwotowy.BackColor = cmdWyslijSMS.BackColor

        sender.BackColor = Drawing.Color.GreenYellow
        Select Case sender.name
            Case "cmdBezRabatu"
                txtRabatNew.Tag = Rabat.Zadnego
            Case "cmdRabatWgSumyCalosci"
                txtRabatNew.Tag = Rabat.WgSumyCalosci
            Case "cmdRabatProcentowy"
                txtRabatNew.Tag = Rabat.Procentowy
            Case "cmdRabatKwotowy"
                txtRabatNew.Tag = Rabat.Kwotowy
        End Select
        If txtRabatNew.Tag = Rabat.Zadnego Then
            txtRabatNew.Visible = False
        Else
            txtRabatNew.Visible = True
        End If
        PrzeliczRabat()
    End Sub
    ''' <summary>
    ''' Recalculates on every keystroke, so partial input such as an empty box is priced as typed.
    ''' </summary>
    Private Sub txtRabatNew_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRabatNew.TextChanged
        Dziennik("txtRabatNew_TextChanged")
        PrzeliczRabat()
    End Sub


    ''' <summary>
    ''' Works from the net total. Percent mode with 10 on 1000 gives 900, amount mode with 150 gives
    ''' 850, and total mode with 800 as the new total gives 800. The discount is always the total
    ''' minus the new total, here 100, 150 and 200.
    ''' </summary>
    Private Sub PrzeliczRabat()
        Dim rabatKwotowy As Double
        Dim nowa As Double

        Dim RabatProcentowy As Double
        Dim sumacalosci As Double

        sumacalosci = ZrobLiczbe(lblSprzedazNetto.Text)
        Dziennik("PrzedRabatem " & sumacalosci)
        Select Case txtRabatNew.Tag
            Case Rabat.Zadnego
                nowa = sumacalosci
                rabatKwotowy = 0
                ' Setting "0" raises TextChanged when the text differs, so this method runs once
                ' more. On that second run the text is already "0", so no further event follows.
                txtRabatNew.Text = 0
            Case Rabat.WgSumyCalosci
                nowa = ZrobLiczbe(txtRabatNew.Text)
            Case Rabat.Procentowy
                RabatProcentowy = ZrobLiczbe(txtRabatNew.Text)
                nowa = sumacalosci - (sumacalosci / 100) * RabatProcentowy
            Case Rabat.Kwotowy
                rabatKwotowy = ZrobLiczbe(txtRabatNew.Text)
                nowa = sumacalosci - rabatKwotowy
        End Select
        rabatKwotowy = sumacalosci - nowa
        If sumacalosci = 0 Then
            RabatProcentowy = 0
        Else
            RabatProcentowy = Zaokr((rabatKwotowy / sumacalosci) * 100)
        End If

        lblRabatNetto.Text = Formatuj(rabatKwotowy)

        ' The gross discount is derived from the already formatted net label, then PodSumujOferte
        ' refreshes the totals.
        lblRabatBrutto.Text = Formatuj(Val(lblRabatNetto.Text) * VATmnoznik)
        PodSumujOferte()
    End Sub

End Class
