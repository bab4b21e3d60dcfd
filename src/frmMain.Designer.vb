<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.cmdUaktualnijTowary = New System.Windows.Forms.Button()
        Me.cmdUaktualnijKategorie = New System.Windows.Forms.Button()
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.cmdPrzegladTowarow = New System.Windows.Forms.Button()
        Me.lvwSpis = New System.Windows.Forms.ListView()
        Me.colNumer = New System.Windows.Forms.ColumnHeader()
        Me.colData = New System.Windows.Forms.ColumnHeader()
        Me.colFirma = New System.Windows.Forms.ColumnHeader()
        Me.colMail = New System.Windows.Forms.ColumnHeader()
        Me.colTelefon = New System.Windows.Forms.ColumnHeader()
        Me.colWartoscPoRabacie = New System.Windows.Forms.ColumnHeader()
        Me.colZakup = New System.Windows.Forms.ColumnHeader()
        Me.colZysk = New System.Windows.Forms.ColumnHeader()
        Me.colDataAlarm = New System.Windows.Forms.ColumnHeader()
        Me.colSzanse = New System.Windows.Forms.ColumnHeader()
        Me.cmdNowaOferta = New System.Windows.Forms.Button()
        Me.grpStatus = New System.Windows.Forms.GroupBox()
        Me.lblAktualnoscZdjecia = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdUaktualnijZdjecia = New System.Windows.Forms.Button()
        Me.lblAktualnoscKategorie = New System.Windows.Forms.Label()
        Me.lblAktualnoscTowarow = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdEdycjaOferty = New System.Windows.Forms.Button()
        Me.cmdUstawienia = New System.Windows.Forms.Button()
        Me.cmdMailing = New System.Windows.Forms.Button()
        Me.cmdKasujOferte = New System.Windows.Forms.Button()
        Me.cmdKlonujOferte = New System.Windows.Forms.Button()
        Me.lvwKrotkiPodglad = New System.Windows.Forms.ListView()
        Me.colSymbol = New System.Windows.Forms.ColumnHeader()
        Me.colNazwa = New System.Windows.Forms.ColumnHeader()
        Me.colIlosc = New System.Windows.Forms.ColumnHeader()
        Me.colSprzedaz = New System.Windows.Forms.ColumnHeader()
        Me.colWartoscSprzedazy = New System.Windows.Forms.ColumnHeader()
        Me.cmdRaport = New System.Windows.Forms.Button()
        Me.VisualStylerGotowy = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.grpRamkaFiltra = New System.Windows.Forms.GroupBox()
        Me.cmdSortPrawdopodobienstwoRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortPrawdopodobienstwoMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortSumaZyskuMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortSumaZyskuRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortSumaOfertyMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortSumaOfertyRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortDataSporzadzeniaMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortDataSporzadzeniaRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortDataAlarmuMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortDataAlarmuRosnaco = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.chkFiltrOdmowa = New System.Windows.Forms.CheckBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.chkFiltrZrealizowanaInna = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.chkFiltrZrealizowane = New System.Windows.Forms.CheckBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.chkFiltrZamowione = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.chkFiltrBiezace = New System.Windows.Forms.CheckBox()
        Me.chkFiltrAll = New System.Windows.Forms.CheckBox()
        Me.lblInfoOWyszukiwaniu = New System.Windows.Forms.Label()
        Me.txtSzukaj = New System.Windows.Forms.TextBox()
        Me.cmdUwagi = New System.Windows.Forms.Button()
        Me.lblUwagiDoOferty = New System.Windows.Forms.Label()
        Me.lblUwagiLabel = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.imgLista = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdZamowwPelveRex = New System.Windows.Forms.Button()
        Me.imgSortLista = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdKontakt = New System.Windows.Forms.Button()
        Me.picBaner1 = New System.Windows.Forms.PictureBox()
        Me.picBaner2 = New System.Windows.Forms.PictureBox()
        Me.tmrBanery = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tmrOnline = New System.Windows.Forms.Timer(Me.components)
        Me.tmrZamknijDefinitywnie = New System.Windows.Forms.Timer(Me.components)
        Me.grpStatus.SuspendLayout()
        CType(Me.VisualStylerGotowy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRamkaFiltra.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBaner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBaner2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdZamknij.Location = New System.Drawing.Point(12, 683)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(183, 39)
        Me.cmdZamknij.TabIndex = 47
        Me.cmdZamknij.Text = "Zakończ"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'cmdUaktualnijTowary
        '
        Me.cmdUaktualnijTowary.Location = New System.Drawing.Point(6, 38)
        Me.cmdUaktualnijTowary.Name = "cmdUaktualnijTowary"
        Me.cmdUaktualnijTowary.Size = New System.Drawing.Size(169, 30)
        Me.cmdUaktualnijTowary.TabIndex = 48
        Me.cmdUaktualnijTowary.Text = "Uaktualnij"
        Me.cmdUaktualnijTowary.UseVisualStyleBackColor = True
        '
        'cmdUaktualnijKategorie
        '
        Me.cmdUaktualnijKategorie.Location = New System.Drawing.Point(6, 87)
        Me.cmdUaktualnijKategorie.Name = "cmdUaktualnijKategorie"
        Me.cmdUaktualnijKategorie.Size = New System.Drawing.Size(169, 31)
        Me.cmdUaktualnijKategorie.TabIndex = 49
        Me.cmdUaktualnijKategorie.Text = "Uaktualnij"
        Me.cmdUaktualnijKategorie.UseVisualStyleBackColor = True
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(680, 598)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(215, 167)
        Me.rtb.TabIndex = 50
        Me.rtb.Text = ""
        Me.rtb.Visible = False
        '
        'cmdPrzegladTowarow
        '
        Me.cmdPrzegladTowarow.Location = New System.Drawing.Point(16, 205)
        Me.cmdPrzegladTowarow.Name = "cmdPrzegladTowarow"
        Me.cmdPrzegladTowarow.Size = New System.Drawing.Size(183, 35)
        Me.cmdPrzegladTowarow.TabIndex = 51
        Me.cmdPrzegladTowarow.Text = "Przeglad towarów"
        Me.cmdPrzegladTowarow.UseVisualStyleBackColor = True
        '
        'lvwSpis
        '
        Me.lvwSpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwSpis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colNumer, Me.colData, Me.colFirma, Me.colMail, Me.colTelefon, Me.colWartoscPoRabacie, Me.colZakup, Me.colZysk, Me.colDataAlarm, Me.colSzanse})
        Me.lvwSpis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lvwSpis.FullRowSelect = True
        Me.lvwSpis.GridLines = True
        Me.lvwSpis.HideSelection = False
        Me.lvwSpis.Location = New System.Drawing.Point(234, 105)
        Me.lvwSpis.MultiSelect = False
        Me.lvwSpis.Name = "lvwSpis"
        Me.lvwSpis.Size = New System.Drawing.Size(1018, 361)
        Me.lvwSpis.TabIndex = 52
        Me.lvwSpis.UseCompatibleStateImageBehavior = False
        Me.lvwSpis.View = System.Windows.Forms.View.Details
        '
        'colNumer
        '
        Me.colNumer.Text = "Numer"
        Me.colNumer.Width = 75
        '
        'colData
        '
        Me.colData.Text = "Data"
        Me.colData.Width = 94
        '
        'colFirma
        '
        Me.colFirma.Text = "Nazwa kontrahenta"
        Me.colFirma.Width = 150
        '
        'colMail
        '
        Me.colMail.Text = "Email"
        Me.colMail.Width = 190
        '
        'colTelefon
        '
        Me.colTelefon.Text = "Telefon"
        Me.colTelefon.Width = 92
        '
        'colWartoscPoRabacie
        '
        Me.colWartoscPoRabacie.Text = "Wartosc"
        Me.colWartoscPoRabacie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colWartoscPoRabacie.Width = 80
        '
        'colZakup
        '
        Me.colZakup.Text = "Zakup"
        Me.colZakup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZakup.Width = 80
        '
        'colZysk
        '
        Me.colZysk.Text = "Zysk"
        Me.colZysk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZysk.Width = 80
        '
        'colDataAlarm
        '
        Me.colDataAlarm.Text = "Alarm"
        Me.colDataAlarm.Width = 110
        '
        'colSzanse
        '
        Me.colSzanse.Text = "%"
        Me.colSzanse.Width = 45
        '
        'cmdNowaOferta
        '
        Me.cmdNowaOferta.Location = New System.Drawing.Point(15, 12)
        Me.cmdNowaOferta.Name = "cmdNowaOferta"
        Me.cmdNowaOferta.Size = New System.Drawing.Size(183, 82)
        Me.cmdNowaOferta.TabIndex = 53
        Me.cmdNowaOferta.Text = "Nowa oferta"
        Me.cmdNowaOferta.UseVisualStyleBackColor = True
        '
        'grpStatus
        '
        Me.grpStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpStatus.Controls.Add(Me.lblAktualnoscZdjecia)
        Me.grpStatus.Controls.Add(Me.Label5)
        Me.grpStatus.Controls.Add(Me.cmdUaktualnijZdjecia)
        Me.grpStatus.Controls.Add(Me.lblAktualnoscKategorie)
        Me.grpStatus.Controls.Add(Me.lblAktualnoscTowarow)
        Me.grpStatus.Controls.Add(Me.Label2)
        Me.grpStatus.Controls.Add(Me.Label1)
        Me.grpStatus.Controls.Add(Me.cmdUaktualnijTowary)
        Me.grpStatus.Controls.Add(Me.cmdUaktualnijKategorie)
        Me.grpStatus.Location = New System.Drawing.Point(18, 385)
        Me.grpStatus.Name = "grpStatus"
        Me.grpStatus.Size = New System.Drawing.Size(181, 182)
        Me.grpStatus.TabIndex = 54
        Me.grpStatus.TabStop = False
        Me.grpStatus.Text = "Aktualnosc danych"
        '
        'lblAktualnoscZdjecia
        '
        Me.lblAktualnoscZdjecia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktualnoscZdjecia.Location = New System.Drawing.Point(69, 129)
        Me.lblAktualnoscZdjecia.Name = "lblAktualnoscZdjecia"
        Me.lblAktualnoscZdjecia.Size = New System.Drawing.Size(106, 13)
        Me.lblAktualnoscZdjecia.TabIndex = 51
        Me.lblAktualnoscZdjecia.Text = "data"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "zdjęcia"
        '
        'cmdUaktualnijZdjecia
        '
        Me.cmdUaktualnijZdjecia.Location = New System.Drawing.Point(6, 145)
        Me.cmdUaktualnijZdjecia.Name = "cmdUaktualnijZdjecia"
        Me.cmdUaktualnijZdjecia.Size = New System.Drawing.Size(169, 31)
        Me.cmdUaktualnijZdjecia.TabIndex = 52
        Me.cmdUaktualnijZdjecia.Text = "Uaktualnij"
        Me.cmdUaktualnijZdjecia.UseVisualStyleBackColor = True
        '
        'lblAktualnoscKategorie
        '
        Me.lblAktualnoscKategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktualnoscKategorie.Location = New System.Drawing.Point(69, 71)
        Me.lblAktualnoscKategorie.Name = "lblAktualnoscKategorie"
        Me.lblAktualnoscKategorie.Size = New System.Drawing.Size(106, 13)
        Me.lblAktualnoscKategorie.TabIndex = 3
        Me.lblAktualnoscKategorie.Text = "data"
        '
        'lblAktualnoscTowarow
        '
        Me.lblAktualnoscTowarow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktualnoscTowarow.Location = New System.Drawing.Point(69, 22)
        Me.lblAktualnoscTowarow.Name = "lblAktualnoscTowarow"
        Me.lblAktualnoscTowarow.Size = New System.Drawing.Size(100, 13)
        Me.lblAktualnoscTowarow.TabIndex = 2
        Me.lblAktualnoscTowarow.Text = "data"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "kategorie"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "towary"
        '
        'cmdEdycjaOferty
        '
        Me.cmdEdycjaOferty.Location = New System.Drawing.Point(15, 94)
        Me.cmdEdycjaOferty.Name = "cmdEdycjaOferty"
        Me.cmdEdycjaOferty.Size = New System.Drawing.Size(183, 51)
        Me.cmdEdycjaOferty.TabIndex = 57
        Me.cmdEdycjaOferty.Text = "Edycja oferty"
        Me.cmdEdycjaOferty.UseVisualStyleBackColor = True
        '
        'cmdUstawienia
        '
        Me.cmdUstawienia.Location = New System.Drawing.Point(16, 308)
        Me.cmdUstawienia.Name = "cmdUstawienia"
        Me.cmdUstawienia.Size = New System.Drawing.Size(183, 34)
        Me.cmdUstawienia.TabIndex = 58
        Me.cmdUstawienia.Text = "Ustawienia"
        Me.cmdUstawienia.UseVisualStyleBackColor = True
        '
        'cmdMailing
        '
        Me.cmdMailing.Location = New System.Drawing.Point(16, 274)
        Me.cmdMailing.Name = "cmdMailing"
        Me.cmdMailing.Size = New System.Drawing.Size(183, 34)
        Me.cmdMailing.TabIndex = 60
        Me.cmdMailing.Text = "Masowa wysyłka maili "
        Me.cmdMailing.UseVisualStyleBackColor = True
        '
        'cmdKasujOferte
        '
        Me.cmdKasujOferte.Location = New System.Drawing.Point(15, 175)
        Me.cmdKasujOferte.Name = "cmdKasujOferte"
        Me.cmdKasujOferte.Size = New System.Drawing.Size(184, 30)
        Me.cmdKasujOferte.TabIndex = 63
        Me.cmdKasujOferte.Text = "Kasuj ofertę"
        Me.cmdKasujOferte.UseVisualStyleBackColor = True
        '
        'cmdKlonujOferte
        '
        Me.cmdKlonujOferte.Location = New System.Drawing.Point(15, 145)
        Me.cmdKlonujOferte.Name = "cmdKlonujOferte"
        Me.cmdKlonujOferte.Size = New System.Drawing.Size(184, 30)
        Me.cmdKlonujOferte.TabIndex = 64
        Me.cmdKlonujOferte.Text = "Klonuj ofertę"
        Me.cmdKlonujOferte.UseVisualStyleBackColor = True
        '
        'lvwKrotkiPodglad
        '
        Me.lvwKrotkiPodglad.AccessibleName = "1"
        Me.lvwKrotkiPodglad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvwKrotkiPodglad.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSymbol, Me.colNazwa, Me.colIlosc, Me.colSprzedaz, Me.colWartoscSprzedazy})
        Me.lvwKrotkiPodglad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lvwKrotkiPodglad.FullRowSelect = True
        Me.lvwKrotkiPodglad.GridLines = True
        Me.lvwKrotkiPodglad.HideSelection = False
        Me.lvwKrotkiPodglad.Location = New System.Drawing.Point(234, 481)
        Me.lvwKrotkiPodglad.MultiSelect = False
        Me.lvwKrotkiPodglad.Name = "lvwKrotkiPodglad"
        Me.lvwKrotkiPodglad.Size = New System.Drawing.Size(697, 241)
        Me.lvwKrotkiPodglad.TabIndex = 65
        Me.lvwKrotkiPodglad.UseCompatibleStateImageBehavior = False
        Me.lvwKrotkiPodglad.View = System.Windows.Forms.View.Details
        '
        'colSymbol
        '
        Me.colSymbol.Text = "Symbol"
        Me.colSymbol.Width = 180
        '
        'colNazwa
        '
        Me.colNazwa.Text = "Nazwa oryginalna"
        Me.colNazwa.Width = 260
        '
        'colIlosc
        '
        Me.colIlosc.Text = "Ilosc"
        Me.colIlosc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'colSprzedaz
        '
        Me.colSprzedaz.Text = "Cena"
        Me.colSprzedaz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSprzedaz.Width = 86
        '
        'colWartoscSprzedazy
        '
        Me.colWartoscSprzedazy.Text = "Wartosc"
        Me.colWartoscSprzedazy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colWartoscSprzedazy.Width = 93
        '
        'cmdRaport
        '
        Me.cmdRaport.Location = New System.Drawing.Point(16, 240)
        Me.cmdRaport.Name = "cmdRaport"
        Me.cmdRaport.Size = New System.Drawing.Size(183, 34)
        Me.cmdRaport.TabIndex = 66
        Me.cmdRaport.Text = "Raport z ofert"
        Me.cmdRaport.UseVisualStyleBackColor = True
        '
        'VisualStylerGotowy
        '
        Me.VisualStylerGotowy.HostForm = Me
        Me.VisualStylerGotowy.License = CType(resources.GetObject("VisualStylerGotowy.License"), SkinSoft.VisualStyler.Licensing.VisualStylerLicense)
        Me.VisualStylerGotowy.LoadVisualStyle(Nothing, "Office2010 (Blue).vssf")
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(1232, 87)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(20, 15)
        Me.lblVersion.TabIndex = 68
        Me.lblVersion.Text = "F"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1130, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 76)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 69
        Me.PictureBox1.TabStop = False
        '
        'grpRamkaFiltra
        '
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortPrawdopodobienstwoRosnaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortPrawdopodobienstwoMalejaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortSumaZyskuMalejaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortSumaZyskuRosnaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortSumaOfertyMalejaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortSumaOfertyRosnaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortDataSporzadzeniaMalejaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortDataSporzadzeniaRosnaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortDataAlarmuMalejaco)
        Me.grpRamkaFiltra.Controls.Add(Me.cmdSortDataAlarmuRosnaco)
        Me.grpRamkaFiltra.Controls.Add(Me.PictureBox6)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrOdmowa)
        Me.grpRamkaFiltra.Controls.Add(Me.PictureBox5)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrZrealizowanaInna)
        Me.grpRamkaFiltra.Controls.Add(Me.PictureBox4)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrZrealizowane)
        Me.grpRamkaFiltra.Controls.Add(Me.PictureBox3)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrZamowione)
        Me.grpRamkaFiltra.Controls.Add(Me.PictureBox2)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrBiezace)
        Me.grpRamkaFiltra.Controls.Add(Me.chkFiltrAll)
        Me.grpRamkaFiltra.Controls.Add(Me.lblInfoOWyszukiwaniu)
        Me.grpRamkaFiltra.Controls.Add(Me.txtSzukaj)
        Me.grpRamkaFiltra.Location = New System.Drawing.Point(234, 2)
        Me.grpRamkaFiltra.Name = "grpRamkaFiltra"
        Me.grpRamkaFiltra.Size = New System.Drawing.Size(879, 92)
        Me.grpRamkaFiltra.TabIndex = 70
        Me.grpRamkaFiltra.TabStop = False
        '
        'cmdSortPrawdopodobienstwoRosnaco
        '
        Me.cmdSortPrawdopodobienstwoRosnaco.Image = CType(resources.GetObject("cmdSortPrawdopodobienstwoRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortPrawdopodobienstwoRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortPrawdopodobienstwoRosnaco.Location = New System.Drawing.Point(808, 62)
        Me.cmdSortPrawdopodobienstwoRosnaco.Name = "cmdSortPrawdopodobienstwoRosnaco"
        Me.cmdSortPrawdopodobienstwoRosnaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortPrawdopodobienstwoRosnaco.TabIndex = 84
        Me.cmdSortPrawdopodobienstwoRosnaco.Tag = "10"
        Me.cmdSortPrawdopodobienstwoRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortPrawdopodobienstwoMalejaco
        '
        Me.cmdSortPrawdopodobienstwoMalejaco.Image = CType(resources.GetObject("cmdSortPrawdopodobienstwoMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortPrawdopodobienstwoMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortPrawdopodobienstwoMalejaco.Location = New System.Drawing.Point(707, 62)
        Me.cmdSortPrawdopodobienstwoMalejaco.Name = "cmdSortPrawdopodobienstwoMalejaco"
        Me.cmdSortPrawdopodobienstwoMalejaco.Size = New System.Drawing.Size(95, 24)
        Me.cmdSortPrawdopodobienstwoMalejaco.TabIndex = 83
        Me.cmdSortPrawdopodobienstwoMalejaco.Tag = "9"
        Me.cmdSortPrawdopodobienstwoMalejaco.Text = "szanse"
        Me.cmdSortPrawdopodobienstwoMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortSumaZyskuMalejaco
        '
        Me.cmdSortSumaZyskuMalejaco.Image = CType(resources.GetObject("cmdSortSumaZyskuMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortSumaZyskuMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortSumaZyskuMalejaco.Location = New System.Drawing.Point(377, 62)
        Me.cmdSortSumaZyskuMalejaco.Name = "cmdSortSumaZyskuMalejaco"
        Me.cmdSortSumaZyskuMalejaco.Size = New System.Drawing.Size(113, 24)
        Me.cmdSortSumaZyskuMalejaco.TabIndex = 82
        Me.cmdSortSumaZyskuMalejaco.Tag = "5"
        Me.cmdSortSumaZyskuMalejaco.Text = "suma zysku"
        Me.cmdSortSumaZyskuMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortSumaZyskuRosnaco
        '
        Me.cmdSortSumaZyskuRosnaco.Image = CType(resources.GetObject("cmdSortSumaZyskuRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortSumaZyskuRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortSumaZyskuRosnaco.Location = New System.Drawing.Point(496, 62)
        Me.cmdSortSumaZyskuRosnaco.Name = "cmdSortSumaZyskuRosnaco"
        Me.cmdSortSumaZyskuRosnaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortSumaZyskuRosnaco.TabIndex = 81
        Me.cmdSortSumaZyskuRosnaco.Tag = "6"
        Me.cmdSortSumaZyskuRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortSumaOfertyMalejaco
        '
        Me.cmdSortSumaOfertyMalejaco.Image = CType(resources.GetObject("cmdSortSumaOfertyMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortSumaOfertyMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortSumaOfertyMalejaco.Location = New System.Drawing.Point(209, 62)
        Me.cmdSortSumaOfertyMalejaco.Name = "cmdSortSumaOfertyMalejaco"
        Me.cmdSortSumaOfertyMalejaco.Size = New System.Drawing.Size(111, 24)
        Me.cmdSortSumaOfertyMalejaco.TabIndex = 80
        Me.cmdSortSumaOfertyMalejaco.Tag = "3"
        Me.cmdSortSumaOfertyMalejaco.Text = "suma oferty"
        Me.cmdSortSumaOfertyMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortSumaOfertyRosnaco
        '
        Me.cmdSortSumaOfertyRosnaco.Image = CType(resources.GetObject("cmdSortSumaOfertyRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortSumaOfertyRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortSumaOfertyRosnaco.Location = New System.Drawing.Point(326, 62)
        Me.cmdSortSumaOfertyRosnaco.Name = "cmdSortSumaOfertyRosnaco"
        Me.cmdSortSumaOfertyRosnaco.Size = New System.Drawing.Size(29, 24)
        Me.cmdSortSumaOfertyRosnaco.TabIndex = 79
        Me.cmdSortSumaOfertyRosnaco.Tag = "4"
        Me.cmdSortSumaOfertyRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortDataSporzadzeniaMalejaco
        '
        Me.cmdSortDataSporzadzeniaMalejaco.Image = CType(resources.GetObject("cmdSortDataSporzadzeniaMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortDataSporzadzeniaMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortDataSporzadzeniaMalejaco.Location = New System.Drawing.Point(6, 62)
        Me.cmdSortDataSporzadzeniaMalejaco.Name = "cmdSortDataSporzadzeniaMalejaco"
        Me.cmdSortDataSporzadzeniaMalejaco.Size = New System.Drawing.Size(139, 24)
        Me.cmdSortDataSporzadzeniaMalejaco.TabIndex = 78
        Me.cmdSortDataSporzadzeniaMalejaco.Tag = "1"
        Me.cmdSortDataSporzadzeniaMalejaco.Text = "data sporządzenia"
        Me.cmdSortDataSporzadzeniaMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortDataSporzadzeniaRosnaco
        '
        Me.cmdSortDataSporzadzeniaRosnaco.Image = CType(resources.GetObject("cmdSortDataSporzadzeniaRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortDataSporzadzeniaRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortDataSporzadzeniaRosnaco.Location = New System.Drawing.Point(154, 62)
        Me.cmdSortDataSporzadzeniaRosnaco.Name = "cmdSortDataSporzadzeniaRosnaco"
        Me.cmdSortDataSporzadzeniaRosnaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortDataSporzadzeniaRosnaco.TabIndex = 77
        Me.cmdSortDataSporzadzeniaRosnaco.Tag = "2"
        Me.cmdSortDataSporzadzeniaRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortDataAlarmuMalejaco
        '
        Me.cmdSortDataAlarmuMalejaco.Image = CType(resources.GetObject("cmdSortDataAlarmuMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortDataAlarmuMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortDataAlarmuMalejaco.Location = New System.Drawing.Point(544, 62)
        Me.cmdSortDataAlarmuMalejaco.Name = "cmdSortDataAlarmuMalejaco"
        Me.cmdSortDataAlarmuMalejaco.Size = New System.Drawing.Size(107, 24)
        Me.cmdSortDataAlarmuMalejaco.TabIndex = 76
        Me.cmdSortDataAlarmuMalejaco.Tag = "7"
        Me.cmdSortDataAlarmuMalejaco.Text = "data alarmu"
        Me.cmdSortDataAlarmuMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortDataAlarmuRosnaco
        '
        Me.cmdSortDataAlarmuRosnaco.Image = CType(resources.GetObject("cmdSortDataAlarmuRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortDataAlarmuRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortDataAlarmuRosnaco.Location = New System.Drawing.Point(657, 62)
        Me.cmdSortDataAlarmuRosnaco.Name = "cmdSortDataAlarmuRosnaco"
        Me.cmdSortDataAlarmuRosnaco.Size = New System.Drawing.Size(30, 24)
        Me.cmdSortDataAlarmuRosnaco.TabIndex = 75
        Me.cmdSortDataAlarmuRosnaco.Tag = "8"
        Me.cmdSortDataAlarmuRosnaco.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(767, 21)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox6.TabIndex = 74
        Me.PictureBox6.TabStop = False
        '
        'chkFiltrOdmowa
        '
        Me.chkFiltrOdmowa.Location = New System.Drawing.Point(746, 24)
        Me.chkFiltrOdmowa.Name = "chkFiltrOdmowa"
        Me.chkFiltrOdmowa.Size = New System.Drawing.Size(127, 17)
        Me.chkFiltrOdmowa.TabIndex = 73
        Me.chkFiltrOdmowa.Tag = "4"
        Me.chkFiltrOdmowa.Text = "         odmowa klienta"
        Me.chkFiltrOdmowa.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(631, 21)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.TabIndex = 72
        Me.PictureBox5.TabStop = False
        '
        'chkFiltrZrealizowanaInna
        '
        Me.chkFiltrZrealizowanaInna.AutoSize = True
        Me.chkFiltrZrealizowanaInna.Location = New System.Drawing.Point(610, 24)
        Me.chkFiltrZrealizowanaInna.Name = "chkFiltrZrealizowanaInna"
        Me.chkFiltrZrealizowanaInna.Size = New System.Drawing.Size(137, 17)
        Me.chkFiltrZrealizowanaInna.TabIndex = 71
        Me.chkFiltrZrealizowanaInna.Tag = "3"
        Me.chkFiltrZrealizowanaInna.Text = "         zrealizowana inna"
        Me.chkFiltrZrealizowanaInna.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(513, 21)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.TabIndex = 70
        Me.PictureBox4.TabStop = False
        '
        'chkFiltrZrealizowane
        '
        Me.chkFiltrZrealizowane.AutoSize = True
        Me.chkFiltrZrealizowane.Location = New System.Drawing.Point(492, 24)
        Me.chkFiltrZrealizowane.Name = "chkFiltrZrealizowane"
        Me.chkFiltrZrealizowane.Size = New System.Drawing.Size(114, 17)
        Me.chkFiltrZrealizowane.TabIndex = 69
        Me.chkFiltrZrealizowane.Tag = "2"
        Me.chkFiltrZrealizowane.Text = "         zrealizowane"
        Me.chkFiltrZrealizowane.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(355, 21)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        '
        'chkFiltrZamowione
        '
        Me.chkFiltrZamowione.AutoSize = True
        Me.chkFiltrZamowione.Checked = True
        Me.chkFiltrZamowione.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFiltrZamowione.Location = New System.Drawing.Point(334, 24)
        Me.chkFiltrZamowione.Name = "chkFiltrZamowione"
        Me.chkFiltrZamowione.Size = New System.Drawing.Size(154, 17)
        Me.chkFiltrZamowione.TabIndex = 67
        Me.chkFiltrZamowione.Tag = "1"
        Me.chkFiltrZamowione.Text = "         zamówione w PelveRex"
        Me.chkFiltrZamowione.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(259, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.TabIndex = 66
        Me.PictureBox2.TabStop = False
        '
        'chkFiltrBiezace
        '
        Me.chkFiltrBiezace.AutoSize = True
        Me.chkFiltrBiezace.Checked = True
        Me.chkFiltrBiezace.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFiltrBiezace.Location = New System.Drawing.Point(238, 24)
        Me.chkFiltrBiezace.Name = "chkFiltrBiezace"
        Me.chkFiltrBiezace.Size = New System.Drawing.Size(90, 17)
        Me.chkFiltrBiezace.TabIndex = 65
        Me.chkFiltrBiezace.Tag = "0"
        Me.chkFiltrBiezace.Text = "         bieżące"
        Me.chkFiltrBiezace.UseVisualStyleBackColor = True
        '
        'chkFiltrAll
        '
        Me.chkFiltrAll.AutoSize = True
        Me.chkFiltrAll.Location = New System.Drawing.Point(151, 24)
        Me.chkFiltrAll.Name = "chkFiltrAll"
        Me.chkFiltrAll.Size = New System.Drawing.Size(74, 17)
        Me.chkFiltrAll.TabIndex = 64
        Me.chkFiltrAll.Text = "Wszystkie"
        Me.chkFiltrAll.UseVisualStyleBackColor = True
        '
        'lblInfoOWyszukiwaniu
        '
        Me.lblInfoOWyszukiwaniu.AutoSize = True
        Me.lblInfoOWyszukiwaniu.Location = New System.Drawing.Point(3, 41)
        Me.lblInfoOWyszukiwaniu.Name = "lblInfoOWyszukiwaniu"
        Me.lblInfoOWyszukiwaniu.Size = New System.Drawing.Size(126, 13)
        Me.lblInfoOWyszukiwaniu.TabIndex = 63
        Me.lblInfoOWyszukiwaniu.Text = "wpisz co najmniej 3 znaki"
        '
        'txtSzukaj
        '
        Me.txtSzukaj.Location = New System.Drawing.Point(6, 18)
        Me.txtSzukaj.Name = "txtSzukaj"
        Me.txtSzukaj.Size = New System.Drawing.Size(139, 20)
        Me.txtSzukaj.TabIndex = 62
        '
        'cmdUwagi
        '
        Me.cmdUwagi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdUwagi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUwagi.Location = New System.Drawing.Point(12, 638)
        Me.cmdUwagi.Name = "cmdUwagi"
        Me.cmdUwagi.Size = New System.Drawing.Size(183, 39)
        Me.cmdUwagi.TabIndex = 71
        Me.cmdUwagi.Text = "Zaproponuj funkcję programu"
        Me.cmdUwagi.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdUwagi.UseVisualStyleBackColor = True
        '
        'lblUwagiDoOferty
        '
        Me.lblUwagiDoOferty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUwagiDoOferty.Location = New System.Drawing.Point(951, 489)
        Me.lblUwagiDoOferty.Name = "lblUwagiDoOferty"
        Me.lblUwagiDoOferty.Size = New System.Drawing.Size(301, 48)
        Me.lblUwagiDoOferty.TabIndex = 75
        '
        'lblUwagiLabel
        '
        Me.lblUwagiLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUwagiLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUwagiLabel.Location = New System.Drawing.Point(951, 472)
        Me.lblUwagiLabel.Name = "lblUwagiLabel"
        Me.lblUwagiLabel.Size = New System.Drawing.Size(106, 13)
        Me.lblUwagiLabel.TabIndex = 76
        Me.lblUwagiLabel.Text = "uwagi do oferty"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(551, 598)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 59)
        Me.Button2.TabIndex = 77
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(824, 584)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(71, 37)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'imgLista
        '
        Me.imgLista.ImageStream = CType(resources.GetObject("imgLista.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLista.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLista.Images.SetKeyName(0, "0.png")
        Me.imgLista.Images.SetKeyName(1, "1.png")
        Me.imgLista.Images.SetKeyName(2, "2.png")
        Me.imgLista.Images.SetKeyName(3, "3.png")
        Me.imgLista.Images.SetKeyName(4, "4.png")
        '
        'cmdZamowwPelveRex
        '
        Me.cmdZamowwPelveRex.Image = CType(resources.GetObject("cmdZamowwPelveRex.Image"), System.Drawing.Image)
        Me.cmdZamowwPelveRex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdZamowwPelveRex.Location = New System.Drawing.Point(16, 342)
        Me.cmdZamowwPelveRex.Name = "cmdZamowwPelveRex"
        Me.cmdZamowwPelveRex.Size = New System.Drawing.Size(183, 34)
        Me.cmdZamowwPelveRex.TabIndex = 79
        Me.cmdZamowwPelveRex.Text = "Zamów w PelveRex"
        Me.cmdZamowwPelveRex.UseVisualStyleBackColor = True
        '
        'imgSortLista
        '
        Me.imgSortLista.ImageStream = CType(resources.GetObject("imgSortLista.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgSortLista.TransparentColor = System.Drawing.Color.Transparent
        Me.imgSortLista.Images.SetKeyName(0, "ARROW_DOWN.png")
        Me.imgSortLista.Images.SetKeyName(1, "ARROW_UP.png")
        Me.imgSortLista.Images.SetKeyName(2, "ARROW_DOWN_RED.png")
        Me.imgSortLista.Images.SetKeyName(3, "ARROW_UP_RED.png")
        '
        'cmdKontakt
        '
        Me.cmdKontakt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdKontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdKontakt.Image = CType(resources.GetObject("cmdKontakt.Image"), System.Drawing.Image)
        Me.cmdKontakt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdKontakt.Location = New System.Drawing.Point(12, 573)
        Me.cmdKontakt.Name = "cmdKontakt"
        Me.cmdKontakt.Size = New System.Drawing.Size(183, 58)
        Me.cmdKontakt.TabIndex = 80
        Me.cmdKontakt.Text = "Zamów kontakt zwrotny z"
        Me.cmdKontakt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdKontakt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdKontakt.UseVisualStyleBackColor = True
        '
        'picBaner1
        '
        Me.picBaner1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBaner1.BackColor = System.Drawing.Color.Transparent
        Me.picBaner1.Image = CType(resources.GetObject("picBaner1.Image"), System.Drawing.Image)
        Me.picBaner1.Location = New System.Drawing.Point(937, 540)
        Me.picBaner1.Name = "picBaner1"
        Me.picBaner1.Size = New System.Drawing.Size(320, 80)
        Me.picBaner1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBaner1.TabIndex = 81
        Me.picBaner1.TabStop = False
        Me.picBaner1.Visible = False
        '
        'picBaner2
        '
        Me.picBaner2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBaner2.BackColor = System.Drawing.Color.Transparent
        Me.picBaner2.Image = CType(resources.GetObject("picBaner2.Image"), System.Drawing.Image)
        Me.picBaner2.Location = New System.Drawing.Point(937, 641)
        Me.picBaner2.Name = "picBaner2"
        Me.picBaner2.Size = New System.Drawing.Size(320, 80)
        Me.picBaner2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBaner2.TabIndex = 82
        Me.picBaner2.TabStop = False
        Me.picBaner2.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(1207, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 15)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "ver."
        '
        'tmrOnline
        '
        Me.tmrOnline.Interval = 500
        '
        'tmrZamknijDefinitywnie
        '
        Me.tmrZamknijDefinitywnie.Interval = 2500
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rtb)
        Me.Controls.Add(Me.picBaner2)
        Me.Controls.Add(Me.picBaner1)
        Me.Controls.Add(Me.cmdKontakt)
        Me.Controls.Add(Me.cmdZamowwPelveRex)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lblUwagiLabel)
        Me.Controls.Add(Me.lblUwagiDoOferty)
        Me.Controls.Add(Me.cmdUwagi)
        Me.Controls.Add(Me.grpRamkaFiltra)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdRaport)
        Me.Controls.Add(Me.lvwKrotkiPodglad)
        Me.Controls.Add(Me.cmdKlonujOferte)
        Me.Controls.Add(Me.cmdKasujOferte)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.cmdMailing)
        Me.Controls.Add(Me.cmdUstawienia)
        Me.Controls.Add(Me.cmdEdycjaOferty)
        Me.Controls.Add(Me.grpStatus)
        Me.Controls.Add(Me.cmdNowaOferta)
        Me.Controls.Add(Me.lvwSpis)
        Me.Controls.Add(Me.cmdPrzegladTowarow)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1280, 768)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kreator ofert"
        Me.grpStatus.ResumeLayout(False)
        Me.grpStatus.PerformLayout()
        CType(Me.VisualStylerGotowy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRamkaFiltra.ResumeLayout(False)
        Me.grpRamkaFiltra.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBaner1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBaner2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents cmdUaktualnijTowary As System.Windows.Forms.Button
    Friend WithEvents cmdUaktualnijKategorie As System.Windows.Forms.Button
    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdPrzegladTowarow As System.Windows.Forms.Button
    Friend WithEvents lvwSpis As System.Windows.Forms.ListView
    Friend WithEvents colNumer As System.Windows.Forms.ColumnHeader
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFirma As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMail As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTelefon As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZakup As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdNowaOferta As System.Windows.Forms.Button
    Friend WithEvents grpStatus As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdEdycjaOferty As System.Windows.Forms.Button
    Friend WithEvents lblAktualnoscTowarow As System.Windows.Forms.Label
    Friend WithEvents lblAktualnoscKategorie As System.Windows.Forms.Label
    Friend WithEvents colWartoscPoRabacie As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZysk As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDataAlarm As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdUstawienia As System.Windows.Forms.Button
    Friend WithEvents cmdMailing As System.Windows.Forms.Button
    Friend WithEvents lblAktualnoscZdjecia As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdUaktualnijZdjecia As System.Windows.Forms.Button
    Friend WithEvents cmdKasujOferte As System.Windows.Forms.Button
    Friend WithEvents cmdKlonujOferte As System.Windows.Forms.Button
    Friend WithEvents lvwKrotkiPodglad As System.Windows.Forms.ListView
    Friend WithEvents colSymbol As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNazwa As System.Windows.Forms.ColumnHeader
    Friend WithEvents colIlosc As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSprzedaz As System.Windows.Forms.ColumnHeader
    Friend WithEvents colWartoscSprzedazy As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdRaport As System.Windows.Forms.Button
    Friend WithEvents VisualStylerGotowy As SkinSoft.VisualStyler.VisualStyler
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents grpRamkaFiltra As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents chkFiltrOdmowa As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents chkFiltrZrealizowanaInna As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents chkFiltrZrealizowane As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents chkFiltrZamowione As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents chkFiltrBiezace As System.Windows.Forms.CheckBox
    Friend WithEvents chkFiltrAll As System.Windows.Forms.CheckBox
    Friend WithEvents lblInfoOWyszukiwaniu As System.Windows.Forms.Label
    Friend WithEvents txtSzukaj As System.Windows.Forms.TextBox
    Friend WithEvents lblUwagiLabel As System.Windows.Forms.Label
    Friend WithEvents lblUwagiDoOferty As System.Windows.Forms.Label
    Friend WithEvents cmdUwagi As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents imgLista As System.Windows.Forms.ImageList
    Friend WithEvents cmdZamowwPelveRex As System.Windows.Forms.Button
    Friend WithEvents cmdSortSumaZyskuMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortSumaZyskuRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortSumaOfertyMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortSumaOfertyRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortDataSporzadzeniaMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortDataSporzadzeniaRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortDataAlarmuMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortDataAlarmuRosnaco As System.Windows.Forms.Button
    Friend WithEvents imgSortLista As System.Windows.Forms.ImageList
    Friend WithEvents cmdKontakt As System.Windows.Forms.Button
    Friend WithEvents cmdSortPrawdopodobienstwoRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortPrawdopodobienstwoMalejaco As System.Windows.Forms.Button
    Friend WithEvents picBaner2 As System.Windows.Forms.PictureBox
    Friend WithEvents picBaner1 As System.Windows.Forms.PictureBox
    Friend WithEvents colSzanse As System.Windows.Forms.ColumnHeader
    Friend WithEvents tmrBanery As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tmrOnline As System.Windows.Forms.Timer
    Friend WithEvents tmrZamknijDefinitywnie As System.Windows.Forms.Timer

End Class
