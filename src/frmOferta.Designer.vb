Partial Class frmOferta
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to zmodyzikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOferta))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvwSpis = New System.Windows.Forms.ListView()
        Me.colSymbol = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colId = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colNazwa = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colIlosc = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZakup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSprzedaz = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZysk = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colWartoscZakup = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colWartoscSprzedazy = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colWartoscZysku = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colMarza = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdDodajTowar = New System.Windows.Forms.Button()
        Me.cmdUsunTowar = New System.Windows.Forms.Button()
        Me.grpDaneOferty = New System.Windows.Forms.GroupBox()
        Me.dtpData = New System.Windows.Forms.DateTimePicker()
        Me.chkAlarm = New System.Windows.Forms.CheckBox()
        Me.txtUwagi = New System.Windows.Forms.TextBox()
        Me.lblDataUtworzenia = New System.Windows.Forms.Label()
        Me.lblNumerOferty = New System.Windows.Forms.Label()
        Me.cmdWydruk = New System.Windows.Forms.Button()
        Me.cmdPodgląd = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grpDaneKlienta = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTelefon = New System.Windows.Forms.MaskedTextBox()
        Me.lblBlad = New System.Windows.Forms.Label()
        Me.txtNazwisko = New System.Windows.Forms.TextBox()
        Me.txtImie = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdZamknijZapisz = New System.Windows.Forms.Button()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.cmdWyslijMail = New System.Windows.Forms.Button()
        Me.cmdWyslijSMS = New System.Windows.Forms.Button()
        Me.grpEdycjaJednejPozycji = New System.Windows.Forms.GroupBox()
        Me.txtCenaBrutto = New System.Windows.Forms.TextBox()
        Me.nmrIlosc = New System.Windows.Forms.NumericUpDown()
        Me.txtCenaNetto = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblSymbol = New System.Windows.Forms.Label()
        Me.lblBrutto = New System.Windows.Forms.Label()
        Me.lblNetto = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grpSumaOferty = New System.Windows.Forms.GroupBox()
        Me.lblProcentRabatu = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblOpisRabatu = New System.Windows.Forms.Label()
        Me.txtRabatNew = New System.Windows.Forms.TextBox()
        Me.cmdRabatKwotowy = New System.Windows.Forms.Button()
        Me.cmdRabatProcentowy = New System.Windows.Forms.Button()
        Me.cmdRabatWgSumyCalosci = New System.Windows.Forms.Button()
        Me.cmdBezRabatu = New System.Windows.Forms.Button()
        Me.lblSprzedazBruttoPoRabacie = New System.Windows.Forms.Label()
        Me.lblSprzedazNettoPoRabacie = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblRabatBrutto = New System.Windows.Forms.Label()
        Me.lblZyskPoRabacieBrutto = New System.Windows.Forms.Label()
        Me.lblZyskPoRabacieNetto = New System.Windows.Forms.Label()
        Me.lblRabatNetto = New System.Windows.Forms.Label()
        Me.lblZyskBrutto = New System.Windows.Forms.Label()
        Me.lblZyskNetto = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblSprzedazBrutto = New System.Windows.Forms.Label()
        Me.lblZakupBrutto = New System.Windows.Forms.Label()
        Me.lblSprzedazNetto = New System.Windows.Forms.Label()
        Me.lblZakupNetto = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkDolaczKartyKatalogowe = New System.Windows.Forms.CheckBox()
        Me.chkKopiaDoMnie = New System.Windows.Forms.CheckBox()
        Me.lblDataOstatniegoSMS = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblIloscWyslanychSMS = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblDataOstatniegoMaila = New System.Windows.Forms.Label()
        Me.lblIleMaili = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.rtbEmail = New System.Windows.Forms.RichTextBox()
        Me.VisualStyler1 = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        Me.grpStatusy = New System.Windows.Forms.GroupBox()
        Me.cmdStatusOdmowa = New System.Windows.Forms.Button()
        Me.cmdStatusZrealizowanaInna = New System.Windows.Forms.Button()
        Me.cmdStatusZrealizowane = New System.Windows.Forms.Button()
        Me.cmdStatusZamowionewXR = New System.Windows.Forms.Button()
        Me.cmdStatusBiezacy = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblProcent = New System.Windows.Forms.Label()
        Me.trkPrawdopodobienstwo = New System.Windows.Forms.TrackBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdWyzej = New System.Windows.Forms.Button()
        Me.cmdNizej = New System.Windows.Forms.Button()
        Me.tmrZaciagnijPlik = New System.Windows.Forms.Timer(Me.components)
        Me.grpDaneOferty.SuspendLayout()
        Me.grpDaneKlienta.SuspendLayout()
        Me.grpEdycjaJednejPozycji.SuspendLayout()
        CType(Me.nmrIlosc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSumaOferty.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStatusy.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.trkPrawdopodobienstwo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Towary w ofercie:"
        '
        'lvwSpis
        '
        Me.lvwSpis.AccessibleName = "2"
        Me.lvwSpis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSymbol, Me.colId, Me.colNazwa, Me.colIlosc, Me.colZakup, Me.colSprzedaz, Me.colZysk, Me.colWartoscZakup, Me.colWartoscSprzedazy, Me.colWartoscZysku, Me.colMarza})
        Me.lvwSpis.FullRowSelect = True
        Me.lvwSpis.HideSelection = False
        Me.lvwSpis.Location = New System.Drawing.Point(12, 193)
        Me.lvwSpis.MultiSelect = False
        Me.lvwSpis.Name = "lvwSpis"
        Me.lvwSpis.Size = New System.Drawing.Size(914, 312)
        Me.lvwSpis.TabIndex = 48
        Me.lvwSpis.UseCompatibleStateImageBehavior = False
        Me.lvwSpis.View = System.Windows.Forms.View.Details
        '
        'colSymbol
        '
        Me.colSymbol.Text = "Symbol"
        Me.colSymbol.Width = 168
        '
        'colId
        '
        Me.colId.Text = "id"
        Me.colId.Width = 47
        '
        'colNazwa
        '
        Me.colNazwa.Text = "Nazwa oryginalna"
        Me.colNazwa.Width = 200
        '
        'colIlosc
        '
        Me.colIlosc.Text = "Ilosc"
        Me.colIlosc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colIlosc.Width = 50
        '
        'colZakup
        '
        Me.colZakup.Text = "Cena Zakupu"
        Me.colZakup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZakup.Width = 100
        '
        'colSprzedaz
        '
        Me.colSprzedaz.Text = "Cena Sprzedazy"
        Me.colSprzedaz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSprzedaz.Width = 100
        '
        'colZysk
        '
        Me.colZysk.Text = "Zysk"
        Me.colZysk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZysk.Width = 0
        '
        'colWartoscZakup
        '
        Me.colWartoscZakup.Text = "WZ"
        Me.colWartoscZakup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colWartoscZakup.Width = 0
        '
        'colWartoscSprzedazy
        '
        Me.colWartoscSprzedazy.Text = "Wartość"
        Me.colWartoscSprzedazy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colWartoscSprzedazy.Width = 83
        '
        'colWartoscZysku
        '
        Me.colWartoscZysku.Text = "Zysk"
        Me.colWartoscZysku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'colMarza
        '
        Me.colMarza.Text = "Marża"
        Me.colMarza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdDodajTowar
        '
        Me.cmdDodajTowar.Location = New System.Drawing.Point(12, 521)
        Me.cmdDodajTowar.Name = "cmdDodajTowar"
        Me.cmdDodajTowar.Size = New System.Drawing.Size(180, 79)
        Me.cmdDodajTowar.TabIndex = 49
        Me.cmdDodajTowar.Text = "Dodaj nowy towar do oferty"
        Me.cmdDodajTowar.UseVisualStyleBackColor = True
        '
        'cmdUsunTowar
        '
        Me.cmdUsunTowar.Location = New System.Drawing.Point(12, 623)
        Me.cmdUsunTowar.Name = "cmdUsunTowar"
        Me.cmdUsunTowar.Size = New System.Drawing.Size(180, 76)
        Me.cmdUsunTowar.TabIndex = 50
        Me.cmdUsunTowar.Text = "Usuń towar z oferty"
        Me.cmdUsunTowar.UseVisualStyleBackColor = True
        '
        'grpDaneOferty
        '
        Me.grpDaneOferty.Controls.Add(Me.dtpData)
        Me.grpDaneOferty.Controls.Add(Me.chkAlarm)
        Me.grpDaneOferty.Controls.Add(Me.txtUwagi)
        Me.grpDaneOferty.Controls.Add(Me.lblDataUtworzenia)
        Me.grpDaneOferty.Controls.Add(Me.lblNumerOferty)
        Me.grpDaneOferty.Controls.Add(Me.cmdWydruk)
        Me.grpDaneOferty.Controls.Add(Me.cmdPodgląd)
        Me.grpDaneOferty.Controls.Add(Me.Label7)
        Me.grpDaneOferty.Controls.Add(Me.Label3)
        Me.grpDaneOferty.Controls.Add(Me.Label2)
        Me.grpDaneOferty.Location = New System.Drawing.Point(436, 12)
        Me.grpDaneOferty.Name = "grpDaneOferty"
        Me.grpDaneOferty.Size = New System.Drawing.Size(463, 162)
        Me.grpDaneOferty.TabIndex = 51
        Me.grpDaneOferty.TabStop = False
        Me.grpDaneOferty.Text = "Dane oferty"
        '
        'dtpData
        '
        Me.dtpData.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpData.Location = New System.Drawing.Point(164, 131)
        Me.dtpData.Name = "dtpData"
        Me.dtpData.Size = New System.Drawing.Size(100, 20)
        Me.dtpData.TabIndex = 62
        '
        'chkAlarm
        '
        Me.chkAlarm.AutoSize = True
        Me.chkAlarm.Location = New System.Drawing.Point(22, 136)
        Me.chkAlarm.Name = "chkAlarm"
        Me.chkAlarm.Size = New System.Drawing.Size(97, 17)
        Me.chkAlarm.TabIndex = 61
        Me.chkAlarm.Text = "ustaw alarm na"
        Me.chkAlarm.UseVisualStyleBackColor = True
        '
        'txtUwagi
        '
        Me.txtUwagi.Location = New System.Drawing.Point(57, 60)
        Me.txtUwagi.Multiline = True
        Me.txtUwagi.Name = "txtUwagi"
        Me.txtUwagi.Size = New System.Drawing.Size(275, 65)
        Me.txtUwagi.TabIndex = 5
        '
        'lblDataUtworzenia
        '
        Me.lblDataUtworzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataUtworzenia.Location = New System.Drawing.Point(209, 24)
        Me.lblDataUtworzenia.Name = "lblDataUtworzenia"
        Me.lblDataUtworzenia.Size = New System.Drawing.Size(125, 17)
        Me.lblDataUtworzenia.TabIndex = 4
        Me.lblDataUtworzenia.Text = "data"
        Me.lblDataUtworzenia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNumerOferty
        '
        Me.lblNumerOferty.AutoSize = True
        Me.lblNumerOferty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumerOferty.Location = New System.Drawing.Point(74, 28)
        Me.lblNumerOferty.Name = "lblNumerOferty"
        Me.lblNumerOferty.Size = New System.Drawing.Size(41, 13)
        Me.lblNumerOferty.TabIndex = 3
        Me.lblNumerOferty.Text = "numer"
        '
        'cmdWydruk
        '
        Me.cmdWydruk.Location = New System.Drawing.Point(350, 98)
        Me.cmdWydruk.Name = "cmdWydruk"
        Me.cmdWydruk.Size = New System.Drawing.Size(96, 47)
        Me.cmdWydruk.TabIndex = 57
        Me.cmdWydruk.Text = "Wydrukuj ofertę"
        Me.cmdWydruk.UseVisualStyleBackColor = True
        '
        'cmdPodgląd
        '
        Me.cmdPodgląd.Location = New System.Drawing.Point(350, 19)
        Me.cmdPodgląd.Name = "cmdPodgląd"
        Me.cmdPodgląd.Size = New System.Drawing.Size(96, 44)
        Me.cmdPodgląd.TabIndex = 60
        Me.cmdPodgląd.Text = "Podgląd oferty"
        Me.cmdPodgląd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "uwagi"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(121, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "data utworzenia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "numer"
        '
        'grpDaneKlienta
        '
        Me.grpDaneKlienta.Controls.Add(Me.Label11)
        Me.grpDaneKlienta.Controls.Add(Me.txtTelefon)
        Me.grpDaneKlienta.Controls.Add(Me.lblBlad)
        Me.grpDaneKlienta.Controls.Add(Me.txtNazwisko)
        Me.grpDaneKlienta.Controls.Add(Me.txtImie)
        Me.grpDaneKlienta.Controls.Add(Me.txtEmail)
        Me.grpDaneKlienta.Controls.Add(Me.txtFirma)
        Me.grpDaneKlienta.Controls.Add(Me.Label19)
        Me.grpDaneKlienta.Controls.Add(Me.Label18)
        Me.grpDaneKlienta.Controls.Add(Me.Label6)
        Me.grpDaneKlienta.Controls.Add(Me.Label5)
        Me.grpDaneKlienta.Controls.Add(Me.Label4)
        Me.grpDaneKlienta.Location = New System.Drawing.Point(12, 12)
        Me.grpDaneKlienta.Name = "grpDaneKlienta"
        Me.grpDaneKlienta.Size = New System.Drawing.Size(417, 160)
        Me.grpDaneKlienta.TabIndex = 52
        Me.grpDaneKlienta.TabStop = False
        Me.grpDaneKlienta.Text = "Dane Klienta"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(195, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 16)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "(9 cyfr bez zera na poczatku)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelefon
        '
        Me.txtTelefon.Location = New System.Drawing.Point(107, 50)
        Me.txtTelefon.Mask = "000 000 000"
        Me.txtTelefon.Name = "txtTelefon"
        Me.txtTelefon.Size = New System.Drawing.Size(73, 20)
        Me.txtTelefon.TabIndex = 1
        '
        'lblBlad
        '
        Me.lblBlad.BackColor = System.Drawing.SystemColors.Control
        Me.lblBlad.Location = New System.Drawing.Point(369, 78)
        Me.lblBlad.Name = "lblBlad"
        Me.lblBlad.Size = New System.Drawing.Size(33, 14)
        Me.lblBlad.TabIndex = 13
        Me.lblBlad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNazwisko
        '
        Me.txtNazwisko.Location = New System.Drawing.Point(107, 129)
        Me.txtNazwisko.Name = "txtNazwisko"
        Me.txtNazwisko.Size = New System.Drawing.Size(295, 20)
        Me.txtNazwisko.TabIndex = 4
        '
        'txtImie
        '
        Me.txtImie.Location = New System.Drawing.Point(107, 102)
        Me.txtImie.Name = "txtImie"
        Me.txtImie.Size = New System.Drawing.Size(295, 20)
        Me.txtImie.TabIndex = 3
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(107, 76)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(259, 20)
        Me.txtEmail.TabIndex = 2
        '
        'txtFirma
        '
        Me.txtFirma.Location = New System.Drawing.Point(107, 25)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(295, 20)
        Me.txtFirma.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 137)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 12)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Nazwisko"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(60, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Imie"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(58, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "e-mail"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(49, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Telefon"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Firma"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdZamknijZapisz
        '
        Me.cmdZamknijZapisz.Location = New System.Drawing.Point(1161, 606)
        Me.cmdZamknijZapisz.Name = "cmdZamknijZapisz"
        Me.cmdZamknijZapisz.Size = New System.Drawing.Size(171, 76)
        Me.cmdZamknijZapisz.TabIndex = 53
        Me.cmdZamknijZapisz.Text = "Zapisz i Zamknij"
        Me.cmdZamknijZapisz.UseVisualStyleBackColor = True
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(1161, 517)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(171, 76)
        Me.cmdZamknij.TabIndex = 54
        Me.cmdZamknij.Text = "Zamknij bez zapisywania"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'cmdWyslijMail
        '
        Me.cmdWyslijMail.Location = New System.Drawing.Point(12, 47)
        Me.cmdWyslijMail.Name = "cmdWyslijMail"
        Me.cmdWyslijMail.Size = New System.Drawing.Size(212, 45)
        Me.cmdWyslijMail.TabIndex = 55
        Me.cmdWyslijMail.Text = "Wyślij ofertę mailem"
        Me.cmdWyslijMail.UseVisualStyleBackColor = True
        '
        'cmdWyslijSMS
        '
        Me.cmdWyslijSMS.Location = New System.Drawing.Point(269, 45)
        Me.cmdWyslijSMS.Name = "cmdWyslijSMS"
        Me.cmdWyslijSMS.Size = New System.Drawing.Size(129, 47)
        Me.cmdWyslijSMS.TabIndex = 56
        Me.cmdWyslijSMS.Text = "Wyślij SMS"
        Me.cmdWyslijSMS.UseVisualStyleBackColor = True
        Me.cmdWyslijSMS.Visible = False
        '
        'grpEdycjaJednejPozycji
        '
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.txtCenaBrutto)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.nmrIlosc)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.txtCenaNetto)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.Label17)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.Label12)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.lblSymbol)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.lblBrutto)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.lblNetto)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.Label10)
        Me.grpEdycjaJednejPozycji.Controls.Add(Me.Label9)
        Me.grpEdycjaJednejPozycji.Location = New System.Drawing.Point(213, 517)
        Me.grpEdycjaJednejPozycji.Name = "grpEdycjaJednejPozycji"
        Me.grpEdycjaJednejPozycji.Size = New System.Drawing.Size(274, 182)
        Me.grpEdycjaJednejPozycji.TabIndex = 61
        Me.grpEdycjaJednejPozycji.TabStop = False
        Me.grpEdycjaJednejPozycji.Text = "Edycja pozycji oferty"
        Me.grpEdycjaJednejPozycji.Visible = False
        '
        'txtCenaBrutto
        '
        Me.txtCenaBrutto.Location = New System.Drawing.Point(71, 114)
        Me.txtCenaBrutto.Name = "txtCenaBrutto"
        Me.txtCenaBrutto.Size = New System.Drawing.Size(88, 20)
        Me.txtCenaBrutto.TabIndex = 9
        '
        'nmrIlosc
        '
        Me.nmrIlosc.Location = New System.Drawing.Point(71, 56)
        Me.nmrIlosc.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nmrIlosc.Name = "nmrIlosc"
        Me.nmrIlosc.Size = New System.Drawing.Size(75, 20)
        Me.nmrIlosc.TabIndex = 8
        '
        'txtCenaNetto
        '
        Me.txtCenaNetto.Location = New System.Drawing.Point(71, 85)
        Me.txtCenaNetto.Name = "txtCenaNetto"
        Me.txtCenaNetto.Size = New System.Drawing.Size(88, 20)
        Me.txtCenaNetto.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(22, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "ilość"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "symbol"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSymbol
        '
        Me.lblSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbol.Location = New System.Drawing.Point(68, 23)
        Me.lblSymbol.Name = "lblSymbol"
        Me.lblSymbol.Size = New System.Drawing.Size(201, 18)
        Me.lblSymbol.TabIndex = 4
        Me.lblSymbol.Text = "symbol"
        '
        'lblBrutto
        '
        Me.lblBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrutto.Location = New System.Drawing.Point(71, 119)
        Me.lblBrutto.Name = "lblBrutto"
        Me.lblBrutto.Size = New System.Drawing.Size(88, 15)
        Me.lblBrutto.TabIndex = 3
        Me.lblBrutto.Text = "0,00"
        Me.lblBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNetto
        '
        Me.lblNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetto.Location = New System.Drawing.Point(71, 89)
        Me.lblNetto.Name = "lblNetto"
        Me.lblNetto.Size = New System.Drawing.Size(88, 16)
        Me.lblNetto.TabIndex = 2
        Me.lblNetto.Text = "0,00"
        Me.lblNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "brutto"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(19, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "netto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpSumaOferty
        '
        Me.grpSumaOferty.Controls.Add(Me.lblProcentRabatu)
        Me.grpSumaOferty.Controls.Add(Me.Label28)
        Me.grpSumaOferty.Controls.Add(Me.lblOpisRabatu)
        Me.grpSumaOferty.Controls.Add(Me.txtRabatNew)
        Me.grpSumaOferty.Controls.Add(Me.cmdRabatKwotowy)
        Me.grpSumaOferty.Controls.Add(Me.cmdRabatProcentowy)
        Me.grpSumaOferty.Controls.Add(Me.cmdRabatWgSumyCalosci)
        Me.grpSumaOferty.Controls.Add(Me.cmdBezRabatu)
        Me.grpSumaOferty.Controls.Add(Me.lblSprzedazBruttoPoRabacie)
        Me.grpSumaOferty.Controls.Add(Me.lblSprzedazNettoPoRabacie)
        Me.grpSumaOferty.Controls.Add(Me.Label20)
        Me.grpSumaOferty.Controls.Add(Me.lblRabatBrutto)
        Me.grpSumaOferty.Controls.Add(Me.lblZyskPoRabacieBrutto)
        Me.grpSumaOferty.Controls.Add(Me.lblZyskPoRabacieNetto)
        Me.grpSumaOferty.Controls.Add(Me.lblRabatNetto)
        Me.grpSumaOferty.Controls.Add(Me.lblZyskBrutto)
        Me.grpSumaOferty.Controls.Add(Me.lblZyskNetto)
        Me.grpSumaOferty.Controls.Add(Me.Label24)
        Me.grpSumaOferty.Controls.Add(Me.Label23)
        Me.grpSumaOferty.Controls.Add(Me.Label22)
        Me.grpSumaOferty.Controls.Add(Me.lblSprzedazBrutto)
        Me.grpSumaOferty.Controls.Add(Me.lblZakupBrutto)
        Me.grpSumaOferty.Controls.Add(Me.lblSprzedazNetto)
        Me.grpSumaOferty.Controls.Add(Me.lblZakupNetto)
        Me.grpSumaOferty.Controls.Add(Me.Label16)
        Me.grpSumaOferty.Controls.Add(Me.Label15)
        Me.grpSumaOferty.Controls.Add(Me.Label14)
        Me.grpSumaOferty.Controls.Add(Me.Label13)
        Me.grpSumaOferty.Location = New System.Drawing.Point(1000, 193)
        Me.grpSumaOferty.Name = "grpSumaOferty"
        Me.grpSumaOferty.Size = New System.Drawing.Size(332, 312)
        Me.grpSumaOferty.TabIndex = 62
        Me.grpSumaOferty.TabStop = False
        Me.grpSumaOferty.Text = "Podsumowanie oferty"
        '
        'lblProcentRabatu
        '
        Me.lblProcentRabatu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcentRabatu.Location = New System.Drawing.Point(254, 238)
        Me.lblProcentRabatu.Name = "lblProcentRabatu"
        Me.lblProcentRabatu.Size = New System.Drawing.Size(69, 27)
        Me.lblProcentRabatu.TabIndex = 39
        Me.lblProcentRabatu.Text = "0,00"
        Me.lblProcentRabatu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(7, 245)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 13)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "procent rabatu"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpisRabatu
        '
        Me.lblOpisRabatu.Location = New System.Drawing.Point(9, 184)
        Me.lblOpisRabatu.Name = "lblOpisRabatu"
        Me.lblOpisRabatu.Size = New System.Drawing.Size(169, 19)
        Me.lblOpisRabatu.TabIndex = 37
        Me.lblOpisRabatu.Text = "bez rabatu"
        '
        'txtRabatNew
        '
        Me.txtRabatNew.Location = New System.Drawing.Point(207, 184)
        Me.txtRabatNew.Name = "txtRabatNew"
        Me.txtRabatNew.Size = New System.Drawing.Size(86, 20)
        Me.txtRabatNew.TabIndex = 36
        Me.txtRabatNew.Tag = "1"
        '
        'cmdRabatKwotowy
        '
        Me.cmdRabatKwotowy.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRabatKwotowy.FlatAppearance.BorderSize = 2
        Me.cmdRabatKwotowy.Location = New System.Drawing.Point(252, 119)
        Me.cmdRabatKwotowy.Name = "cmdRabatKwotowy"
        Me.cmdRabatKwotowy.Size = New System.Drawing.Size(71, 47)
        Me.cmdRabatKwotowy.TabIndex = 35
        Me.cmdRabatKwotowy.Tag = "XC"
        Me.cmdRabatKwotowy.Text = "rabat kwotowy"
        Me.cmdRabatKwotowy.UseVisualStyleBackColor = False
        '
        'cmdRabatProcentowy
        '
        Me.cmdRabatProcentowy.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRabatProcentowy.FlatAppearance.BorderSize = 2
        Me.cmdRabatProcentowy.Location = New System.Drawing.Point(172, 119)
        Me.cmdRabatProcentowy.Name = "cmdRabatProcentowy"
        Me.cmdRabatProcentowy.Size = New System.Drawing.Size(71, 47)
        Me.cmdRabatProcentowy.TabIndex = 34
        Me.cmdRabatProcentowy.Tag = "XC"
        Me.cmdRabatProcentowy.Text = "rabat procentowy"
        Me.cmdRabatProcentowy.UseVisualStyleBackColor = False
        '
        'cmdRabatWgSumyCalosci
        '
        Me.cmdRabatWgSumyCalosci.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRabatWgSumyCalosci.FlatAppearance.BorderSize = 2
        Me.cmdRabatWgSumyCalosci.Location = New System.Drawing.Point(92, 119)
        Me.cmdRabatWgSumyCalosci.Name = "cmdRabatWgSumyCalosci"
        Me.cmdRabatWgSumyCalosci.Size = New System.Drawing.Size(71, 47)
        Me.cmdRabatWgSumyCalosci.TabIndex = 33
        Me.cmdRabatWgSumyCalosci.Tag = "XC"
        Me.cmdRabatWgSumyCalosci.Text = "całość po rabacie"
        Me.cmdRabatWgSumyCalosci.UseVisualStyleBackColor = False
        '
        'cmdBezRabatu
        '
        Me.cmdBezRabatu.BackColor = System.Drawing.Color.GreenYellow
        Me.cmdBezRabatu.FlatAppearance.BorderSize = 2
        Me.cmdBezRabatu.Location = New System.Drawing.Point(12, 119)
        Me.cmdBezRabatu.Name = "cmdBezRabatu"
        Me.cmdBezRabatu.Size = New System.Drawing.Size(71, 47)
        Me.cmdBezRabatu.TabIndex = 32
        Me.cmdBezRabatu.Tag = "XC"
        Me.cmdBezRabatu.Text = "bez rabatu"
        Me.cmdBezRabatu.UseVisualStyleBackColor = False
        '
        'lblSprzedazBruttoPoRabacie
        '
        Me.lblSprzedazBruttoPoRabacie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSprzedazBruttoPoRabacie.Location = New System.Drawing.Point(254, 257)
        Me.lblSprzedazBruttoPoRabacie.Name = "lblSprzedazBruttoPoRabacie"
        Me.lblSprzedazBruttoPoRabacie.Size = New System.Drawing.Size(69, 27)
        Me.lblSprzedazBruttoPoRabacie.TabIndex = 31
        Me.lblSprzedazBruttoPoRabacie.Text = "0,00"
        Me.lblSprzedazBruttoPoRabacie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSprzedazNettoPoRabacie
        '
        Me.lblSprzedazNettoPoRabacie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSprzedazNettoPoRabacie.Location = New System.Drawing.Point(146, 257)
        Me.lblSprzedazNettoPoRabacie.Name = "lblSprzedazNettoPoRabacie"
        Me.lblSprzedazNettoPoRabacie.Size = New System.Drawing.Size(69, 27)
        Me.lblSprzedazNettoPoRabacie.TabIndex = 30
        Me.lblSprzedazNettoPoRabacie.Text = "0,00"
        Me.lblSprzedazNettoPoRabacie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(7, 266)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 13)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "suma po rabacie"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRabatBrutto
        '
        Me.lblRabatBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRabatBrutto.Location = New System.Drawing.Point(254, 217)
        Me.lblRabatBrutto.Name = "lblRabatBrutto"
        Me.lblRabatBrutto.Size = New System.Drawing.Size(69, 27)
        Me.lblRabatBrutto.TabIndex = 24
        Me.lblRabatBrutto.Text = "0,00"
        Me.lblRabatBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZyskPoRabacieBrutto
        '
        Me.lblZyskPoRabacieBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZyskPoRabacieBrutto.Location = New System.Drawing.Point(254, 281)
        Me.lblZyskPoRabacieBrutto.Name = "lblZyskPoRabacieBrutto"
        Me.lblZyskPoRabacieBrutto.Size = New System.Drawing.Size(69, 27)
        Me.lblZyskPoRabacieBrutto.TabIndex = 23
        Me.lblZyskPoRabacieBrutto.Text = "0,00"
        Me.lblZyskPoRabacieBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZyskPoRabacieNetto
        '
        Me.lblZyskPoRabacieNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZyskPoRabacieNetto.Location = New System.Drawing.Point(146, 281)
        Me.lblZyskPoRabacieNetto.Name = "lblZyskPoRabacieNetto"
        Me.lblZyskPoRabacieNetto.Size = New System.Drawing.Size(69, 27)
        Me.lblZyskPoRabacieNetto.TabIndex = 22
        Me.lblZyskPoRabacieNetto.Text = "0,00"
        Me.lblZyskPoRabacieNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRabatNetto
        '
        Me.lblRabatNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRabatNetto.Location = New System.Drawing.Point(146, 217)
        Me.lblRabatNetto.Name = "lblRabatNetto"
        Me.lblRabatNetto.Size = New System.Drawing.Size(69, 27)
        Me.lblRabatNetto.TabIndex = 21
        Me.lblRabatNetto.Text = "0,00"
        Me.lblRabatNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZyskBrutto
        '
        Me.lblZyskBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZyskBrutto.Location = New System.Drawing.Point(256, 75)
        Me.lblZyskBrutto.Name = "lblZyskBrutto"
        Me.lblZyskBrutto.Size = New System.Drawing.Size(69, 27)
        Me.lblZyskBrutto.TabIndex = 13
        Me.lblZyskBrutto.Text = "0,00"
        Me.lblZyskBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZyskNetto
        '
        Me.lblZyskNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZyskNetto.Location = New System.Drawing.Point(146, 76)
        Me.lblZyskNetto.Name = "lblZyskNetto"
        Me.lblZyskNetto.Size = New System.Drawing.Size(69, 27)
        Me.lblZyskNetto.TabIndex = 12
        Me.lblZyskNetto.Text = "0,00"
        Me.lblZyskNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(7, 287)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "zysk po rabacie"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(7, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 13)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "zysk"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(7, 224)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "wartość rabatu"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSprzedazBrutto
        '
        Me.lblSprzedazBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSprzedazBrutto.Location = New System.Drawing.Point(256, 53)
        Me.lblSprzedazBrutto.Name = "lblSprzedazBrutto"
        Me.lblSprzedazBrutto.Size = New System.Drawing.Size(69, 27)
        Me.lblSprzedazBrutto.TabIndex = 7
        Me.lblSprzedazBrutto.Text = "0,00"
        Me.lblSprzedazBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZakupBrutto
        '
        Me.lblZakupBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZakupBrutto.Location = New System.Drawing.Point(256, 30)
        Me.lblZakupBrutto.Name = "lblZakupBrutto"
        Me.lblZakupBrutto.Size = New System.Drawing.Size(69, 27)
        Me.lblZakupBrutto.TabIndex = 6
        Me.lblZakupBrutto.Text = "0,00"
        Me.lblZakupBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSprzedazNetto
        '
        Me.lblSprzedazNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSprzedazNetto.Location = New System.Drawing.Point(146, 54)
        Me.lblSprzedazNetto.Name = "lblSprzedazNetto"
        Me.lblSprzedazNetto.Size = New System.Drawing.Size(69, 27)
        Me.lblSprzedazNetto.TabIndex = 5
        Me.lblSprzedazNetto.Text = "0,00"
        Me.lblSprzedazNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZakupNetto
        '
        Me.lblZakupNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZakupNetto.Location = New System.Drawing.Point(146, 33)
        Me.lblZakupNetto.Name = "lblZakupNetto"
        Me.lblZakupNetto.Size = New System.Drawing.Size(69, 27)
        Me.lblZakupNetto.TabIndex = 4
        Me.lblZakupNetto.Text = "0,00"
        Me.lblZakupNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(7, 60)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "sprzedajesz za"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Location = New System.Drawing.Point(7, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "kupujesz za"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(289, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "brutto"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(184, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "netto"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkDolaczKartyKatalogowe)
        Me.GroupBox1.Controls.Add(Me.chkKopiaDoMnie)
        Me.GroupBox1.Controls.Add(Me.lblDataOstatniegoSMS)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.lblIloscWyslanychSMS)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.lblDataOstatniegoMaila)
        Me.GroupBox1.Controls.Add(Me.lblIleMaili)
        Me.GroupBox1.Controls.Add(Me.cmdWyslijMail)
        Me.GroupBox1.Controls.Add(Me.cmdWyslijSMS)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Location = New System.Drawing.Point(918, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(414, 162)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Korespondencja"
        '
        'chkDolaczKartyKatalogowe
        '
        Me.chkDolaczKartyKatalogowe.AutoSize = True
        Me.chkDolaczKartyKatalogowe.Checked = True
        Me.chkDolaczKartyKatalogowe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDolaczKartyKatalogowe.Location = New System.Drawing.Point(12, 21)
        Me.chkDolaczKartyKatalogowe.Name = "chkDolaczKartyKatalogowe"
        Me.chkDolaczKartyKatalogowe.Size = New System.Drawing.Size(173, 17)
        Me.chkDolaczKartyKatalogowe.TabIndex = 58
        Me.chkDolaczKartyKatalogowe.Text = "karty katalogowe w załączniku"
        Me.chkDolaczKartyKatalogowe.UseVisualStyleBackColor = True
        '
        'chkKopiaDoMnie
        '
        Me.chkKopiaDoMnie.AutoSize = True
        Me.chkKopiaDoMnie.Location = New System.Drawing.Point(205, 21)
        Me.chkKopiaDoMnie.Name = "chkKopiaDoMnie"
        Me.chkKopiaDoMnie.Size = New System.Drawing.Size(92, 17)
        Me.chkKopiaDoMnie.TabIndex = 57
        Me.chkKopiaDoMnie.Text = "kopia do mnie"
        Me.chkKopiaDoMnie.UseVisualStyleBackColor = True
        '
        'lblDataOstatniegoSMS
        '
        Me.lblDataOstatniegoSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataOstatniegoSMS.Location = New System.Drawing.Point(254, 132)
        Me.lblDataOstatniegoSMS.Name = "lblDataOstatniegoSMS"
        Me.lblDataOstatniegoSMS.Size = New System.Drawing.Size(151, 15)
        Me.lblDataOstatniegoSMS.TabIndex = 8
        Me.lblDataOstatniegoSMS.Text = "brak"
        Me.lblDataOstatniegoSMS.Visible = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(180, 132)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 17)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = " ostatni SMS"
        Me.Label33.Visible = False
        '
        'lblIloscWyslanychSMS
        '
        Me.lblIloscWyslanychSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIloscWyslanychSMS.Location = New System.Drawing.Point(124, 132)
        Me.lblIloscWyslanychSMS.Name = "lblIloscWyslanychSMS"
        Me.lblIloscWyslanychSMS.Size = New System.Drawing.Size(41, 13)
        Me.lblIloscWyslanychSMS.TabIndex = 6
        Me.lblIloscWyslanychSMS.Text = "0"
        Me.lblIloscWyslanychSMS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblIloscWyslanychSMS.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 132)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(101, 13)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "ilosc wyslanych sms"
        Me.Label29.Visible = False
        '
        'lblDataOstatniegoMaila
        '
        Me.lblDataOstatniegoMaila.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataOstatniegoMaila.Location = New System.Drawing.Point(254, 103)
        Me.lblDataOstatniegoMaila.Name = "lblDataOstatniegoMaila"
        Me.lblDataOstatniegoMaila.Size = New System.Drawing.Size(151, 15)
        Me.lblDataOstatniegoMaila.TabIndex = 4
        Me.lblDataOstatniegoMaila.Text = "brak"
        '
        'lblIleMaili
        '
        Me.lblIleMaili.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIleMaili.Location = New System.Drawing.Point(124, 105)
        Me.lblIleMaili.Name = "lblIleMaili"
        Me.lblIleMaili.Size = New System.Drawing.Size(41, 13)
        Me.lblIleMaili.TabIndex = 3
        Me.lblIleMaili.Text = "0"
        Me.lblIleMaili.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(180, 105)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 17)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "ostatni mail"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(9, 105)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "ilosc wyslanych emaili"
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(848, 509)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(204, 184)
        Me.rtb.TabIndex = 63
        Me.rtb.Text = ""
        Me.rtb.Visible = False
        '
        'rtbEmail
        '
        Me.rtbEmail.Location = New System.Drawing.Point(1114, 524)
        Me.rtbEmail.Name = "rtbEmail"
        Me.rtbEmail.Size = New System.Drawing.Size(28, 69)
        Me.rtbEmail.TabIndex = 64
        Me.rtbEmail.Text = ""
        Me.rtbEmail.Visible = False
        '
        'VisualStyler1
        '
        Me.VisualStyler1.HostForm = Me
        Me.VisualStyler1.License = CType(resources.GetObject("VisualStyler1.License"), SkinSoft.VisualStyler.Licensing.VisualStylerLicense)
        Me.VisualStyler1.LoadVisualStyle(Nothing, "Office2010 (Silver).vssf")
        '
        'grpStatusy
        '
        Me.grpStatusy.Controls.Add(Me.cmdStatusOdmowa)
        Me.grpStatusy.Controls.Add(Me.cmdStatusZrealizowanaInna)
        Me.grpStatusy.Controls.Add(Me.cmdStatusZrealizowane)
        Me.grpStatusy.Controls.Add(Me.cmdStatusZamowionewXR)
        Me.grpStatusy.Controls.Add(Me.cmdStatusBiezacy)
        Me.grpStatusy.Location = New System.Drawing.Point(493, 521)
        Me.grpStatusy.Name = "grpStatusy"
        Me.grpStatusy.Size = New System.Drawing.Size(196, 178)
        Me.grpStatusy.TabIndex = 65
        Me.grpStatusy.TabStop = False
        Me.grpStatusy.Tag = "0"
        Me.grpStatusy.Text = "Status oferty"
        '
        'cmdStatusOdmowa
        '
        Me.cmdStatusOdmowa.AccessibleName = "4"
        Me.cmdStatusOdmowa.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusOdmowa.Image = CType(resources.GetObject("cmdStatusOdmowa.Image"), System.Drawing.Image)
        Me.cmdStatusOdmowa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatusOdmowa.Location = New System.Drawing.Point(20, 139)
        Me.cmdStatusOdmowa.Name = "cmdStatusOdmowa"
        Me.cmdStatusOdmowa.Size = New System.Drawing.Size(161, 31)
        Me.cmdStatusOdmowa.TabIndex = 89
        Me.cmdStatusOdmowa.Tag = "XC"
        Me.cmdStatusOdmowa.Text = "odmowa klienta"
        Me.cmdStatusOdmowa.UseVisualStyleBackColor = False
        '
        'cmdStatusZrealizowanaInna
        '
        Me.cmdStatusZrealizowanaInna.AccessibleName = "3"
        Me.cmdStatusZrealizowanaInna.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusZrealizowanaInna.Image = CType(resources.GetObject("cmdStatusZrealizowanaInna.Image"), System.Drawing.Image)
        Me.cmdStatusZrealizowanaInna.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatusZrealizowanaInna.Location = New System.Drawing.Point(20, 108)
        Me.cmdStatusZrealizowanaInna.Name = "cmdStatusZrealizowanaInna"
        Me.cmdStatusZrealizowanaInna.Size = New System.Drawing.Size(161, 31)
        Me.cmdStatusZrealizowanaInna.TabIndex = 88
        Me.cmdStatusZrealizowanaInna.Tag = "XC"
        Me.cmdStatusZrealizowanaInna.Text = "zrealizowana inna"
        Me.cmdStatusZrealizowanaInna.UseVisualStyleBackColor = False
        '
        'cmdStatusZrealizowane
        '
        Me.cmdStatusZrealizowane.AccessibleName = "2"
        Me.cmdStatusZrealizowane.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusZrealizowane.Image = CType(resources.GetObject("cmdStatusZrealizowane.Image"), System.Drawing.Image)
        Me.cmdStatusZrealizowane.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatusZrealizowane.Location = New System.Drawing.Point(20, 77)
        Me.cmdStatusZrealizowane.Name = "cmdStatusZrealizowane"
        Me.cmdStatusZrealizowane.Size = New System.Drawing.Size(161, 31)
        Me.cmdStatusZrealizowane.TabIndex = 87
        Me.cmdStatusZrealizowane.Tag = "XC"
        Me.cmdStatusZrealizowane.Text = " zrealizowane"
        Me.cmdStatusZrealizowane.UseVisualStyleBackColor = False
        '
        'cmdStatusZamowionewXR
        '
        Me.cmdStatusZamowionewXR.AccessibleName = "1"
        Me.cmdStatusZamowionewXR.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusZamowionewXR.Image = CType(resources.GetObject("cmdStatusZamowionewXR.Image"), System.Drawing.Image)
        Me.cmdStatusZamowionewXR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatusZamowionewXR.Location = New System.Drawing.Point(20, 46)
        Me.cmdStatusZamowionewXR.Name = "cmdStatusZamowionewXR"
        Me.cmdStatusZamowionewXR.Size = New System.Drawing.Size(161, 31)
        Me.cmdStatusZamowionewXR.TabIndex = 86
        Me.cmdStatusZamowionewXR.Tag = "XC"
        Me.cmdStatusZamowionewXR.Text = "Zamów w XRplus"
        Me.cmdStatusZamowionewXR.UseVisualStyleBackColor = False
        '
        'cmdStatusBiezacy
        '
        Me.cmdStatusBiezacy.AccessibleName = "0"
        Me.cmdStatusBiezacy.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStatusBiezacy.Image = CType(resources.GetObject("cmdStatusBiezacy.Image"), System.Drawing.Image)
        Me.cmdStatusBiezacy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdStatusBiezacy.Location = New System.Drawing.Point(20, 15)
        Me.cmdStatusBiezacy.Name = "cmdStatusBiezacy"
        Me.cmdStatusBiezacy.Size = New System.Drawing.Size(161, 31)
        Me.cmdStatusBiezacy.TabIndex = 85
        Me.cmdStatusBiezacy.Tag = "XC"
        Me.cmdStatusBiezacy.Text = "bieżące"
        Me.cmdStatusBiezacy.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.lblProcent)
        Me.GroupBox2.Controls.Add(Me.trkPrawdopodobienstwo)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(695, 521)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 170)
        Me.GroupBox2.TabIndex = 172
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Prawdopodobieństwo"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(51, 139)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 18)
        Me.Label27.TabIndex = 177
        Me.Label27.Text = "niskie"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(51, 121)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(54, 18)
        Me.Label26.TabIndex = 176
        Me.Label26.Text = "wątpliwe"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(51, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(54, 18)
        Me.Label25.TabIndex = 175
        Me.Label25.Text = "pewne"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(70, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 12)
        Me.Label21.TabIndex = 174
        Me.Label21.Text = "%"
        '
        'lblProcent
        '
        Me.lblProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProcent.Location = New System.Drawing.Point(25, 29)
        Me.lblProcent.Name = "lblProcent"
        Me.lblProcent.Size = New System.Drawing.Size(39, 22)
        Me.lblProcent.TabIndex = 173
        Me.lblProcent.Text = "100"
        Me.lblProcent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'trkPrawdopodobienstwo
        '
        Me.trkPrawdopodobienstwo.Location = New System.Drawing.Point(19, 54)
        Me.trkPrawdopodobienstwo.Maximum = 100
        Me.trkPrawdopodobienstwo.Name = "trkPrawdopodobienstwo"
        Me.trkPrawdopodobienstwo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trkPrawdopodobienstwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.trkPrawdopodobienstwo.Size = New System.Drawing.Size(45, 109)
        Me.trkPrawdopodobienstwo.SmallChange = 10
        Me.trkPrawdopodobienstwo.TabIndex = 172
        Me.trkPrawdopodobienstwo.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trkPrawdopodobienstwo.Value = 100
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "realizacji oferty"
        '
        'cmdWyzej
        '
        Me.cmdWyzej.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdWyzej.Location = New System.Drawing.Point(942, 217)
        Me.cmdWyzej.Name = "cmdWyzej"
        Me.cmdWyzej.Size = New System.Drawing.Size(42, 73)
        Me.cmdWyzej.TabIndex = 173
        Me.cmdWyzej.Text = "/\"
        Me.cmdWyzej.UseVisualStyleBackColor = True
        '
        'cmdNizej
        '
        Me.cmdNizej.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdNizej.Location = New System.Drawing.Point(942, 302)
        Me.cmdNizej.Name = "cmdNizej"
        Me.cmdNizej.Size = New System.Drawing.Size(42, 73)
        Me.cmdNizej.TabIndex = 174
        Me.cmdNizej.Text = "\/"
        Me.cmdNizej.UseVisualStyleBackColor = True
        '
        'tmrZaciagnijPlik
        '
        Me.tmrZaciagnijPlik.Interval = 1000
        '
        'frmOferta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1344, 711)
        Me.Controls.Add(Me.rtb)
        Me.Controls.Add(Me.cmdNizej)
        Me.Controls.Add(Me.cmdWyzej)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpStatusy)
        Me.Controls.Add(Me.rtbEmail)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpSumaOferty)
        Me.Controls.Add(Me.grpEdycjaJednejPozycji)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.cmdZamknijZapisz)
        Me.Controls.Add(Me.grpDaneKlienta)
        Me.Controls.Add(Me.grpDaneOferty)
        Me.Controls.Add(Me.cmdUsunTowar)
        Me.Controls.Add(Me.cmdDodajTowar)
        Me.Controls.Add(Me.lvwSpis)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmOferta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Przygotowanie oferty"
        Me.grpDaneOferty.ResumeLayout(False)
        Me.grpDaneOferty.PerformLayout()
        Me.grpDaneKlienta.ResumeLayout(False)
        Me.grpDaneKlienta.PerformLayout()
        Me.grpEdycjaJednejPozycji.ResumeLayout(False)
        Me.grpEdycjaJednejPozycji.PerformLayout()
        CType(Me.nmrIlosc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSumaOferty.ResumeLayout(False)
        Me.grpSumaOferty.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStatusy.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.trkPrawdopodobienstwo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
