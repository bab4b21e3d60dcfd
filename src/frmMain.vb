''' <summary>
''' Lists offers from the local database, filters them by search text and status, and sorts them by
''' one of ten numbered codes. It also shows the selected offer's items and remarks in a preview.
''' Every list change goes through WczytajSpis, which rebuilds the SQL from the search box, the
''' status checkboxes and the sort code kept in grpRamkaFiltra.Tag. WczytajSpis then selects the
''' first row so WczytajPodglad refreshes the preview through PublicznyNumerOferty. The edit, clone,
''' delete and order actions use that same number for the selected offer and reload the list
''' afterwards. A one-shot timer downloads banners, checks the server and creates the log token
''' PublicznyZeton that ZamknijProgram later closes, while a second timer polls until the machine is
''' online.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Each column's width as a fraction of the list width, rounded to two places, captured once in
    ''' Load and reapplied on every resize; it holds up to 21 columns (indexes 0 to 20).
    ''' </summary>
    Dim SzerokosciKolumn(20) As Double
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tmrOnline.Enabled = True
        lvwSpis.View = View.Details
        lvwSpis.SmallImageList = imgLista

        WczytajSetup()

        ' Marks the saved sort button and stores the code in grpRamkaFiltra.Tag; this already
        ' loads the list once, since UstawDomyslnySortOfert ends with WczytajSpis.
        Call UstawDomyslnySortOfert(Ustawienia.SortowanieOfert)

        WczytajSpis()

        lblAktualnoscTowarow.Text = Ustawienia.DataAktualizacjiTowarow
        lblAktualnoscKategorie.Text = Ustawienia.DataAktualizacjiKategorii
        lblAktualnoscZdjecia.Text = Ustawienia.DataAktualizacjiZdjec

        'oblicz szerokosci kolumny wzgledem calego obszaru listy
        For i As Byte = 0 To lvwSpis.Columns.Count - 1
            ' Ratios come from the designer widths, e.g. a 200-pixel column in an 800-pixel list
            ' gives 0.25.
            SzerokosciKolumn(i) = Math.Round(lvwSpis.Columns(i).Width / lvwSpis.Width, 2)
        Next
        ' A non-empty Tag tells frmMain_Resize that the ratios exist, so resize events raised
        ' before this point are ignored.
        lvwSpis.Tag = "1"

        ' The banner download and server check start only after the form has loaded, through the
        ' one-shot tmrBanery.
        tmrBanery.Enabled = True
    End Sub

    ''' <summary>
    ''' Each sort button carries its numeric code in Tag, read late-bound from sender; the code is
    ''' kept in Ustawienia.SortowanieOfert so ZamknijProgram can write it to the setup table.
    ''' </summary>
    Private Sub cmdSortCenaRosnaco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSortPrawdopodobienstwoRosnaco.Click, cmdSortPrawdopodobienstwoMalejaco.Click, cmdSortSumaZyskuRosnaco.Click, cmdSortSumaZyskuMalejaco.Click, cmdSortSumaOfertyMalejaco.Click, cmdSortSumaOfertyRosnaco.Click, cmdSortDataSporzadzeniaRosnaco.Click, cmdSortDataSporzadzeniaMalejaco.Click, cmdSortDataAlarmuRosnaco.Click, cmdSortDataAlarmuMalejaco.Click
        Ustawienia.SortowanieOfert = sender.tag
        UstawDomyslnySortOfert(sender.tag)
    End Sub

    ''' <summary>
    ''' Takes a sort code from 1 to 10, where odd codes sort descending and even codes ascending,
    ''' and each pair belongs to one field: 1-2 creation date, 3-4 offer total, 5-6 profit, 7-8
    ''' alarm date, 9-10 probability.
    ''' </summary>
    Private Sub UstawDomyslnySortOfert(ByVal Jaki As String)

        ' WczytajSpis reads the active sort code from this Tag, so it must be set before the
        ' reload at the end of this method.
        grpRamkaFiltra.Tag = Jaki

        ' Resets every button to its plain arrow (image 0 for ascending, image 1 for descending)
        ' before the chosen one is highlighted.
        cmdSortDataSporzadzeniaRosnaco.Image = imgSortLista.Images(0)
        cmdSortDataSporzadzeniaMalejaco.Image = imgSortLista.Images(1)
        cmdSortSumaOfertyRosnaco.Image = imgSortLista.Images(0)
        cmdSortSumaOfertyMalejaco.Image = imgSortLista.Images(1)
        cmdSortSumaZyskuRosnaco.Image = imgSortLista.Images(0)
        cmdSortSumaZyskuMalejaco.Image = imgSortLista.Images(1)
        cmdSortDataAlarmuRosnaco.Image = imgSortLista.Images(0)
        cmdSortDataAlarmuMalejaco.Image = imgSortLista.Images(1)
        cmdSortPrawdopodobienstwoRosnaco.Image = imgSortLista.Images(0)
        cmdSortPrawdopodobienstwoMalejaco.Image = imgSortLista.Images(1)

        Dim BarwaStrzalki As Image
        ' The string is converted to a number, and the code is even when halving leaves no
        ' fraction: "5" gives 2.5 against Int 2, so it is odd and takes image 3, while "6" gives 3
        ' = 3 and takes image 2.
        If Jaki / 2 = Int(Jaki / 2) Then
            BarwaStrzalki = imgSortLista.Images(2)
        Else
            BarwaStrzalki = imgSortLista.Images(3)
        End If

        ' Only the button whose code matches gets the coloured arrow; a code outside 1 to 10
        ' leaves every button plain.
        Select Case Jaki
            Case 2
                cmdSortDataSporzadzeniaRosnaco.Image = BarwaStrzalki
            Case 1
                cmdSortDataSporzadzeniaMalejaco.Image = BarwaStrzalki
            Case 4
                cmdSortSumaOfertyRosnaco.Image = BarwaStrzalki
            Case 3
                cmdSortSumaOfertyMalejaco.Image = BarwaStrzalki
            Case 6
                cmdSortSumaZyskuRosnaco.Image = BarwaStrzalki
            Case 5
                cmdSortSumaZyskuMalejaco.Image = BarwaStrzalki
            Case 8
                cmdSortDataAlarmuRosnaco.Image = BarwaStrzalki
            Case 7
                cmdSortDataAlarmuMalejaco.Image = BarwaStrzalki
            Case 10
                cmdSortPrawdopodobienstwoRosnaco.Image = BarwaStrzalki
            Case 9
                cmdSortPrawdopodobienstwoMalejaco.Image = BarwaStrzalki
        End Select

        WczytajSpis()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole offer list from oferty_spis, then selects the first row and refreshes the
    ''' preview, or clears the preview when no row matched.
    ''' </summary>
    Private Sub WczytajSpis()
        Dim es, l, SQL As String
        ' "WHERE 1=1" lets each later condition start with AND whether or not the search part is
        ' added.
        SQL = "SELECT * FROM oferty_spis WHERE 1=1 "
        Dim it As ListViewItem, SR As Byte

        ' Search applies only from three trimmed characters on; the text is wrapped in %
        ' wildcards, its single quotes are doubled so it stays inside the LIKE literal, and it is
        ' matched against five contact columns.
        If Len(Trim(txtSzukaj.Text)) > 2 Then
            es = "%" & Trim(txtSzukaj.Text).Replace("'", "''") & "%"
            l = "LIKE '" & es & "'"
            SQL &= "AND (imie " & l & " OR nazwisko " & l & " OR email " & l & " OR telefon " & l & " OR firma " & l & ")"
        End If

        ' Status conditions are ORed inside "(1=0 ...)": with Biezace and Odmowa ticked the clause
        ' is "AND (1=0 OR status=0 OR status=4)", and with no box ticked it matches no row.
        If chkFiltrAll.Checked = False Then
            SQL &= " AND (1=0 "
            If chkFiltrBiezace.Checked = True Then SQL &= " OR status=0"
            If chkFiltrZamowione.Checked = True Then SQL &= " OR status=1"
            If chkFiltrZrealizowane.Checked = True Then SQL &= " OR status=2"
            If chkFiltrZrealizowanaInna.Checked = True Then SQL &= " OR status=3"
            If chkFiltrOdmowa.Checked = True Then SQL &= " OR status=4"
            SQL &= ")"
        End If

        ' A Tag outside 1 to 10 adds no ORDER BY, leaving the row order to the database.
        Select Case grpRamkaFiltra.Tag
            Case 1
                SQL &= " ORDER BY data_sporzadzenia DESC"
            Case 2
                SQL &= " ORDER BY data_sporzadzenia ASC"
            Case 3
                SQL &= " ORDER BY porabacie DESC"
            Case 4
                SQL &= " ORDER BY porabacie ASC"
            Case 5
                SQL &= " ORDER BY (porabacie-zakup) DESC"
            Case 6
                SQL &= " ORDER BY (porabacie-zakup) ASC"
            Case 7
                SQL &= " ORDER BY data_alarmu DESC"
            Case 8
                SQL &= " ORDER BY data_alarmu ASC"
            Case 9
                SQL &= " ORDER BY prawdopodobienstwo DESC"
            Case 10
                SQL &= " ORDER BY prawdopodobienstwo ASC"
        End Select

        Dziennik(SQL)

        ' The finished query is kept in PublicznySQLSpisOfert, so the exact filtered and sorted
        ' query remains available after this method returns.
        PublicznySQLSpisOfert = SQL

        ' OtworzRS fills the shared RS recordset; this loop consumes and closes it before the
        ' preview opens its own.
        OtworzRS(SQL)
        SR = 0
        lvwSpis.Items.Clear()
        Do While RS.EOF = False
            it = lvwSpis.Items.Add(RS.Fields("numer").Value.ToString)

            ' Profit is the discounted value minus the purchase value, both read through valPR,
            ' e.g. 1200 - 900 gives 300.
            Dim PorabacieLiczba, ZakupLiczba, ZyskLiczba As Double
            PorabacieLiczba = valPR(RS.Fields("porabacie").Value)
            ZakupLiczba = valPR(RS.Fields("zakup").Value)
            ZyskLiczba = PorabacieLiczba - ZakupLiczba

            it.SubItems.Add(Format(RS.Fields("data_sporzadzenia").Value, "dd-MM-yyy"))
            it.SubItems.Add(TekstCzyPusty(RS.Fields("firma").Value.ToString) & TekstCzyPusty(RS.Fields("imie").Value.ToString) & TekstCzyPusty(RS.Fields("nazwisko").Value.ToString))
            it.SubItems.Add(RS.Fields("email").Value.ToString)
            it.SubItems.Add(RS.Fields("telefon").Value.ToString)
            it.SubItems.Add(Formatuj(PorabacieLiczba))
            it.SubItems.Add(Formatuj(ZakupLiczba))
            it.SubItems.Add(Formatuj(ZyskLiczba))
            ' The offer number stored in Tag is the value UsunOferte puts into its DELETE
            ' statements.
            it.Tag = RS.Fields("numer").Value.ToString

            ' The alarm column shows a date only when the alarm flag is "1"; otherwise it shows
            ' "brak".
            If RS.Fields("alarm").Value.ToString = "1" Then
                it.SubItems.Add(Format(RS.Fields("data_alarmu").Value, "dd-MM-yyy"))
            Else
                it.SubItems.Add("brak")
            End If

            it.SubItems.Add(RS.Fields("prawdopodobienstwo").Value.ToString)

            ' Rows alternate colours by counter parity: the first, third and later odd rows take
            ' KolorListy1, and even rows take KolorListy2.
            SR += 1
            If SR / 2 = Int(SR / 2) Then
                it.BackColor = Ustawienia.KolorListy2
            Else
                it.BackColor = Ustawienia.KolorListy1
            End If

            ' The status number, the same 0 to 4 used by the filter boxes, doubles as the icon
            ' index in imgLista.
            it.ImageIndex = Val(RS.Fields("status").Value.ToString)

            RS.MoveNext()
        Loop
        RS.Close()
        RS = Nothing

        ' Selecting the first row also raises SelectedIndexChanged, which loads the preview.
        If lvwSpis.Items.Count > 0 Then lvwSpis.Items(0).Selected = True

        ' With an empty list the preview is cleared, so it never shows an offer that is no longer
        ' listed.
        If lvwSpis.SelectedItems.Count = 0 Then
            lvwKrotkiPodglad.Items.Clear()
        Else
            PublicznyNumerOferty = Val(lvwSpis.SelectedItems(0).Text)
            WczytajPodglad()
        End If


    End Sub

    Private Sub cmdZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        ZamknijProgram()
    End Sub

    ''' <summary>
    ''' Saves both sort settings to the local setup table, then opens the MySQL connection to stamp
    ''' the stop time on this session's log row, matched by user number and the PublicznyZeton token
    ''' set in SciagnijCenyBaner.
    ''' </summary>
    Private Sub ZamknijProgram()
        Dim SQL As String
        SQL = "UPDATE setup SET sortowanie_ofert=" & Ustawienia.SortowanieOfert & ",sortowanie_towarow=" & Ustawienia.SortowanieTowarow
        WykonajSQL(SQL)

        PolaczzBazaMySQL(1)

        SQL = "UPDATE logi SET stop=NOW() WHERE user=" & DaneFirmy.NumerPelveRex & " AND zeton=" & PublicznyZeton
        WykonajSQLMySQL(SQL)

        ZamknijBazaMySQL()
        ' Both database connections are closed before the form itself.
        ZamknijBazaMDB()

        Close()
    End Sub

    ''' <summary>
    ''' Reads the shop_settings table into a DataSet through OtworzRSmySQL.
    ''' </summary>
    Private Sub PobierzWersjeDanych()
        Dim SQL As String, DS As DataSet
        SQL = "SELECT * FROM shop_settings"
        DS = OtworzRSmySQL(SQL)
    End Sub

    ''' <summary>
    ''' Appends one line to the rtb log box, which receives most of the form's SQL and banner
    ''' download errors.
    ''' </summary>
    Private Sub Dziennik(ByVal Tekst As String)
        rtb.Text = rtb.Text & Tekst & vbNewLine
    End Sub

    Private Sub cmdUaktualnijTowary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUaktualnijTowary.Click
        ' PublicznyCoUaktualniac selects what frmUaktualnianie updates: 1 here, 2 for categories
        ' and 3 for photos.
        PublicznyCoUaktualniac = 1
        frmUaktualnianie.ShowDialog()
        ' The label is reread from Ustawienia once the modal dialog returns.
        lblAktualnoscTowarow.Text = Ustawienia.DataAktualizacjiTowarow
    End Sub

    Private Sub cmdUaktualnijKategorie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUaktualnijKategorie.Click
        PublicznyCoUaktualniac = 2
        frmUaktualnianie.ShowDialog()
        lblAktualnoscKategorie.Text = Ustawienia.DataAktualizacjiKategorii
    End Sub

    Private Sub cmdPrzegladTowarow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrzegladTowarow.Click
        frmTowary.ShowDialog()
    End Sub

    Private Sub cmdNowaOferta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNowaOferta.Click
        'zeruje aktywny status oferty, dla zapowiedzi nowej oferty
        PublicznyNumerOferty = 0
        ' Dispose drops the default instance so the next ShowDialog builds a fresh form; the list
        ' is then reloaded to include the new offer.
        frmOferta.ShowDialog()
        frmOferta.Dispose()
        WczytajSpis()
    End Sub

    Private Sub cmdEdycjaOferty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdycjaOferty.Click
        EdytujOferte()
    End Sub

    ''' <summary>
    ''' Opens the selected offer in frmOferta and reloads the list, then reselects the row position
    ''' it had, which can now hold a different offer if the sort or filter moved it.
    ''' </summary>
    Private Sub EdytujOferte()
        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub

        PublicznyNumerOferty = Val(lvwSpis.SelectedItems(0).Text)
        Dim ind As Integer
        ' The position is saved because WczytajSpis clears the list and selects row 0.
        ind = lvwSpis.SelectedItems(0).Index
        frmOferta.ShowDialog()
        frmOferta.Dispose()
        WczytajSpis()

        ' A new status may hide the offer under the filters, so the list can be shorter now.
        If lvwSpis.SelectedItems.Count = 0 Or ind >= lvwSpis.Items.Count Then Exit Sub
        lvwSpis.Items(ind).Selected = True

    End Sub

    Private Sub lvwSpis_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSpis.DoubleClick
        EdytujOferte()
    End Sub

    Private Sub cmdUstawienia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUstawienia.Click
        frmSetup.ShowDialog()
        frmSetup.Dispose()
        WczytajSpis()
    End Sub

    ''' <summary>
    ''' Late-bound, so sender must expose name and backcolor; the focus change is logged and the box
    ''' recoloured with KolorGot, or with KolorLost below.
    ''' </summary>
    Private Sub txtSzukaj_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dziennik("got " & sender.name)
        sender.backcolor = KolorGot
    End Sub

    Private Sub txtSzukaj_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dziennik("lost " & sender.name)
        sender.backcolor = KolorLost
    End Sub

    Private Sub cmdUaktualnijZdjecia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUaktualnijZdjecia.Click
        PublicznyCoUaktualniac = 3
        frmUaktualnianie.ShowDialog()
        lblAktualnoscZdjecia.Text = Ustawienia.DataAktualizacjiZdjec
    End Sub

    Private Sub txtSzukaj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSzukaj.TextChanged
        ' The hint label appears only for one or two characters, the lengths that WczytajSpis does
        ' not search on; the list reloads on every keystroke.
        If Len(txtSzukaj.Text) = 0 Then
            lblInfoOWyszukiwaniu.Visible = False
        ElseIf Len(txtSzukaj.Text) < 3 Then
            lblInfoOWyszukiwaniu.Visible = True
        Else
            lblInfoOWyszukiwaniu.Visible = False
        End If
        WczytajSpis()
    End Sub

    Private Sub lvwSpis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwSpis.KeyDown
        If e.KeyCode = Keys.Delete Then UsunOferte()
    End Sub

    Private Sub UsunOferte()
        'usuwa oferte
        'najpier delatycznie z oferty detale wszystkie przedmioty
        'potem rekord w spisie
        Dim SQL As String

        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub

        If MsgBox("Czy na pewno chcesz usunąc bezpowrotnie tą oferte ?", vbYesNo, "Potwierdzenie") = vbNo Then Exit Sub

        ' Detail rows are removed first and the header row second, both keyed on the offer number
        ' held in the row's Tag.
        SQL = "DELETE FROM oferty_detale WHERE numer=" & lvwSpis.SelectedItems(0).Tag
        Dziennik(SQL)
        WykonajSQL(SQL)

        SQL = "DELETE FROM oferty_spis WHERE numer=" & lvwSpis.SelectedItems(0).Tag
        Dziennik(SQL)
        WykonajSQL(SQL)

        WczytajSpis()
    End Sub

    Private Sub cmdKasujOferte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKasujOferte.Click
        UsunOferte()
    End Sub

    ''' <summary>
    ''' Scales the columns by the ratios saved in Load, e.g. 0.25 at a list width of 1000 gives 250
    ''' pixels, and sets the list height to the form height minus 406.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Tag stays unset until Load has stored the ratios, and VB compares an unset string as
        ' equal to "", so early resize events return here.
        If lvwSpis.Tag = "" Then Exit Sub

        'poszerza kolumny proporcjonalnie do szerokosci listy
        For i As Byte = 0 To lvwSpis.Columns.Count - 1
            lvwSpis.Columns(i).Width = Int(SzerokosciKolumn(i) * lvwSpis.Width)
        Next

        lvwSpis.Height = Me.Height - 406
    End Sub

    ''' <summary>
    ''' Copies the selected offer's header and items under a new number and today's date.
    ''' </summary>
    Private Sub cmdKlonujOferte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKlonujOferte.Click
        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub

        PublicznyNumerOferty = Val(lvwSpis.SelectedItems(0).Text)
        Dim NumerSklonowanejOferty As Integer
        Dim SQL As String
        Dim RecordSpis(50)
        Dim RecordDetale(5)

        ' Disabled for the whole copy so a second click cannot start another clone.
        cmdKlonujOferte.Enabled = False

        SQL = "SELECT * FROM oferty_spis WHERE numer=" & TrimStr(PublicznyNumerOferty)
        Dziennik(SQL)
        OtworzRS(SQL)


        ' Text fields get their single quotes doubled for the INSERT literals below; only indexes
        ' 1 to 11 are filled.
        RecordSpis(1) = RS.Fields("firma").Value.ToString.Replace("'", "''")
        RecordSpis(2) = RS.Fields("imie").Value.ToString.Replace("'", "''")
        RecordSpis(3) = RS.Fields("nazwisko").Value.ToString.Replace("'", "''")
        RecordSpis(4) = RS.Fields("email").Value.ToString.Replace("'", "''")
        RecordSpis(5) = RS.Fields("telefon").Value.ToString.Replace("'", "''")
        RecordSpis(6) = RS.Fields("uwagi").Value.ToString.Replace("'", "''")
        RecordSpis(7) = RS.Fields("alarm").Value.ToString
        ' A missing alarm date becomes the SQL Null literal, otherwise a #MM/dd/yyyy# date
        ' literal.
        RecordSpis(8) = If(IsDBNull(RS.Fields("data_alarmu").Value), "Null", "#" & Format(RS.Fields("data_alarmu").Value, "MM\/dd\/yyyy") & "#")
        RecordSpis(9) = NaKropke(RS.Fields("wartosc").Value.ToString) 'zapis oferty przed rabatem
        RecordSpis(10) = NaKropke(RS.Fields("porabacie").Value.ToString) 'zapis oferty po rabacie 
        RecordSpis(11) = NaKropke(RS.Fields("zakup").Value.ToString) 'zapis wartosc zakupu towaru

        'Zwiekasz licznik ofert
        SQL = "SELECT * FROM setup"
        Dziennik(SQL)
        OtworzRS(SQL)
        ' The new number is the stored last number plus one, e.g. 41 becomes 42, and it is written
        ' back to setup before the insert uses it.
        NumerSklonowanejOferty = Val(RS.Fields("ostatnia_oferta").Value) + 1
        SQL = "UPDATE setup SET ostatnia_oferta=" & TrimStr(NumerSklonowanejOferty)
        WykonajSQL(SQL)

        Dim DbData As String

        ' Today's date in the same # literal form as the alarm date.
        DbData = Format(Now, "MM\/dd\/yyyy")

        SQL = "INSERT INTO oferty_spis (data_sporzadzenia,numer,firma,imie,nazwisko,email,telefon,uwagi,alarm,data_alarmu,wartosc,porabacie,zakup) VALUES " & " (#" & DbData & "#," & TrimStr(NumerSklonowanejOferty) & ",'" & RecordSpis(1) & "','" & RecordSpis(2) & "','" & RecordSpis(3) & "','" & RecordSpis(4) & "','" & RecordSpis(5) & "','" & RecordSpis(6) & "'," & RecordSpis(7) & "," & RecordSpis(8) & "," & RecordSpis(9) & "," & RecordSpis(10) & "," & RecordSpis(11) & ")"

        Dziennik(SQL)
        WykonajSQL(SQL)


        ' Each item row of the source offer is inserted again under the new number, with prices
        ' passed through NaKropke like the header amounts.
        SQL = "SELECT * FROM oferty_detale WHERE numer=" & TrimStr(PublicznyNumerOferty)
        OtworzRS(SQL)
        Do While RS.EOF = False
            RecordDetale(1) = RS.Fields("towar").Value.ToString
            RecordDetale(2) = RS.Fields("ilosc").Value.ToString
            RecordDetale(3) = NaKropke(RS.Fields("cenazakupu").Value.ToString)
            RecordDetale(4) = NaKropke(RS.Fields("cenasprzedazy").Value.ToString)
            SQL = "INSERT INTO oferty_detale (numer,towar,ilosc,cenazakupu,cenasprzedazy) VALUES (" & NumerSklonowanejOferty & "," & RecordDetale(1) & "," & RecordDetale(2) & "," & RecordDetale(3) & "," & RecordDetale(4) & ")"
            WykonajSQL(SQL)

            RS.MoveNext()
        Loop
        RS.Close()
        RS = Nothing

        WczytajSpis()
        cmdKlonujOferte.Enabled = True
        MsgBox("Oferta została sklonowana i otrzymała numer " & TrimStr(NumerSklonowanejOferty), MsgBoxStyle.OkOnly)
    End Sub

    ''' <summary>
    ''' The event also fires while the old selection is being cleared, when nothing is selected;
    ''' that case is skipped so the preview changes only once the new row is selected.
    ''' </summary>
    Private Sub lvwSpis_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwSpis.SelectedIndexChanged
        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub
        PublicznyNumerOferty = Val(lvwSpis.SelectedItems(0).Text)
        WczytajPodglad()
    End Sub

    ''' <summary>
    ''' Fills lvwKrotkiPodglad with the items of offer PublicznyNumerOferty, joined with towary for
    ''' symbol and name, then puts the offer's remarks into lblUwagiDoOferty.
    ''' </summary>
    Private Sub WczytajPodglad()
        'wczytuje produkty z danej oferty
        lvwKrotkiPodglad.Items.Clear()
        Dim SQL As String, ile As Double, cena As Double, nrw As Integer
        Dim ListItem As ListViewItem, IlePoz As Double

        SQL = "SELECT oferty_detale.*,towary.symbol AS towsymbol,towary.nazwa as townazwa FROM oferty_detale,towary WHERE towary.idtowaru=oferty_detale.towar AND oferty_detale.numer=" & TrimStr(PublicznyNumerOferty)

        OtworzRS(SQL)
        nrw = 0
        Do While RS.EOF = False
            cena = Val(RS.Fields("cenasprzedazy").Value)
            ile = Val(RS.Fields("ilosc").Value)

            ListItem = lvwKrotkiPodglad.Items.Add(RS.Fields("towsymbol").Value.ToString)
            ListItem.SubItems.Add(RS.Fields("townazwa").Value.ToString)
            ListItem.SubItems.Add(RS.Fields("ilosc").Value.ToString)
            ListItem.SubItems.Add(Formatuj(RS.Fields("cenasprzedazy").Value.ToString))

            ' Line total is price times quantity, e.g. 12.5 x 4 gives 50.
            IlePoz = cena * ile

            ListItem.SubItems.Add(Formatuj(IlePoz))

            nrw += 1
            If nrw / 2 = Int(nrw / 2) Then
                ListItem.BackColor = Ustawienia.KolorListy2
            Else
                ListItem.BackColor = Ustawienia.KolorListy1
            End If

            RS.MoveNext()

        Loop
        RS.Close()
        RS = Nothing

        'uwagi do oferty
        SQL = "SELECT * FROM oferty_spis WHERE numer=" & TrimStr(PublicznyNumerOferty)
        ' A second query on oferty_spis supplies the remarks for the same offer number.
        OtworzRS(SQL)
        lblUwagiDoOferty.Text = RS.Fields("uwagi").Value.ToString
        RS.Close()
        RS = Nothing

    End Sub

    Private Sub cmdMailing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMailing.Click
        frmMailing.ShowDialog()
        ' Setting the default instance to Nothing makes the next access create a new form.
        frmMailing = Nothing
    End Sub

    Private Sub cmdRaport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRaport.Click
        ' Sets mode 1 for frmPrzegladarka before opening it.
        PublicznaAkcjaPrzegladarka = 1
        frmPrzegladarka.ShowDialog()
        frmPrzegladarka = Nothing
    End Sub

    ''' <summary>
    ''' Copies the All state to the five status boxes; All is focused first so their shared handler
    ''' sees it focused and does not recompute All while the boxes change one by one, and each
    ''' change still reloads the list.
    ''' </summary>
    Private Sub chkFiltrAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltrAll.CheckedChanged
        chkFiltrAll.Focus()
        chkFiltrBiezace.Checked = chkFiltrAll.Checked
        chkFiltrOdmowa.Checked = chkFiltrAll.Checked
        chkFiltrZamowione.Checked = chkFiltrAll.Checked
        chkFiltrZrealizowanaInna.Checked = chkFiltrAll.Checked
        chkFiltrZrealizowane.Checked = chkFiltrAll.Checked
    End Sub

    ''' <summary>
    ''' When the user changes one box, All is ticked only if all five are ticked; the list then
    ''' reloads with the new filter.
    ''' </summary>
    Private Sub chkFiltrBiezace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiltrBiezace.CheckedChanged, chkFiltrZamowione.CheckedChanged, chkFiltrZrealizowane.CheckedChanged, chkFiltrZrealizowanaInna.CheckedChanged, chkFiltrOdmowa.CheckedChanged
        If chkFiltrAll.Focused = False Then
            If chkFiltrBiezace.Checked = True And chkFiltrOdmowa.Checked = True And chkFiltrZamowione.Checked = True And chkFiltrZrealizowane.Checked = True And chkFiltrZrealizowanaInna.Checked = True Then
                chkFiltrAll.Checked = True
            Else
                chkFiltrAll.Checked = False
            End If
        End If

        WczytajSpis()
    End Sub

    Private Sub cmdUwagi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUwagi.Click
        frmUwagi.ShowDialog()
    End Sub

    ''' <summary>
    ''' After confirmation, sends the order through WyslijZamowienie and sets the current offer to
    ''' status 1, the status filtered by chkFiltrZamowione.
    ''' </summary>
    Private Sub cmdZamowwPelveRex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamowwPelveRex.Click
        Dim SQL As String

        If MsgBox("Czy chcesz zamówić towary z oferty ?", MsgBoxStyle.YesNo) = vbNo Then Exit Sub

        WyslijZamowienie()

        'oznacza oferte jako przetworzona na zamowienie
        SQL = "UPDATE oferty_spis SET status=1 WHERE numer=" & TrimStr(PublicznyNumerOferty)
        WykonajSQL(SQL)

        WczytajSpis()
    End Sub

    Private Sub cmdKontakt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKontakt.Click

        frmKontakt.ShowDialog()

    End Sub

    Private Sub tmrBanery_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBanery.Tick
        ' Disabled first, so the tick runs once per program start.
        tmrBanery.Enabled = False

        ' The order matters: files are downloaded first, then the banner data and server check,
        ' and only then are the picture boxes loaded from disk.
        SciagnijBanery()
        SciagnijCenyBaner()
        PokazBanery()

    End Sub

    ''' <summary>
    ''' WebClient used by SciagnijBanery; each call replaces it with a new instance.
    ''' </summary>
    Dim Down1 As System.Net.WebClient
    Private Sub SciagnijBanery()
        Dim sciezka As String
        Dim strHREF As String
        Dim Y As Byte
        Down1 = New System.Net.WebClient

        ' Two banners, numbered 1 and 2, each saved as <n>.jpg in PublicznyKatalogBanerow; a
        ' failed download is logged as "Blad" and the loop moves on.
        For Y = 1 To 2
            strHREF = "http://www.serwer-ofert.example/oferciarz/banery/" & TrimStr(Y) & ".jpg"
            sciezka = PublicznyKatalogBanerow & TrimStr(Y) & ".jpg"
            Try
                Down1.DownloadFile(New Uri(strHREF), sciezka)
            Catch
                Dziennik("Blad")
            End Try

        Next Y
    End Sub

    ''' <summary>
    ''' Checks the server connection, counts runs without it, loads the banner data and opens this
    ''' session's log row.
    ''' </summary>
    Private Sub SciagnijCenyBaner()
        Dim DS As DataSet
        Dim sUri, sql, SrAutoryzacja As String

        Try

            If PolaczzBazaMySQL(0) = False Then
                'program nie moze nawiazac polaczenia z serwerem, aktualizacja z serwera nie jest mozliwa
                sql = "UPDATE setup SET offline=offline+1 WHERE offline<>-1"
                ' Offline: the counter rises unless it holds -1, which marks a block; -1 closes
                ' the program, and so does a count above 20, e.g. after 20 offline runs the 21st
                ' raises it to 21 and closes.
                WykonajSQL(sql)

                sql = "SELECT offline FROM setup"
                OtworzRS(sql)

                If Val(RS.Fields("offline").Value) = -1 Then
                    MsgBox("Program został zablokowany, proszę skontaktować sie z Doradcą PelveRex.pl")
                    ZamknijProgram()
                End If

                'dopuszczalny brak laczenia z serwerem to 20 uruchomien programu
                If Val(RS.Fields("offline").Value) > 20 Then
                    MsgBox("Program należy regularnie włączać w trybie ONLINE, by zachować aktualność baz danych !" & vbNewLine & "Podlacz komputer do internetu i włącz program ponownie.")
                    ZamknijProgram()
                End If

                ' An offline run skips the banner data and the log row.
                Exit Sub
            End If

            ' Sends the company number and password from DaneFirmy; a reply of "ok" or "blad"
            ' resets offline to 0, and any other reply sets -1, which this method acts on only in
            ' the offline branch above.
            sUri = "http://www.serwer-ofert.example/autoryzacja.php?id=" & DaneFirmy.NumerPelveRex & "&pass=" & DaneFirmy.HasloDoPelveRexPL
            SrAutoryzacja = OdczytajInternet(sUri)

            If SrAutoryzacja = "ok" Or SrAutoryzacja = "blad" Then
                sql = "UPDATE setup SET offline=0"
            Else
                sql = "UPDATE setup SET offline=-1"
            End If

            WykonajSQL(sql)

            ' The first row of shop_baner fills Baner; an empty table raises inside the Try and
            ' lands in the Catch.
            DS = OtworzRSmySQL("SELECT * FROM shop_baner")
            Baner.Towar = DS.Tables(0).Rows(0).Item("towar")
            Baner.Cena = DS.Tables(0).Rows(0).Item("cena")
            Baner.Symbol = DS.Tables(0).Rows(0).Item("symbol")
            Baner.Uwagi = DS.Tables(0).Rows(0).Item("uwagi")

            ZamknijBazaMySQL()

            If PolaczzBazaMySQL(1) = True Then
                ' The token is built from the time, e.g. 14:03:07.250 gives 140307250, and
                ' ZamknijProgram uses it to find this log row.
                PublicznyZeton = Format(Now, "HHmmssfff")

                sql = "INSERT INTO logi (user,data,zdjecia,karty,towary,oferty,zeton) VALUES (" & DaneFirmy.NumerPelveRex & ",now()," & DaneFirmy.Zdjecia & "," & DaneFirmy.Karty & "," & DaneFirmy.Towary & "," & DaneFirmy.Oferty & "," & PublicznyZeton & ")"
                WykonajSQLMySQL(sql)
                ZamknijBazaMySQL()
            End If
        Catch
            ' Any failure in the block resets Baner to 0 and empty strings.
            Baner.Towar = 0
            Baner.Cena = 0
            Baner.Symbol = ""
            Baner.Uwagi = ""
        End Try


    End Sub

    ''' <summary>
    ''' Each box is hidden first and shown only when Dir finds its file and Load succeeds, so a
    ''' missing or unreadable image leaves it hidden.
    ''' </summary>
    Private Sub PokazBanery()
        Dim Ob As PictureBox, sciezka As String, SrObrazkaID As Integer
        For SrObrazkaID = 1 To 2
            sciezka = PublicznyKatalogBanerow & TrimStr(SrObrazkaID) & ".jpg"

            If SrObrazkaID = 1 Then
                Ob = picBaner1
            Else
                Ob = picBaner2
            End If

            Ob.Visible = False

            If Len(Dir(sciezka)) > 0 Then
                Try
                    Ob.Load(sciezka)
                    Ob.Visible = True
                Catch
                    Ob.Visible = False
                End Try

            End If

        Next
    End Sub

    Private Sub picBaner2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picBaner2.Click
        ' Sets the Baner flag before opening frmTowary.
        Baner.PokazWSpisie = True
        frmTowary.ShowDialog()
    End Sub

    Private Sub tmrOnline_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOnline.Tick
        ' Once online the timer stops, with PublicznyOnline set to 1 and a green label; otherwise
        ' it is set to 0, the label turns red and the check repeats every 10000 ms (10 s).
        If CzyJestOnline() = True Then
            tmrOnline.Enabled = False 'wylacza sprawdzanie 
            PublicznyOnline = 1
            lblVersion.BackColor = Color.Green
        Else
            tmrOnline.Interval = 10000
            PublicznyOnline = 0
            lblVersion.BackColor = Color.Red
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Shows the OS version string and platform name.
        MsgBox(Environment.OSVersion.ToString & vbNewLine & Environment.OSVersion.Platform.ToString & vbNewLine)
    End Sub

End Class
