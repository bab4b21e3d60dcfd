Imports System.Data.SqlClient
Imports System.Math
Imports MySql.Data.MySqlClient

Partial Public Class frmOferta
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Copies the current offer to MySQL. It writes the header row, then replaces every detail row
  ''' for this NumerPelveRex and offer number.
  ''' </summary>
  Private Sub ZapiszDoChmury()

    ' Nothing is sent when NumerPelveRex is 0 or when the connection cannot be opened.
    If DaneFirmy.NumerPelveRex = 0 Then Exit Sub
    If PolaczzBazaMySQL(1) = False Then Exit Sub


    ' Wpisy główne oferty
    '--------------------
    Dim ZapytanieSQL As String
    ' The creation date is in month, day, year order and is used only by the INSERT.
    Dim DataUtworzenia As String = Format(Date.Now, "MM/dd/yyyy")

    ' CzyToNowaOferta is set in frmOferta_Load. New offers are inserted with a creation date.
    ' Existing ones are updated by user and numer, which leaves data_sporzadzenia untouched.
    If CzyToNowaOferta Then
      ' Text fields are escaped with MySqlHelper.EscapeString and quoted. Totals pass through
      ' FormatujLiczbeSQL. jakirabat takes the discount mode from txtRabatNew.Tag.
      ZapytanieSQL = "INSERT INTO oferty_spis (user,status,numer,data_sporzadzenia,firma,imie,nazwisko,email,telefon,uwagi,alarm,data_alarmu,wartosc,porabacie,zakup,jakirabat,prawdopodobienstwo) " & "VALUES (" & DaneFirmy.NumerPelveRex & "," & grpStatusy.Tag & "," & TrimStr(PublicznyNumerOferty) & ",'" & DataUtworzenia & "','" & MySqlHelper.EscapeString(txtFirma.Text) & "','" & MySqlHelper.EscapeString(txtImie.Text) & "','" & MySqlHelper.EscapeString(txtNazwisko.Text) & "','" & MySqlHelper.EscapeString(txtEmail.Text) & "','" & MySqlHelper.EscapeString(txtTelefon.Text) & "','" & MySqlHelper.EscapeString(txtUwagi.Text) & "'," & IIf(chkAlarm.Checked = True, "1", "0") & ",'" & dtpData.Value & "'," & FormatujLiczbeSQL(lblSprzedazNetto.Text) & "," & FormatujLiczbeSQL(lblSprzedazNettoPoRabacie.Text) & "," & FormatujLiczbeSQL(lblZakupNetto.Text) & "," & txtRabatNew.Tag & "," & lblProcent.Text & ")"
    Else
      ZapytanieSQL = "UPDATE oferty_spis SET user=" & DaneFirmy.NumerPelveRex & ", prawdopodobienstwo=" & lblProcent.Text & ",status=" & grpStatusy.Tag & ",firma='" & MySqlHelper.EscapeString(txtFirma.Text) & "',nazwisko='" & MySqlHelper.EscapeString(txtNazwisko.Text) & "',imie='" & MySqlHelper.EscapeString(txtImie.Text) & "',telefon='" & MySqlHelper.EscapeString(txtTelefon.Text) & "'," & "uwagi='" & MySqlHelper.EscapeString(txtUwagi.Text) & "',email='" & MySqlHelper.EscapeString(txtEmail.Text) & "',alarm=" & IIf(chkAlarm.Checked = True, "1", "0") & ",data_alarmu='" & dtpData.Value & "',wartosc=" & FormatujLiczbeSQL(lblSprzedazNetto.Text) & ",porabacie=" & FormatujLiczbeSQL(lblSprzedazNettoPoRabacie.Text) & ",jakirabat=" & txtRabatNew.Tag & ",zakup=" & FormatujLiczbeSQL(lblZakupNetto.Text) & " WHERE user=" & DaneFirmy.NumerPelveRex & " AND numer=" & TrimStr(PublicznyNumerOferty)
    End If
    WykonajSQLMySQL(ZapytanieSQL)

    ' Szczegóły oferty
    '-----------------
    ZapytanieSQL = "DELETE FROM oferty_detale WHERE user=" & DaneFirmy.NumerPelveRex & " AND numer=" & TrimStr(PublicznyNumerOferty)
    ' The details are deleted and then reinserted, so removed products disappear and the rows
    ' follow the list order.
    WykonajSQLMySQL(ZapytanieSQL)

    ' item is late bound, so Tag and SubItems resolve when the code runs.
    Dim item As Object

    For Each item In Me.lvwSpis.Items
      ' Columns 4 and 5 hold gross prices in gross mode. The stored prices therefore follow the
      ' current pricing mode.
      ZapytanieSQL = "INSERT INTO oferty_detale (user,numer,towar,ilosc,cenazakupu,cenasprzedazy) VALUES (" & DaneFirmy.NumerPelveRex & "," & TrimStr(PublicznyNumerOferty) & "," & TrimStr(item.Tag) & "," & FormatujLiczbeSQL(item.SubItems(3).Text) & "," & FormatujLiczbeSQL(item.SubItems(4).Text) & "," & FormatujLiczbeSQL(item.SubItems(5).Text) & ")"
      WykonajSQLMySQL(ZapytanieSQL)
    Next

    ' The connection is closed only after every statement has been sent.
    ZamknijBazaMySQL()

  End Sub

  ''' <summary>
  ''' Loads the oferty_spis row for the current offer number into the header fields, totals,
  ''' discount labels, status and alarm. The net discount is the stored total minus the stored
  ''' after-discount total. For example, wartosc 1000 and porabacie 900 give 100, and the gross
  ''' discount is that 100 times VATmnoznik, rounded by Zaokr.
  ''' </summary>
  Private Sub DaneOferty()

    Dim rabat_netto, rabat_brutto As Double
    Dim Sql1 As String

    Sql1 = "SELECT * FROM oferty_spis WHERE numer=" & TrimStr(PublicznyNumerOferty)
    OtworzRS(Sql1)

    ' Dane Firmy
    ' ----------

    rabat_netto = Val(RS.Fields("wartosc").Value) - Val(RS.Fields("porabacie").Value)
    rabat_brutto = Zaokr(rabat_netto * VATmnoznik)

    lblSprzedazNetto.Text = Formatuj(RS.Fields("wartosc").Value)
    ' The gross total is computed from the formatted net label rather than from the field, so it
    ' uses the same rounded figure that is shown.
    lblSprzedazBrutto.Text = Formatuj(Val(lblSprzedazNetto.Text) * VATmnoznik)

    lblRabatNetto.Text = Formatuj(rabat_netto)
    lblRabatBrutto.Text = Formatuj(rabat_brutto)

    txtFirma.Text = RS.Fields("firma").Value.ToString
    txtImie.Text = RS.Fields("imie").Value.ToString
    txtNazwisko.Text = RS.Fields("nazwisko").Value.ToString
    txtEmail.Text = RS.Fields("email").Value.ToString
    txtTelefon.Text = RS.Fields("telefon").Value.ToString
    txtUwagi.Text = RS.Fields("uwagi").Value.ToString
    lblNumerOferty.Text = RS.Fields("numer").Value.ToString
    lblDataUtworzenia.Text = Format(RS.Fields("data_sporzadzenia").Value, "dd-MM-yyyy")
    ' For a null field, ToString returns an empty string and Val turns that into 0, so empty
    ' counters and probabilities show as 0.
    lblIleMaili.Text = Val(RS.Fields("wyslanych_maili").Value.ToString)
    lblProcent.Text = Val(RS.Fields("prawdopodobienstwo").Value.ToString)
    trkPrawdopodobienstwo.Value = Val(RS.Fields("prawdopodobienstwo").Value.ToString)
    ' The status is a number from 0 to 4. PrzekolorujStatusy maps it to one highlighted button,
    ' and ZapiszDoChmury writes it back.
    grpStatusy.Tag = Val(RS.Fields("status").Value)

    ' An empty mail date is shown as "brak" instead of being formatted.
    If Len(RS.Fields("data_maila").Value.ToString) = 0 Then
      lblDataOstatniegoMaila.Text = "brak"
    Else
      lblDataOstatniegoMaila.Text = Format(RS.Fields("data_maila").Value, "dd-MM-yyyy")
    End If
    ' The order matters. The mode goes into the Tag before PrzekolorujPrzyciski rebuilds
    ' txtRabatNew.Text from the total and discount labels set above. Setting that text raises
    ' TextChanged, which reruns PrzeliczRabat and PodSumujOferte, and WczytajOferte, called next
    ' in Load, then rebuilds the list and sums again.
    txtRabatNew.Tag = Val(RS.Fields("jakirabat").Value.ToString)
    PrzekolorujPrzyciski()
    PrzekolorujStatusy()

    ' The alarm date is loaded only when alarm is 1. Otherwise dtpData keeps its current value.
    If Val(RS.Fields("alarm").Value) = 1 Then
      chkAlarm.Checked = True
      dtpData.Value = RS.Fields("data_alarmu").Value
    Else
      chkAlarm.Checked = False
    End If

  End Sub


  ''' <summary>
  ''' Resets all five status buttons to the colour of cmdWyslijSMS, then highlights the one matching
  ''' Val(grpStatusy.Tag). A Tag outside 0 to 4 leaves none highlighted.
  ''' </summary>
  Private Sub PrzekolorujStatusy()

    cmdStatusBiezacy.BackColor = cmdWyslijSMS.BackColor
    cmdStatusZamowionewXR.BackColor = cmdWyslijSMS.BackColor
    cmdStatusZrealizowane.BackColor = cmdWyslijSMS.BackColor
    cmdStatusZrealizowanaInna.BackColor = cmdWyslijSMS.BackColor
    cmdStatusOdmowa.BackColor = cmdWyslijSMS.BackColor

    Select Case Val(grpStatusy.Tag)
      Case 0
        cmdStatusBiezacy.BackColor = Color.GreenYellow
      Case 1
        cmdStatusZamowionewXR.BackColor = Color.GreenYellow
      Case 2
        cmdStatusZrealizowane.BackColor = Color.GreenYellow
      Case 3
        cmdStatusZrealizowanaInna.BackColor = Color.GreenYellow
      Case 4
        cmdStatusOdmowa.BackColor = Color.GreenYellow
    End Select

  End Sub

  ''' <summary>
  ''' Highlights the stored discount mode and refills txtRabatNew with the figure a user would type
  ''' in that mode. For example, a total of 1000 with a discount of 200 shows 800 for WgSumyCalosci,
  ''' 20 for Procentowy and 200 for Kwotowy.
  ''' </summary>
  Private Sub PrzekolorujPrzyciski()

    cmdBezRabatu.BackColor = cmdWyslijSMS.BackColor
    cmdRabatWgSumyCalosci.BackColor = cmdWyslijSMS.BackColor
    cmdRabatProcentowy.BackColor = cmdWyslijSMS.BackColor
    cmdRabatKwotowy.BackColor = cmdWyslijSMS.BackColor

    Select Case Val(txtRabatNew.Tag)
      Case Rabat.Zadnego
        cmdBezRabatu.BackColor = Color.GreenYellow
        txtRabatNew.Text = Formatuj(0)
      Case Rabat.WgSumyCalosci
        cmdRabatWgSumyCalosci.BackColor = Color.GreenYellow
        txtRabatNew.Text = Formatuj(valPR(lblSprzedazNetto.Text) - valPR(lblRabatNetto.Text))
      Case Rabat.Procentowy
        cmdRabatProcentowy.BackColor = Color.GreenYellow
        txtRabatNew.Text = Formatuj(valPR(lblRabatNetto.Text) / valPR(lblSprzedazNetto.Text) * 100)
      Case Rabat.Kwotowy
        cmdRabatKwotowy.BackColor = Color.GreenYellow
        txtRabatNew.Text = Formatuj(valPR(lblRabatNetto.Text))
    End Select

  End Sub

  ''' <summary>
  ''' Clears the list and rebuilds it from oferty_detale, using the column layout that
  ''' cmdDodajTowar_Click uses. This lets PrzeliczWiersz, PodSumujOferte and GenerujOferte read
  ''' loaded rows by the same indexes.
  ''' </summary>
  Private Sub WczytajOferte()

    Dim Sql As String
    Dim NowaPozycja As ListViewItem
    Dim ilosc, rabat_procentowy, CenaZakupu_Pojedyncza, CenaSprzedazy_Pojedyncza As Double

    lvwSpis.Items.Clear()

    ' The join is written in the WHERE clause, so a detail row whose towar has no matching towary
    ' row does not appear in the list.
    Sql = "SELECT oferty_detale.*,towary.symbol AS towsymbol,towary.nazwa as townazwa FROM oferty_detale,towary WHERE towary.idtowaru=oferty_detale.towar AND oferty_detale.numer=" & TrimStr(PublicznyNumerOferty)
    OtworzRS(Sql)

    While RS.EOF = False

      NowaPozycja = lvwSpis.Items.Add(RS.Fields("towsymbol").Value.ToString)
      NowaPozycja.SubItems.Add(RS.Fields("towar").Value.ToString)
      NowaPozycja.SubItems.Add(RS.Fields("townazwa").Value.ToString)

      ilosc = Val(RS.Fields("ilosc").Value)

      CenaZakupu_Pojedyncza = Val(RS.Fields("cenazakupu").Value)
      CenaSprzedazy_Pojedyncza = Val(RS.Fields("cenasprzedazy").Value)

      ' Zysk is the offer price minus the base price, and the percentage is taken against the
      ' base. For example, a base of 80, an offer of 100 and a quantity of 3 give 20, 25 percent,
      ' value 240, offer value 300 and difference value 60.
      Dim Zysk As Double = CenaSprzedazy_Pojedyncza - CenaZakupu_Pojedyncza
      Dim CenaSprzedazyBrutto As Double = Zaokr(CenaSprzedazy_Pojedyncza * VATmnoznik)
      Dim CenaZakupuBrutto As Double = Zaokr(CenaZakupu_Pojedyncza * VATmnoznik)
      Dim zyskBrutto As Double = Zaokr(Zysk * VATmnoznik)
      rabat_procentowy = Zaokr(Zysk / CenaZakupu_Pojedyncza * 100)
      Dim CenaZakupu_Suma As Double = Zaokr(CenaZakupu_Pojedyncza * ilosc)
      Dim CenaZakupuBrutto_Suma As Double = Zaokr(CenaZakupuBrutto * ilosc)
      Dim CenaSprzedazyNetto_Suma As Double = Zaokr(CenaSprzedazy_Pojedyncza * ilosc)
      Dim CenaSprzedazyBrutto_Suma As Double = Zaokr(CenaSprzedazyBrutto * ilosc)
      Dim ZyskNetto_Suma As Double = Zaokr(Zysk * ilosc)
      Dim ZyskBrutto_Suma As Double = Zaokr(zyskBrutto * ilosc)


      NowaPozycja.SubItems.Add(TrimStr(ilosc))
      ' These editor fields are overwritten for every row, so after the loop they hold the last
      ' row. When the list is not empty, WczytajDolneOkno then reloads them from the selection.
      nmrIlosc.Value = ilosc
      lblSymbol.Text = RS.Fields("towsymbol").Value.ToString

      ' The pricing mode decides whether columns 4 to 9 hold net or gross figures. Gross unit
      ' prices are rounded first and then multiplied by the quantity.
      If PublicznyLiczymyOdCenyNetto = 1 Then
        NowaPozycja.SubItems.Add(Formatuj(CenaZakupu_Pojedyncza))
        NowaPozycja.SubItems.Add(Formatuj(CenaSprzedazy_Pojedyncza))
        NowaPozycja.SubItems.Add(Formatuj(Zysk))
        NowaPozycja.SubItems.Add(Formatuj(CenaZakupu_Suma))
        NowaPozycja.SubItems.Add(Formatuj(CenaSprzedazyNetto_Suma))
        NowaPozycja.SubItems.Add(Formatuj(ZyskNetto_Suma))
        txtCenaNetto.Text = CenaSprzedazy_Pojedyncza
        lblBrutto.Text = Formatuj(CenaSprzedazyBrutto)
      Else
        NowaPozycja.SubItems.Add(Formatuj(CenaZakupuBrutto))
        NowaPozycja.SubItems.Add(Formatuj(CenaSprzedazyBrutto))
        NowaPozycja.SubItems.Add(Formatuj(zyskBrutto))
        NowaPozycja.SubItems.Add(Formatuj(CenaZakupuBrutto_Suma))
        NowaPozycja.SubItems.Add(Formatuj(CenaSprzedazyBrutto_Suma))
        NowaPozycja.SubItems.Add(Formatuj(ZyskBrutto_Suma))
        txtCenaBrutto.Text = CenaSprzedazyBrutto
        lblNetto.Text = Formatuj(CenaSprzedazy_Pojedyncza)
      End If

      ' The Tag holds the product id as a string. UsunTowarZOferty and ZapiszDoChmury read it as
      ' the towar key.
      NowaPozycja.Tag = RS.Fields("towar").Value.ToString

      NowaPozycja.SubItems.Add(Formatuj(rabat_procentowy))

      NowaPozycja.Selected = True
      RS.MoveNext()

    End While
    ' RS is shared with other methods, so it is closed and cleared once the loop has read every
    ' row.
    RS.Close()
    RS = Nothing

    ' With no rows, the editor visibility and the totals are left unchanged.
    If lvwSpis.Items.Count > 0 Then
      WczytajDolneOkno()
      WyswietlOknoEdycji()
      PodSumujOferte()
    End If

  End Sub

  ''' <summary>
  ''' Sums quantity times columns 4 and 5 over every row in the active pricing mode. It derives the
  ''' other mode from the running sum and rounds once on that sum, not per row. For example, in net
  ''' mode, rows of 2 × 100 and 1 × 50 give a net sale of 250 and a gross sale of Zaokr(250 ×
  ''' VATmnoznik).
  ''' </summary>
  Private Sub PodSumujOferte()

    'zmienne do podsumowania oferty
    Dim CenaZakupu_Suma As Double
    Dim CenaSprzedazy_Suma As Double
    Dim CenaZakupuBrutto_Suma As Double
    Dim CenaSprzedazyBrutto_Suma As Double
    Dim Ilosc_Suma, ZyskNetto_Suma, ZyskBrutto_Suma As Double
    Dim Rabat As Double
    Dim Rabat_Brutto As Double
    Dim Rabat_procentowy As Double
    Dim ZyskPoRabacieNetto As Double
    Dim ZyskPoRabacieBrutto As Double

    'dla danego kodu
    Dim PosItem As ListViewItem
    Dim ilosc, calostka_procent As Double

    For Each PosItem In lvwSpis.Items
      'ilosc
      ilosc = Val(PosItem.SubItems(3).Text)
      Ilosc_Suma = Ilosc_Suma + ilosc

      If PublicznyLiczymyOdCenyNetto = 1 Then
        CenaZakupu_Suma = CenaZakupu_Suma + ((valPR(PosItem.SubItems(4).Text)) * ilosc)
        CenaSprzedazy_Suma = CenaSprzedazy_Suma + ((valPR(PosItem.SubItems(5).Text)) * ilosc)
        ' The converted totals are recomputed on each pass from the running sum, so only the last
        ' pass decides them.
        CenaZakupuBrutto_Suma = Zaokr(CenaZakupu_Suma * VATmnoznik)
        CenaSprzedazyBrutto_Suma = Zaokr(CenaSprzedazy_Suma * VATmnoznik)
      Else
        CenaZakupuBrutto_Suma = CenaZakupuBrutto_Suma + ((valPR(PosItem.SubItems(4).Text)) * ilosc)
        CenaSprzedazyBrutto_Suma = CenaSprzedazyBrutto_Suma + ((valPR(PosItem.SubItems(5).Text)) * ilosc)
        CenaZakupu_Suma = Zaokr(CenaZakupuBrutto_Suma / VATmnoznik)
        CenaSprzedazy_Suma = Zaokr(CenaSprzedazyBrutto_Suma / VATmnoznik)
      End If

      ZyskNetto_Suma = CenaSprzedazy_Suma - CenaZakupu_Suma
      ZyskBrutto_Suma = CenaSprzedazyBrutto_Suma - CenaZakupuBrutto_Suma
    Next

    ' An empty list or a zero base total gives a zero margin percentage instead of dividing by
    ' zero.
    If CenaZakupu_Suma = 0 Then
      calostka_procent = 0
    Else
      calostka_procent = ZyskNetto_Suma / CenaZakupu_Suma * 100
    End If

    ' The discount comes from lblRabatNetto, which PrzeliczRabat or DaneOferty set. It is
    ' subtracted from the profit to give the profit after discount.
    Rabat = ZrobLiczbe(lblRabatNetto.Text)
    Rabat_Brutto = ZrobLiczbe(Rabat * VATmnoznik)

    ZyskPoRabacieNetto = ZyskNetto_Suma - Rabat
    ZyskPoRabacieBrutto = ZyskBrutto_Suma - Rabat_Brutto

    lblZakupNetto.Text = Formatuj(CenaZakupu_Suma)
    lblZakupBrutto.Text = Formatuj(CenaZakupuBrutto_Suma)
    lblSprzedazNetto.Text = Formatuj(CenaSprzedazy_Suma)
    lblSprzedazBrutto.Text = Formatuj(CenaSprzedazyBrutto_Suma)
    lblZyskPoRabacieNetto.Text = Formatuj(ZyskPoRabacieNetto)
    lblZyskPoRabacieBrutto.Text = Formatuj(ZyskPoRabacieBrutto)
    lblZyskNetto.Text = Formatuj(ZyskNetto_Suma)
    lblZyskBrutto.Text = Formatuj(ZyskBrutto_Suma)
    ' The after-discount totals are computed from the formatted labels, so they match the figures
    ' on screen. GenerujOferte and ZapiszDoChmury then read these labels.
    lblSprzedazNettoPoRabacie.Text = Formatuj(valPR(lblSprzedazNetto.Text) - valPR(lblRabatNetto.Text))
    lblSprzedazBruttoPoRabacie.Text = Formatuj(valPR(lblSprzedazBrutto.Text) - valPR(lblRabatBrutto.Text))

    ' When the sale total is not positive, the percentage label keeps its previous text.
    ' cmdWyslijMail_Click reads that label for the subject.
    If CenaSprzedazy_Suma > 0 Then
      lblProcentRabatu.Text = Formatuj(Rabat / CenaSprzedazy_Suma * 100)
    End If

    ' A negative net profit turns both profit labels red.
    If ZrobLiczbe(lblZyskNetto.Text) < 0 Then
      lblZyskNetto.ForeColor = Color.Red
      lblZyskBrutto.ForeColor = Color.Red
    Else
      lblZyskNetto.ForeColor = Color.Black
      lblZyskBrutto.ForeColor = Color.Black
    End If

    If CenaSprzedazy_Suma = 0 Then
      Rabat_procentowy = 0
    Else
      Rabat_procentowy = Zaokr(Rabat / CenaSprzedazy_Suma * 100)
    End If

  End Sub

  ''' <summary>
  ''' PublicznyLiczymyOdCenyNetto equal to 1 selects net entry. Any other value shows the gross
  ''' price box.
  ''' </summary>
  Private Sub UstawWgJakiejCeny()

    If PublicznyLiczymyOdCenyNetto = 1 Then
      txtCenaNetto.Visible = True
      txtCenaBrutto.Visible = False
    Else
      txtCenaNetto.Visible = False
      txtCenaBrutto.Visible = True
    End If

  End Sub

  ''' <summary>
  ''' Starts an asynchronous download of the offer template, reads the order confirmation template,
  ''' and enables the timer that loads oferta.htm into PublicznyPlikSzablonu. The timer retries
  ''' every 5 seconds on failure, and GenerujOferte needs that template. Then it sets the price
  ''' entry mode and either numbers a new offer or loads an existing one.
  ''' </summary>
  Private Sub frmOferta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    SciagnijSzablonyMaili("http://www.szablony-ofert.example/oferciarz/oferta.htm", PublicznyKatalogZdjec & "oferta.htm")
    PublicznyPlikZamowienia = OdczytajzPliku(PublicznyKatalogZdjec & "potwierdzenie_zamowienia.htm")

    tmrZaciagnijPlik.Enabled = True

    UstawWgJakiejCeny()

    Dim Sql As String

    ' A number of 0 means a new offer. It gets setup.ostatnia_oferta plus 1, or 1 when that field
    ' is empty, so 41 gives 42. The new number is only shown here, not written back.
    If PublicznyNumerOferty = 0 Then
      CzyToNowaOferta = True
      Sql = "SELECT * FROM setup"
      OtworzRS(Sql)
      If Len(RS.Fields("ostatnia_oferta").Value.ToString) = 0 Then
        PublicznyNumerOferty = 1
      Else
        PublicznyNumerOferty = Val(RS.Fields("ostatnia_oferta").Value) + 1
      End If
      'nowa oferta
      lblNumerOferty.Text = PublicznyNumerOferty
      lblDataUtworzenia.Text = Format(Date.Today, "dd-MM-yyyy")
      dtpData.Value = Date.Today
    Else
      CzyToNowaOferta = False
      ' DaneOferty runs before WczytajOferte so the discount labels exist when the list is summed.
      DaneOferty()
      WczytajOferte()
    End If

  End Sub

End Class
