<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTowary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTowary))
        Me.lvwSpis = New System.Windows.Forms.ListView()
        Me.colSymbol = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colId = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colNazwa = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZakupNetto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZakupBrutto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSprzedazNetto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colSprzedazBrutto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZyskNetto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colZyskBrutto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colMarza = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tvwKategorie = New System.Windows.Forms.TreeView()
        Me.imgKategorie = New System.Windows.Forms.ImageList(Me.components)
        Me.txtSzukaj = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.cmdWybierziZamknij = New System.Windows.Forms.Button()
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.lblIle = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvwSpecyfikacja = New System.Windows.Forms.ListView()
        Me.cmdSortCenaRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortCenaMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortAlfabetMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortAlfabetRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortIdMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortIdRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortTrafnoscRosnaco = New System.Windows.Forms.Button()
        Me.cmdSortTrafnoscMalejaco = New System.Windows.Forms.Button()
        Me.imgLista = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrFocus = New System.Windows.Forms.Timer(Me.components)
        Me.picZdjecie = New System.Windows.Forms.PictureBox()
        Me.picKarta = New System.Windows.Forms.PictureBox()
        Me.cmdSortCenaZakupuMalejaco = New System.Windows.Forms.Button()
        Me.cmdSortCenaZakupuRosnaco = New System.Windows.Forms.Button()
        Me.lblAktualnySort = New System.Windows.Forms.Label()
        Me.cmdKategoria = New System.Windows.Forms.Button()
        CType(Me.picZdjecie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKarta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvwSpis
        '
        Me.lvwSpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvwSpis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colSymbol, Me.colId, Me.colNazwa, Me.colZakupNetto, Me.colZakupBrutto, Me.colSprzedazNetto, Me.colSprzedazBrutto, Me.colZyskNetto, Me.colZyskBrutto, Me.colMarza})
        Me.lvwSpis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lvwSpis.FullRowSelect = True
        Me.lvwSpis.GridLines = True
        Me.lvwSpis.HideSelection = False
        Me.lvwSpis.Location = New System.Drawing.Point(300, 38)
        Me.lvwSpis.MultiSelect = False
        Me.lvwSpis.Name = "lvwSpis"
        Me.lvwSpis.Size = New System.Drawing.Size(960, 330)
        Me.lvwSpis.TabIndex = 47
        Me.lvwSpis.UseCompatibleStateImageBehavior = False
        Me.lvwSpis.View = System.Windows.Forms.View.Details
        '
        'colSymbol
        '
        Me.colSymbol.Text = "Symbol"
        Me.colSymbol.Width = 145
        '
        'colId
        '
        Me.colId.Text = "id"
        Me.colId.Width = 45
        '
        'colNazwa
        '
        Me.colNazwa.Text = "Nazwa oryginalna"
        Me.colNazwa.Width = 150
        '
        'colZakupNetto
        '
        Me.colZakupNetto.Text = "zakup n."
        Me.colZakupNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZakupNetto.Width = 90
        '
        'colZakupBrutto
        '
        Me.colZakupBrutto.Text = "zakup b."
        Me.colZakupBrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZakupBrutto.Width = 90
        '
        'colSprzedazNetto
        '
        Me.colSprzedazNetto.Text = "sugerowana n."
        Me.colSprzedazNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSprzedazNetto.Width = 90
        '
        'colSprzedazBrutto
        '
        Me.colSprzedazBrutto.Text = "sugerowana b."
        Me.colSprzedazBrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colSprzedazBrutto.Width = 90
        '
        'colZyskNetto
        '
        Me.colZyskNetto.Text = "zysk n."
        Me.colZyskNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZyskNetto.Width = 90
        '
        'colZyskBrutto
        '
        Me.colZyskBrutto.Text = "zysk b."
        Me.colZyskBrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.colZyskBrutto.Width = 90
        '
        'colMarza
        '
        Me.colMarza.Text = "marza"
        Me.colMarza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tvwKategorie
        '
        Me.tvwKategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tvwKategorie.ImageKey = "z_PUSTAK.png"
        Me.tvwKategorie.ImageList = Me.imgKategorie
        Me.tvwKategorie.Location = New System.Drawing.Point(6, 12)
        Me.tvwKategorie.Name = "tvwKategorie"
        Me.tvwKategorie.SelectedImageIndex = 0
        Me.tvwKategorie.Size = New System.Drawing.Size(283, 705)
        Me.tvwKategorie.TabIndex = 48
        '
        'imgKategorie
        '
        Me.imgKategorie.ImageStream = CType(resources.GetObject("imgKategorie.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgKategorie.TransparentColor = System.Drawing.Color.Transparent
        Me.imgKategorie.Images.SetKeyName(0, "a.png")
        Me.imgKategorie.Images.SetKeyName(1, "b.png")
        Me.imgKategorie.Images.SetKeyName(2, "c.png")
        Me.imgKategorie.Images.SetKeyName(3, "d.png")
        Me.imgKategorie.Images.SetKeyName(4, "e.png")
        Me.imgKategorie.Images.SetKeyName(5, "f.png")
        Me.imgKategorie.Images.SetKeyName(6, "g.png")
        Me.imgKategorie.Images.SetKeyName(7, "h.png")
        Me.imgKategorie.Images.SetKeyName(8, "i.png")
        Me.imgKategorie.Images.SetKeyName(9, "j.png")
        Me.imgKategorie.Images.SetKeyName(10, "k.png")
        Me.imgKategorie.Images.SetKeyName(11, "l.png")
        Me.imgKategorie.Images.SetKeyName(12, "m.png")
        Me.imgKategorie.Images.SetKeyName(13, "n.png")
        Me.imgKategorie.Images.SetKeyName(14, "o.png")
        Me.imgKategorie.Images.SetKeyName(15, "p.png")
        Me.imgKategorie.Images.SetKeyName(16, "q.png")
        Me.imgKategorie.Images.SetKeyName(17, "r.png")
        Me.imgKategorie.Images.SetKeyName(18, "s.png")
        Me.imgKategorie.Images.SetKeyName(19, "t.png")
        Me.imgKategorie.Images.SetKeyName(20, "u.png")
        Me.imgKategorie.Images.SetKeyName(21, "v.png")
        Me.imgKategorie.Images.SetKeyName(22, "w.png")
        Me.imgKategorie.Images.SetKeyName(23, "x.png")
        Me.imgKategorie.Images.SetKeyName(24, "y.png")
        Me.imgKategorie.Images.SetKeyName(25, "z.png")
        Me.imgKategorie.Images.SetKeyName(26, "z_1.png")
        Me.imgKategorie.Images.SetKeyName(27, "z_PUSTAK.png")
        '
        'txtSzukaj
        '
        Me.txtSzukaj.Location = New System.Drawing.Point(300, 12)
        Me.txtSzukaj.Name = "txtSzukaj"
        Me.txtSzukaj.Size = New System.Drawing.Size(110, 20)
        Me.txtSzukaj.TabIndex = 50
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(416, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "min 3 znaki"
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdZamknij.Location = New System.Drawing.Point(1175, 503)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(79, 82)
        Me.cmdZamknij.TabIndex = 52
        Me.cmdZamknij.Text = "Zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'cmdWybierziZamknij
        '
        Me.cmdWybierziZamknij.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdWybierziZamknij.Location = New System.Drawing.Point(1177, 606)
        Me.cmdWybierziZamknij.Name = "cmdWybierziZamknij"
        Me.cmdWybierziZamknij.Size = New System.Drawing.Size(75, 111)
        Me.cmdWybierziZamknij.TabIndex = 53
        Me.cmdWybierziZamknij.Text = "wybierz i zamknij"
        Me.cmdWybierziZamknij.UseVisualStyleBackColor = True
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(47, 387)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(257, 328)
        Me.rtb.TabIndex = 54
        Me.rtb.Text = ""
        Me.rtb.Visible = False
        '
        'lblIle
        '
        Me.lblIle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIle.Location = New System.Drawing.Point(1235, 15)
        Me.lblIle.Name = "lblIle"
        Me.lblIle.Size = New System.Drawing.Size(28, 13)
        Me.lblIle.TabIndex = 56
        Me.lblIle.Text = "000"
        Me.lblIle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Cecha"
        Me.ColumnHeader1.Width = 165
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Wartosc"
        Me.ColumnHeader2.Width = 295
        '
        'lvwSpecyfikacja
        '
        Me.lvwSpecyfikacja.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvwSpecyfikacja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lvwSpecyfikacja.FullRowSelect = True
        Me.lvwSpecyfikacja.HideSelection = False
        Me.lvwSpecyfikacja.Location = New System.Drawing.Point(686, 374)
        Me.lvwSpecyfikacja.MultiSelect = False
        Me.lvwSpecyfikacja.Name = "lvwSpecyfikacja"
        Me.lvwSpecyfikacja.Size = New System.Drawing.Size(483, 341)
        Me.lvwSpecyfikacja.TabIndex = 57
        Me.lvwSpecyfikacja.UseCompatibleStateImageBehavior = False
        Me.lvwSpecyfikacja.View = System.Windows.Forms.View.Details
        '
        'cmdSortCenaRosnaco
        '
        Me.cmdSortCenaRosnaco.Image = CType(resources.GetObject("cmdSortCenaRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortCenaRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortCenaRosnaco.Location = New System.Drawing.Point(734, 8)
        Me.cmdSortCenaRosnaco.Name = "cmdSortCenaRosnaco"
        Me.cmdSortCenaRosnaco.Size = New System.Drawing.Size(114, 24)
        Me.cmdSortCenaRosnaco.TabIndex = 59
        Me.cmdSortCenaRosnaco.Tag = "1"
        Me.cmdSortCenaRosnaco.Text = "cena sprzedaży"
        Me.cmdSortCenaRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortCenaMalejaco
        '
        Me.cmdSortCenaMalejaco.Image = CType(resources.GetObject("cmdSortCenaMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortCenaMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortCenaMalejaco.Location = New System.Drawing.Point(854, 9)
        Me.cmdSortCenaMalejaco.Name = "cmdSortCenaMalejaco"
        Me.cmdSortCenaMalejaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortCenaMalejaco.TabIndex = 60
        Me.cmdSortCenaMalejaco.Tag = "2"
        Me.cmdSortCenaMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortAlfabetMalejaco
        '
        Me.cmdSortAlfabetMalejaco.Image = CType(resources.GetObject("cmdSortAlfabetMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortAlfabetMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortAlfabetMalejaco.Location = New System.Drawing.Point(1201, 8)
        Me.cmdSortAlfabetMalejaco.Name = "cmdSortAlfabetMalejaco"
        Me.cmdSortAlfabetMalejaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortAlfabetMalejaco.TabIndex = 62
        Me.cmdSortAlfabetMalejaco.Tag = "6"
        Me.cmdSortAlfabetMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortAlfabetRosnaco
        '
        Me.cmdSortAlfabetRosnaco.Image = CType(resources.GetObject("cmdSortAlfabetRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortAlfabetRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortAlfabetRosnaco.Location = New System.Drawing.Point(1124, 8)
        Me.cmdSortAlfabetRosnaco.Name = "cmdSortAlfabetRosnaco"
        Me.cmdSortAlfabetRosnaco.Size = New System.Drawing.Size(71, 24)
        Me.cmdSortAlfabetRosnaco.TabIndex = 61
        Me.cmdSortAlfabetRosnaco.Tag = "5"
        Me.cmdSortAlfabetRosnaco.Text = "alfabet"
        Me.cmdSortAlfabetRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortIdMalejaco
        '
        Me.cmdSortIdMalejaco.Image = CType(resources.GetObject("cmdSortIdMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortIdMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortIdMalejaco.Location = New System.Drawing.Point(1090, 8)
        Me.cmdSortIdMalejaco.Name = "cmdSortIdMalejaco"
        Me.cmdSortIdMalejaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortIdMalejaco.TabIndex = 64
        Me.cmdSortIdMalejaco.Tag = "4"
        Me.cmdSortIdMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortIdRosnaco
        '
        Me.cmdSortIdRosnaco.Image = CType(resources.GetObject("cmdSortIdRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortIdRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortIdRosnaco.Location = New System.Drawing.Point(1034, 8)
        Me.cmdSortIdRosnaco.Name = "cmdSortIdRosnaco"
        Me.cmdSortIdRosnaco.Size = New System.Drawing.Size(50, 24)
        Me.cmdSortIdRosnaco.TabIndex = 63
        Me.cmdSortIdRosnaco.Tag = "3"
        Me.cmdSortIdRosnaco.Text = "id"
        Me.cmdSortIdRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortTrafnoscRosnaco
        '
        Me.cmdSortTrafnoscRosnaco.Image = CType(resources.GetObject("cmdSortTrafnoscRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortTrafnoscRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortTrafnoscRosnaco.Location = New System.Drawing.Point(700, 8)
        Me.cmdSortTrafnoscRosnaco.Name = "cmdSortTrafnoscRosnaco"
        Me.cmdSortTrafnoscRosnaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortTrafnoscRosnaco.TabIndex = 66
        Me.cmdSortTrafnoscRosnaco.Tag = "8"
        Me.cmdSortTrafnoscRosnaco.UseVisualStyleBackColor = True
        '
        'cmdSortTrafnoscMalejaco
        '
        Me.cmdSortTrafnoscMalejaco.Image = CType(resources.GetObject("cmdSortTrafnoscMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortTrafnoscMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortTrafnoscMalejaco.Location = New System.Drawing.Point(610, 8)
        Me.cmdSortTrafnoscMalejaco.Name = "cmdSortTrafnoscMalejaco"
        Me.cmdSortTrafnoscMalejaco.Size = New System.Drawing.Size(84, 24)
        Me.cmdSortTrafnoscMalejaco.TabIndex = 65
        Me.cmdSortTrafnoscMalejaco.Tag = "7"
        Me.cmdSortTrafnoscMalejaco.Text = "trafność"
        Me.cmdSortTrafnoscMalejaco.UseVisualStyleBackColor = True
        '
        'imgLista
        '
        Me.imgLista.ImageStream = CType(resources.GetObject("imgLista.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLista.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLista.Images.SetKeyName(0, "ARROW_DOWN.png")
        Me.imgLista.Images.SetKeyName(1, "ARROW_UP.png")
        Me.imgLista.Images.SetKeyName(2, "ARROW_DOWN_RED.png")
        Me.imgLista.Images.SetKeyName(3, "ARROW_UP_RED.png")
        '
        'tmrFocus
        '
        '
        'picZdjecie
        '
        Me.picZdjecie.Location = New System.Drawing.Point(300, 374)
        Me.picZdjecie.Name = "picZdjecie"
        Me.picZdjecie.Size = New System.Drawing.Size(380, 328)
        Me.picZdjecie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picZdjecie.TabIndex = 59
        Me.picZdjecie.TabStop = False
        '
        'picKarta
        '
        Me.picKarta.Location = New System.Drawing.Point(1177, 374)
        Me.picKarta.Name = "picKarta"
        Me.picKarta.Size = New System.Drawing.Size(75, 107)
        Me.picKarta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picKarta.TabIndex = 67
        Me.picKarta.TabStop = False
        '
        'cmdSortCenaZakupuMalejaco
        '
        Me.cmdSortCenaZakupuMalejaco.Image = CType(resources.GetObject("cmdSortCenaZakupuMalejaco.Image"), System.Drawing.Image)
        Me.cmdSortCenaZakupuMalejaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortCenaZakupuMalejaco.Location = New System.Drawing.Point(997, 8)
        Me.cmdSortCenaZakupuMalejaco.Name = "cmdSortCenaZakupuMalejaco"
        Me.cmdSortCenaZakupuMalejaco.Size = New System.Drawing.Size(28, 24)
        Me.cmdSortCenaZakupuMalejaco.TabIndex = 69
        Me.cmdSortCenaZakupuMalejaco.Tag = "10"
        Me.cmdSortCenaZakupuMalejaco.UseVisualStyleBackColor = True
        '
        'cmdSortCenaZakupuRosnaco
        '
        Me.cmdSortCenaZakupuRosnaco.Image = CType(resources.GetObject("cmdSortCenaZakupuRosnaco.Image"), System.Drawing.Image)
        Me.cmdSortCenaZakupuRosnaco.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSortCenaZakupuRosnaco.Location = New System.Drawing.Point(888, 8)
        Me.cmdSortCenaZakupuRosnaco.Name = "cmdSortCenaZakupuRosnaco"
        Me.cmdSortCenaZakupuRosnaco.Size = New System.Drawing.Size(103, 24)
        Me.cmdSortCenaZakupuRosnaco.TabIndex = 68
        Me.cmdSortCenaZakupuRosnaco.Tag = "9"
        Me.cmdSortCenaZakupuRosnaco.Text = "cena zakupu"
        Me.cmdSortCenaZakupuRosnaco.UseVisualStyleBackColor = True
        '
        'lblAktualnySort
        '
        Me.lblAktualnySort.AutoSize = True
        Me.lblAktualnySort.Location = New System.Drawing.Point(489, 707)
        Me.lblAktualnySort.Name = "lblAktualnySort"
        Me.lblAktualnySort.Size = New System.Drawing.Size(24, 13)
        Me.lblAktualnySort.TabIndex = 70
        Me.lblAktualnySort.Text = "sort"
        Me.lblAktualnySort.Visible = False
        '
        'cmdKategoria
        '
        Me.cmdKategoria.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdKategoria.Location = New System.Drawing.Point(487, 8)
        Me.cmdKategoria.Name = "cmdKategoria"
        Me.cmdKategoria.Size = New System.Drawing.Size(107, 24)
        Me.cmdKategoria.TabIndex = 71
        Me.cmdKategoria.Text = "kategoria"
        Me.cmdKategoria.UseVisualStyleBackColor = True
        Me.cmdKategoria.Visible = False
        '
        'frmTowary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.cmdKategoria)
        Me.Controls.Add(Me.lblAktualnySort)
        Me.Controls.Add(Me.cmdSortCenaZakupuMalejaco)
        Me.Controls.Add(Me.cmdSortCenaZakupuRosnaco)
        Me.Controls.Add(Me.picKarta)
        Me.Controls.Add(Me.picZdjecie)
        Me.Controls.Add(Me.rtb)
        Me.Controls.Add(Me.cmdSortTrafnoscRosnaco)
        Me.Controls.Add(Me.cmdSortTrafnoscMalejaco)
        Me.Controls.Add(Me.cmdSortIdMalejaco)
        Me.Controls.Add(Me.cmdSortIdRosnaco)
        Me.Controls.Add(Me.cmdSortAlfabetMalejaco)
        Me.Controls.Add(Me.cmdSortAlfabetRosnaco)
        Me.Controls.Add(Me.cmdSortCenaMalejaco)
        Me.Controls.Add(Me.cmdSortCenaRosnaco)
        Me.Controls.Add(Me.lvwSpecyfikacja)
        Me.Controls.Add(Me.lblIle)
        Me.Controls.Add(Me.cmdWybierziZamknij)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSzukaj)
        Me.Controls.Add(Me.tvwKategorie)
        Me.Controls.Add(Me.lvwSpis)
        Me.MinimumSize = New System.Drawing.Size(1280, 768)
        Me.Name = "frmTowary"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Spis towarow"
        CType(Me.picZdjecie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKarta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvwSpis As System.Windows.Forms.ListView
    Friend WithEvents colSymbol As System.Windows.Forms.ColumnHeader
    Friend WithEvents colId As System.Windows.Forms.ColumnHeader
    Friend WithEvents colNazwa As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZakupNetto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZakupBrutto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSprzedazNetto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSprzedazBrutto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZyskNetto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colZyskBrutto As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMarza As System.Windows.Forms.ColumnHeader
    Friend WithEvents tvwKategorie As System.Windows.Forms.TreeView
    Friend WithEvents txtSzukaj As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents cmdWybierziZamknij As System.Windows.Forms.Button
    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents lblIle As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvwSpecyfikacja As System.Windows.Forms.ListView
    Friend WithEvents cmdSortCenaRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortCenaMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortAlfabetMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortAlfabetRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortIdMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortIdRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortTrafnoscRosnaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortTrafnoscMalejaco As System.Windows.Forms.Button
    Friend WithEvents imgLista As System.Windows.Forms.ImageList
    Friend WithEvents tmrFocus As System.Windows.Forms.Timer
    Friend WithEvents imgKategorie As System.Windows.Forms.ImageList
    Friend WithEvents picZdjecie As System.Windows.Forms.PictureBox
    Friend WithEvents picKarta As System.Windows.Forms.PictureBox
    Friend WithEvents cmdSortCenaZakupuMalejaco As System.Windows.Forms.Button
    Friend WithEvents cmdSortCenaZakupuRosnaco As System.Windows.Forms.Button
    Friend WithEvents lblAktualnySort As System.Windows.Forms.Label
    Friend WithEvents cmdKategoria As System.Windows.Forms.Button
End Class
