<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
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
        Me.grpHaslo = New System.Windows.Forms.GroupBox()
        Me.chkHasloAktywne = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdHaslo = New System.Windows.Forms.Button()
        Me.txtHaslo2 = New System.Windows.Forms.TextBox()
        Me.txtHaslo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.grpDaneKlienta = New System.Windows.Forms.GroupBox()
        Me.txtNIP = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWWW = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTelefon = New System.Windows.Forms.MaskedTextBox()
        Me.lblBlad = New System.Windows.Forms.Label()
        Me.txtNazwisko = New System.Windows.Forms.TextBox()
        Me.txtImie = New System.Windows.Forms.TextBox()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdUzyjDomyslnychUstawienPoczty = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optSSLFalse = New System.Windows.Forms.RadioButton()
        Me.optSSLTrue = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.optAuthFalse = New System.Windows.Forms.RadioButton()
        Me.optAuthTrue = New System.Windows.Forms.RadioButton()
        Me.cmdWyslijMailaTestowego = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtSerwerSMTP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMailHaslo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdNadawcaToNazwisko = New System.Windows.Forms.Button()
        Me.cmdNadawcaToFirma = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNazwaNadawcy = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.grpParametryOfert = New System.Windows.Forms.GroupBox()
        Me.txtNumerOstatniejOferty = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvwKolory = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdZmienKolorListy2 = New System.Windows.Forms.Button()
        Me.cmdZmienKolorListy1 = New System.Windows.Forms.Button()
        Me.kolorDialog = New System.Windows.Forms.ColorDialog()
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdKopiujZPodstawowego = New System.Windows.Forms.Button()
        Me.cmdWyslijMailaTestowegoSPAM = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPortSPAM = New System.Windows.Forms.TextBox()
        Me.txtSerwerSMTPSPAM = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMailHasloSPAM = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtNazwaNadawcySPAM = New System.Windows.Forms.TextBox()
        Me.txtEmailSPAM = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.grpHaslo.SuspendLayout()
        Me.grpDaneKlienta.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grpParametryOfert.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpHaslo
        '
        Me.grpHaslo.Controls.Add(Me.chkHasloAktywne)
        Me.grpHaslo.Controls.Add(Me.Label3)
        Me.grpHaslo.Controls.Add(Me.cmdHaslo)
        Me.grpHaslo.Controls.Add(Me.txtHaslo2)
        Me.grpHaslo.Controls.Add(Me.txtHaslo)
        Me.grpHaslo.Controls.Add(Me.Label2)
        Me.grpHaslo.Controls.Add(Me.Label1)
        Me.grpHaslo.Location = New System.Drawing.Point(12, 229)
        Me.grpHaslo.Name = "grpHaslo"
        Me.grpHaslo.Size = New System.Drawing.Size(416, 145)
        Me.grpHaslo.TabIndex = 3
        Me.grpHaslo.TabStop = False
        Me.grpHaslo.Text = "Hasło zabezpieczające dostęp do tego programu"
        '
        'chkHasloAktywne
        '
        Me.chkHasloAktywne.AutoSize = True
        Me.chkHasloAktywne.Location = New System.Drawing.Point(10, 24)
        Me.chkHasloAktywne.Name = "chkHasloAktywne"
        Me.chkHasloAktywne.Size = New System.Drawing.Size(220, 17)
        Me.chkHasloAktywne.TabIndex = 9
        Me.chkHasloAktywne.Text = "uruchomienie programu po podaniu hasla"
        Me.chkHasloAktywne.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(336, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Uwaga, uruchomienie programu bez podania hasła będzie niemożliwe"
        '
        'cmdHaslo
        '
        Me.cmdHaslo.Location = New System.Drawing.Point(281, 52)
        Me.cmdHaslo.Name = "cmdHaslo"
        Me.cmdHaslo.Size = New System.Drawing.Size(121, 52)
        Me.cmdHaslo.TabIndex = 7
        Me.cmdHaslo.Text = "Zapisz haslo"
        Me.cmdHaslo.UseVisualStyleBackColor = True
        '
        'txtHaslo2
        '
        Me.txtHaslo2.Location = New System.Drawing.Point(107, 84)
        Me.txtHaslo2.MaxLength = 20
        Me.txtHaslo2.Name = "txtHaslo2"
        Me.txtHaslo2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHaslo2.Size = New System.Drawing.Size(149, 20)
        Me.txtHaslo2.TabIndex = 6
        '
        'txtHaslo
        '
        Me.txtHaslo.Location = New System.Drawing.Point(107, 56)
        Me.txtHaslo.MaxLength = 20
        Me.txtHaslo.Name = "txtHaslo"
        Me.txtHaslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHaslo.Size = New System.Drawing.Size(149, 20)
        Me.txtHaslo.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "powtórka hasła"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "hasło"
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(738, 560)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(164, 36)
        Me.cmdZamknij.TabIndex = 7
        Me.cmdZamknij.Text = "Zapisz i zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'grpDaneKlienta
        '
        Me.grpDaneKlienta.Controls.Add(Me.txtNIP)
        Me.grpDaneKlienta.Controls.Add(Me.Label15)
        Me.grpDaneKlienta.Controls.Add(Me.Label9)
        Me.grpDaneKlienta.Controls.Add(Me.txtWWW)
        Me.grpDaneKlienta.Controls.Add(Me.Label11)
        Me.grpDaneKlienta.Controls.Add(Me.txtTelefon)
        Me.grpDaneKlienta.Controls.Add(Me.lblBlad)
        Me.grpDaneKlienta.Controls.Add(Me.txtNazwisko)
        Me.grpDaneKlienta.Controls.Add(Me.txtImie)
        Me.grpDaneKlienta.Controls.Add(Me.txtFirma)
        Me.grpDaneKlienta.Controls.Add(Me.Label19)
        Me.grpDaneKlienta.Controls.Add(Me.Label18)
        Me.grpDaneKlienta.Controls.Add(Me.Label5)
        Me.grpDaneKlienta.Controls.Add(Me.Label4)
        Me.grpDaneKlienta.Location = New System.Drawing.Point(12, 12)
        Me.grpDaneKlienta.Name = "grpDaneKlienta"
        Me.grpDaneKlienta.Size = New System.Drawing.Size(416, 211)
        Me.grpDaneKlienta.TabIndex = 53
        Me.grpDaneKlienta.TabStop = False
        Me.grpDaneKlienta.Text = "Dane Twojej firmy"
        '
        'txtNIP
        '
        Me.txtNIP.Location = New System.Drawing.Point(107, 99)
        Me.txtNIP.Name = "txtNIP"
        Me.txtNIP.Size = New System.Drawing.Size(123, 20)
        Me.txtNIP.TabIndex = 68
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(60, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "NIP"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(3, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 12)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "www"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWWW
        '
        Me.txtWWW.Location = New System.Drawing.Point(107, 183)
        Me.txtWWW.Name = "txtWWW"
        Me.txtWWW.Size = New System.Drawing.Size(295, 20)
        Me.txtWWW.TabIndex = 65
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
        Me.txtNazwisko.Location = New System.Drawing.Point(107, 152)
        Me.txtNazwisko.Name = "txtNazwisko"
        Me.txtNazwisko.Size = New System.Drawing.Size(295, 20)
        Me.txtNazwisko.TabIndex = 4
        '
        'txtImie
        '
        Me.txtImie.Location = New System.Drawing.Point(107, 125)
        Me.txtImie.Name = "txtImie"
        Me.txtImie.Size = New System.Drawing.Size(295, 20)
        Me.txtImie.TabIndex = 3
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
        Me.Label19.Location = New System.Drawing.Point(6, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 12)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "Nazwisko"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(60, 135)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Imie"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdUzyjDomyslnychUstawienPoczty)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.cmdWyslijMailaTestowego)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtPort)
        Me.GroupBox2.Controls.Add(Me.txtSerwerSMTP)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtMailHaslo)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.cmdNadawcaToNazwisko)
        Me.GroupBox2.Controls.Add(Me.cmdNadawcaToFirma)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtNazwaNadawcy)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(442, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(460, 293)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mail podstawowy"
        '
        'cmdUzyjDomyslnychUstawienPoczty
        '
        Me.cmdUzyjDomyslnychUstawienPoczty.Location = New System.Drawing.Point(177, 151)
        Me.cmdUzyjDomyslnychUstawienPoczty.Name = "cmdUzyjDomyslnychUstawienPoczty"
        Me.cmdUzyjDomyslnychUstawienPoczty.Size = New System.Drawing.Size(259, 24)
        Me.cmdUzyjDomyslnychUstawienPoczty.TabIndex = 63
        Me.cmdUzyjDomyslnychUstawienPoczty.Text = "użyj domyślnych ustawień serwera pocztowego"
        Me.cmdUzyjDomyslnychUstawienPoczty.UseVisualStyleBackColor = True
        Me.cmdUzyjDomyslnychUstawienPoczty.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.optSSLFalse)
        Me.GroupBox4.Controls.Add(Me.optSSLTrue)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 206)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(150, 36)
        Me.GroupBox4.TabIndex = 61
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "SSL"
        Me.GroupBox4.Visible = False
        '
        'optSSLFalse
        '
        Me.optSSLFalse.AutoSize = True
        Me.optSSLFalse.Location = New System.Drawing.Point(10, 19)
        Me.optSSLFalse.Name = "optSSLFalse"
        Me.optSSLFalse.Size = New System.Drawing.Size(76, 17)
        Me.optSSLFalse.TabIndex = 20
        Me.optSSLFalse.TabStop = True
        Me.optSSLFalse.Text = "wyłączony"
        Me.optSSLFalse.UseVisualStyleBackColor = True
        '
        'optSSLTrue
        '
        Me.optSSLTrue.AutoSize = True
        Me.optSSLTrue.Location = New System.Drawing.Point(72, 19)
        Me.optSSLTrue.Name = "optSSLTrue"
        Me.optSSLTrue.Size = New System.Drawing.Size(71, 17)
        Me.optSSLTrue.TabIndex = 19
        Me.optSSLTrue.TabStop = True
        Me.optSSLTrue.Text = "włączony"
        Me.optSSLTrue.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optAuthFalse)
        Me.GroupBox5.Controls.Add(Me.optAuthTrue)
        Me.GroupBox5.Location = New System.Drawing.Point(177, 206)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(144, 36)
        Me.GroupBox5.TabIndex = 62
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "SPA"
        Me.GroupBox5.Visible = False
        '
        'optAuthFalse
        '
        Me.optAuthFalse.AutoSize = True
        Me.optAuthFalse.Location = New System.Drawing.Point(20, 19)
        Me.optAuthFalse.Name = "optAuthFalse"
        Me.optAuthFalse.Size = New System.Drawing.Size(76, 17)
        Me.optAuthFalse.TabIndex = 20
        Me.optAuthFalse.TabStop = True
        Me.optAuthFalse.Text = "wyłączony"
        Me.optAuthFalse.UseVisualStyleBackColor = True
        '
        'optAuthTrue
        '
        Me.optAuthTrue.AutoSize = True
        Me.optAuthTrue.Location = New System.Drawing.Point(64, 19)
        Me.optAuthTrue.Name = "optAuthTrue"
        Me.optAuthTrue.Size = New System.Drawing.Size(71, 17)
        Me.optAuthTrue.TabIndex = 19
        Me.optAuthTrue.TabStop = True
        Me.optAuthTrue.Text = "włączony"
        Me.optAuthTrue.UseVisualStyleBackColor = True
        '
        'cmdWyslijMailaTestowego
        '
        Me.cmdWyslijMailaTestowego.Location = New System.Drawing.Point(14, 248)
        Me.cmdWyslijMailaTestowego.Name = "cmdWyslijMailaTestowego"
        Me.cmdWyslijMailaTestowego.Size = New System.Drawing.Size(422, 27)
        Me.cmdWyslijMailaTestowego.TabIndex = 18
        Me.cmdWyslijMailaTestowego.Text = "Wyslij maila testowego"
        Me.cmdWyslijMailaTestowego.UseVisualStyleBackColor = True
        Me.cmdWyslijMailaTestowego.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(296, 189)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 19)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "port (zwykle 587)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(392, 189)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(44, 20)
        Me.txtPort.TabIndex = 16
        '
        'txtSerwerSMTP
        '
        Me.txtSerwerSMTP.Location = New System.Drawing.Point(177, 186)
        Me.txtSerwerSMTP.Name = "txtSerwerSMTP"
        Me.txtSerwerSMTP.Size = New System.Drawing.Size(113, 20)
        Me.txtSerwerSMTP.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(28, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "serwer SMTP"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMailHaslo
        '
        Me.txtMailHaslo.Location = New System.Drawing.Point(177, 125)
        Me.txtMailHaslo.Name = "txtMailHaslo"
        Me.txtMailHaslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMailHaslo.Size = New System.Drawing.Size(259, 20)
        Me.txtMailHaslo.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(23, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 16)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "hasło konta mailowego"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdNadawcaToNazwisko
        '
        Me.cmdNadawcaToNazwisko.Location = New System.Drawing.Point(287, 91)
        Me.cmdNadawcaToNazwisko.Name = "cmdNadawcaToNazwisko"
        Me.cmdNadawcaToNazwisko.Size = New System.Drawing.Size(149, 24)
        Me.cmdNadawcaToNazwisko.TabIndex = 11
        Me.cmdNadawcaToNazwisko.Text = "użyj imienia i nazwiska"
        Me.cmdNadawcaToNazwisko.UseVisualStyleBackColor = True
        '
        'cmdNadawcaToFirma
        '
        Me.cmdNadawcaToFirma.Location = New System.Drawing.Point(177, 91)
        Me.cmdNadawcaToFirma.Name = "cmdNadawcaToFirma"
        Me.cmdNadawcaToFirma.Size = New System.Drawing.Size(104, 24)
        Me.cmdNadawcaToFirma.TabIndex = 10
        Me.cmdNadawcaToFirma.Text = "użyj nazwy firmy"
        Me.cmdNadawcaToFirma.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(49, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 17)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "nazwa nadawcy"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNazwaNadawcy
        '
        Me.txtNazwaNadawcy.Location = New System.Drawing.Point(177, 61)
        Me.txtNazwaNadawcy.Name = "txtNazwaNadawcy"
        Me.txtNazwaNadawcy.Size = New System.Drawing.Size(259, 20)
        Me.txtNazwaNadawcy.TabIndex = 8
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(177, 29)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(259, 20)
        Me.txtEmail.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(51, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 25)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "e-mail"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(559, 560)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(164, 36)
        Me.cmdAnuluj.TabIndex = 56
        Me.cmdAnuluj.Text = "Zamknij bez zapisywania"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'grpParametryOfert
        '
        Me.grpParametryOfert.Controls.Add(Me.txtNumerOstatniejOferty)
        Me.grpParametryOfert.Controls.Add(Me.Label13)
        Me.grpParametryOfert.Location = New System.Drawing.Point(12, 551)
        Me.grpParametryOfert.Name = "grpParametryOfert"
        Me.grpParametryOfert.Size = New System.Drawing.Size(416, 54)
        Me.grpParametryOfert.TabIndex = 57
        Me.grpParametryOfert.TabStop = False
        Me.grpParametryOfert.Text = "Parametry ofert"
        '
        'txtNumerOstatniejOferty
        '
        Me.txtNumerOstatniejOferty.Location = New System.Drawing.Point(155, 25)
        Me.txtNumerOstatniejOferty.Name = "txtNumerOstatniejOferty"
        Me.txtNumerOstatniejOferty.Size = New System.Drawing.Size(51, 20)
        Me.txtNumerOstatniejOferty.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "numer ostatniej oferty"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lvwKolory)
        Me.GroupBox1.Controls.Add(Me.cmdZmienKolorListy2)
        Me.GroupBox1.Controls.Add(Me.cmdZmienKolorListy1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 144)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kolory"
        '
        'lvwKolory
        '
        Me.lvwKolory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwKolory.FullRowSelect = True
        Me.lvwKolory.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwKolory.HideSelection = False
        Me.lvwKolory.Location = New System.Drawing.Point(6, 26)
        Me.lvwKolory.MultiSelect = False
        Me.lvwKolory.Name = "lvwKolory"
        Me.lvwKolory.Size = New System.Drawing.Size(216, 99)
        Me.lvwKolory.TabIndex = 59
        Me.lvwKolory.UseCompatibleStateImageBehavior = False
        Me.lvwKolory.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Cecha"
        Me.ColumnHeader1.Width = 204
        '
        'cmdZmienKolorListy2
        '
        Me.cmdZmienKolorListy2.Location = New System.Drawing.Point(245, 76)
        Me.cmdZmienKolorListy2.Name = "cmdZmienKolorListy2"
        Me.cmdZmienKolorListy2.Size = New System.Drawing.Size(98, 44)
        Me.cmdZmienKolorListy2.TabIndex = 1
        Me.cmdZmienKolorListy2.Tag = "XC"
        Me.cmdZmienKolorListy2.Text = "Zmien ten kolor"
        Me.cmdZmienKolorListy2.UseVisualStyleBackColor = True
        '
        'cmdZmienKolorListy1
        '
        Me.cmdZmienKolorListy1.Location = New System.Drawing.Point(245, 26)
        Me.cmdZmienKolorListy1.Name = "cmdZmienKolorListy1"
        Me.cmdZmienKolorListy1.Size = New System.Drawing.Size(98, 44)
        Me.cmdZmienKolorListy1.TabIndex = 0
        Me.cmdZmienKolorListy1.Tag = "XC"
        Me.cmdZmienKolorListy1.Text = "Zmien ten kolor"
        Me.cmdZmienKolorListy1.UseVisualStyleBackColor = True
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(30, 611)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(384, 23)
        Me.rtb.TabIndex = 59
        Me.rtb.Text = ""
        Me.rtb.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdKopiujZPodstawowego)
        Me.GroupBox3.Controls.Add(Me.cmdWyslijMailaTestowegoSPAM)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtPortSPAM)
        Me.GroupBox3.Controls.Add(Me.txtSerwerSMTPSPAM)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtMailHasloSPAM)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.txtNazwaNadawcySPAM)
        Me.GroupBox3.Controls.Add(Me.txtEmailSPAM)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Location = New System.Drawing.Point(442, 313)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(460, 235)
        Me.GroupBox3.TabIndex = 60
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mail do wysyłki masowej reklamy"
        '
        'cmdKopiujZPodstawowego
        '
        Me.cmdKopiujZPodstawowego.Location = New System.Drawing.Point(16, 19)
        Me.cmdKopiujZPodstawowego.Name = "cmdKopiujZPodstawowego"
        Me.cmdKopiujZPodstawowego.Size = New System.Drawing.Size(420, 27)
        Me.cmdKopiujZPodstawowego.TabIndex = 19
        Me.cmdKopiujZPodstawowego.Text = "Kopiuj z konta podstawowego"
        Me.cmdKopiujZPodstawowego.UseVisualStyleBackColor = True
        '
        'cmdWyslijMailaTestowegoSPAM
        '
        Me.cmdWyslijMailaTestowegoSPAM.Location = New System.Drawing.Point(16, 190)
        Me.cmdWyslijMailaTestowegoSPAM.Name = "cmdWyslijMailaTestowegoSPAM"
        Me.cmdWyslijMailaTestowegoSPAM.Size = New System.Drawing.Size(422, 27)
        Me.cmdWyslijMailaTestowegoSPAM.TabIndex = 18
        Me.cmdWyslijMailaTestowegoSPAM.Text = "Wyslij maila testowego"
        Me.cmdWyslijMailaTestowegoSPAM.UseVisualStyleBackColor = True
        Me.cmdWyslijMailaTestowegoSPAM.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(331, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 19)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "port"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPortSPAM
        '
        Me.txtPortSPAM.Location = New System.Drawing.Point(392, 154)
        Me.txtPortSPAM.Name = "txtPortSPAM"
        Me.txtPortSPAM.Size = New System.Drawing.Size(44, 20)
        Me.txtPortSPAM.TabIndex = 16
        '
        'txtSerwerSMTPSPAM
        '
        Me.txtSerwerSMTPSPAM.Location = New System.Drawing.Point(177, 154)
        Me.txtSerwerSMTPSPAM.Name = "txtSerwerSMTPSPAM"
        Me.txtSerwerSMTPSPAM.Size = New System.Drawing.Size(135, 20)
        Me.txtSerwerSMTPSPAM.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(23, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(122, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "serwer SMTP"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMailHasloSPAM
        '
        Me.txtMailHasloSPAM.Location = New System.Drawing.Point(177, 124)
        Me.txtMailHasloSPAM.Name = "txtMailHasloSPAM"
        Me.txtMailHasloSPAM.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMailHasloSPAM.Size = New System.Drawing.Size(259, 20)
        Me.txtMailHasloSPAM.TabIndex = 13
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(23, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 16)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "hasło konta mailowego"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(49, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 17)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "nazwa nadawcy"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNazwaNadawcySPAM
        '
        Me.txtNazwaNadawcySPAM.Location = New System.Drawing.Point(177, 94)
        Me.txtNazwaNadawcySPAM.Name = "txtNazwaNadawcySPAM"
        Me.txtNazwaNadawcySPAM.Size = New System.Drawing.Size(259, 20)
        Me.txtNazwaNadawcySPAM.TabIndex = 8
        '
        'txtEmailSPAM
        '
        Me.txtEmailSPAM.Location = New System.Drawing.Point(177, 64)
        Me.txtEmailSPAM.Name = "txtEmailSPAM"
        Me.txtEmailSPAM.Size = New System.Drawing.Size(259, 20)
        Me.txtEmailSPAM.TabIndex = 6
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(51, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 25)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "e-mail"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(449, 572)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 20)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "id"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblId
        '
        Me.lblId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblId.Location = New System.Drawing.Point(490, 572)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(59, 20)
        Me.lblId.TabIndex = 62
        Me.lblId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 630)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.rtb)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpParametryOfert)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpDaneKlienta)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.grpHaslo)
        Me.Name = "frmSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ustawienia"
        Me.grpHaslo.ResumeLayout(False)
        Me.grpHaslo.PerformLayout()
        Me.grpDaneKlienta.ResumeLayout(False)
        Me.grpDaneKlienta.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grpParametryOfert.ResumeLayout(False)
        Me.grpParametryOfert.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHaslo As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdHaslo As System.Windows.Forms.Button
    Friend WithEvents txtHaslo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHaslo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents chkHasloAktywne As System.Windows.Forms.CheckBox
    Friend WithEvents grpDaneKlienta As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtWWW As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTelefon As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblBlad As System.Windows.Forms.Label
    Friend WithEvents txtNazwisko As System.Windows.Forms.TextBox
    Friend WithEvents txtImie As System.Windows.Forms.TextBox
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMailHaslo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdNadawcaToNazwisko As System.Windows.Forms.Button
    Friend WithEvents cmdNadawcaToFirma As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNazwaNadawcy As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtSerwerSMTP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents grpParametryOfert As System.Windows.Forms.GroupBox
    Friend WithEvents txtNumerOstatniejOferty As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdZmienKolorListy2 As System.Windows.Forms.Button
    Friend WithEvents cmdZmienKolorListy1 As System.Windows.Forms.Button
    Friend WithEvents kolorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents lvwKolory As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdWyslijMailaTestowego As System.Windows.Forms.Button
    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents txtNIP As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWyslijMailaTestowegoSPAM As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPortSPAM As System.Windows.Forms.TextBox
    Friend WithEvents txtSerwerSMTPSPAM As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMailHasloSPAM As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtNazwaNadawcySPAM As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailSPAM As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdKopiujZPodstawowego As System.Windows.Forms.Button
    Friend WithEvents optSSLFalse As System.Windows.Forms.RadioButton
    Friend WithEvents optSSLTrue As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents optAuthFalse As System.Windows.Forms.RadioButton
    Friend WithEvents optAuthTrue As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdUzyjDomyslnychUstawienPoczty As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
End Class
