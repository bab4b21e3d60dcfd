<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStronaPowitalna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStronaPowitalna))
        Me.lblWitaj = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblwww = New System.Windows.Forms.Label()
        Me.lblMail = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VisualStyler1 = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        Me.grpLogowanie = New System.Windows.Forms.GroupBox()
        Me.lblUdaneRecovery = New System.Windows.Forms.Label()
        Me.lblNieudaneRecovery = New System.Windows.Forms.Label()
        Me.cmdZaloguj = New System.Windows.Forms.Button()
        Me.cmdZapomnianeHaslo = New System.Windows.Forms.Button()
        Me.lblBladLogowania = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtHaslo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNumer = New System.Windows.Forms.TextBox()
        Me.grpRegulamin = New System.Windows.Forms.GroupBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.rtbRegulamin = New System.Windows.Forms.RichTextBox()
        Me.chkAkceptRegulaminu = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.tmrCzekaj = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLogowanie.SuspendLayout()
        Me.grpRegulamin.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblWitaj
        '
        Me.lblWitaj.AutoSize = True
        Me.lblWitaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWitaj.Location = New System.Drawing.Point(432, 24)
        Me.lblWitaj.Name = "lblWitaj"
        Me.lblWitaj.Size = New System.Drawing.Size(528, 25)
        Me.lblWitaj.TabIndex = 0
        Me.lblWitaj.Text = "Witaj w programie do ofertowania firmy PelveRex.pl"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(298, 181)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'lblwww
        '
        Me.lblwww.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblwww.Location = New System.Drawing.Point(12, 238)
        Me.lblwww.Name = "lblwww"
        Me.lblwww.Size = New System.Drawing.Size(309, 26)
        Me.lblwww.TabIndex = 10
        Me.lblwww.Text = "PelveRex.pl"
        '
        'lblMail
        '
        Me.lblMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMail.Location = New System.Drawing.Point(12, 280)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(309, 26)
        Me.lblMail.TabIndex = 11
        Me.lblMail.Text = "biuro@sklep.example"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 318)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(309, 26)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "00 000 00 00  do 05"
        '
        'VisualStyler1
        '
        Me.VisualStyler1.HostForm = Me
        Me.VisualStyler1.License = CType(resources.GetObject("VisualStyler1.License"), SkinSoft.VisualStyler.Licensing.VisualStylerLicense)
        Me.VisualStyler1.LoadVisualStyle(Nothing, "Office2010 (Silver).vssf")
        '
        'grpLogowanie
        '
        Me.grpLogowanie.Controls.Add(Me.lblUdaneRecovery)
        Me.grpLogowanie.Controls.Add(Me.lblNieudaneRecovery)
        Me.grpLogowanie.Controls.Add(Me.cmdZaloguj)
        Me.grpLogowanie.Controls.Add(Me.cmdZapomnianeHaslo)
        Me.grpLogowanie.Controls.Add(Me.lblBladLogowania)
        Me.grpLogowanie.Controls.Add(Me.Label4)
        Me.grpLogowanie.Controls.Add(Me.txtHaslo)
        Me.grpLogowanie.Controls.Add(Me.Label3)
        Me.grpLogowanie.Controls.Add(Me.Label2)
        Me.grpLogowanie.Controls.Add(Me.txtNumer)
        Me.grpLogowanie.Location = New System.Drawing.Point(404, 74)
        Me.grpLogowanie.Name = "grpLogowanie"
        Me.grpLogowanie.Size = New System.Drawing.Size(715, 335)
        Me.grpLogowanie.TabIndex = 18
        Me.grpLogowanie.TabStop = False
        Me.grpLogowanie.Text = "Logowanie"
        '
        'lblUdaneRecovery
        '
        Me.lblUdaneRecovery.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUdaneRecovery.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblUdaneRecovery.Location = New System.Drawing.Point(421, 118)
        Me.lblUdaneRecovery.Name = "lblUdaneRecovery"
        Me.lblUdaneRecovery.Size = New System.Drawing.Size(244, 80)
        Me.lblUdaneRecovery.TabIndex = 27
        Me.lblUdaneRecovery.Text = "Dane do logowania zostały wysłane na email."
        Me.lblUdaneRecovery.Visible = False
        '
        'lblNieudaneRecovery
        '
        Me.lblNieudaneRecovery.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNieudaneRecovery.ForeColor = System.Drawing.Color.Red
        Me.lblNieudaneRecovery.Location = New System.Drawing.Point(421, 126)
        Me.lblNieudaneRecovery.Name = "lblNieudaneRecovery"
        Me.lblNieudaneRecovery.Size = New System.Drawing.Size(244, 80)
        Me.lblNieudaneRecovery.TabIndex = 26
        Me.lblNieudaneRecovery.Text = "Podany adres email nie jest zarejestrowany."
        Me.lblNieudaneRecovery.Visible = False
        '
        'cmdZaloguj
        '
        Me.cmdZaloguj.Location = New System.Drawing.Point(149, 244)
        Me.cmdZaloguj.Name = "cmdZaloguj"
        Me.cmdZaloguj.Size = New System.Drawing.Size(222, 62)
        Me.cmdZaloguj.TabIndex = 25
        Me.cmdZaloguj.Text = "Zaloguj"
        Me.cmdZaloguj.UseVisualStyleBackColor = True
        '
        'cmdZapomnianeHaslo
        '
        Me.cmdZapomnianeHaslo.Location = New System.Drawing.Point(443, 244)
        Me.cmdZapomnianeHaslo.Name = "cmdZapomnianeHaslo"
        Me.cmdZapomnianeHaslo.Size = New System.Drawing.Size(222, 62)
        Me.cmdZapomnianeHaslo.TabIndex = 24
        Me.cmdZapomnianeHaslo.Text = "Nie pamiętam hasła"
        Me.cmdZapomnianeHaslo.UseVisualStyleBackColor = True
        '
        'lblBladLogowania
        '
        Me.lblBladLogowania.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBladLogowania.ForeColor = System.Drawing.Color.Red
        Me.lblBladLogowania.Location = New System.Drawing.Point(421, 120)
        Me.lblBladLogowania.Name = "lblBladLogowania"
        Me.lblBladLogowania.Size = New System.Drawing.Size(244, 80)
        Me.lblBladLogowania.TabIndex = 23
        Me.lblBladLogowania.Text = "Podane dane są nieprawidłowe, wpisz dane ponownie. "
        Me.lblBladLogowania.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(668, 74)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'txtHaslo
        '
        Me.txtHaslo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtHaslo.Location = New System.Drawing.Point(231, 168)
        Me.txtHaslo.Name = "txtHaslo"
        Me.txtHaslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHaslo.Size = New System.Drawing.Size(140, 22)
        Me.txtHaslo.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(45, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 28)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "hasło"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(45, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 28)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "numer klienta lub e-mail"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumer
        '
        Me.txtNumer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNumer.Location = New System.Drawing.Point(231, 126)
        Me.txtNumer.Name = "txtNumer"
        Me.txtNumer.Size = New System.Drawing.Size(140, 22)
        Me.txtNumer.TabIndex = 18
        '
        'grpRegulamin
        '
        Me.grpRegulamin.Controls.Add(Me.cmdOK)
        Me.grpRegulamin.Controls.Add(Me.rtbRegulamin)
        Me.grpRegulamin.Controls.Add(Me.chkAkceptRegulaminu)
        Me.grpRegulamin.Controls.Add(Me.Label6)
        Me.grpRegulamin.Location = New System.Drawing.Point(1141, 72)
        Me.grpRegulamin.Name = "grpRegulamin"
        Me.grpRegulamin.Size = New System.Drawing.Size(715, 337)
        Me.grpRegulamin.TabIndex = 23
        Me.grpRegulamin.TabStop = False
        Me.grpRegulamin.Text = "Regulamin"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(449, 252)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(222, 62)
        Me.cmdOK.TabIndex = 25
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'rtbRegulamin
        '
        Me.rtbRegulamin.Location = New System.Drawing.Point(33, 73)
        Me.rtbRegulamin.Name = "rtbRegulamin"
        Me.rtbRegulamin.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbRegulamin.Size = New System.Drawing.Size(651, 161)
        Me.rtbRegulamin.TabIndex = 24
        Me.rtbRegulamin.Text = ""
        '
        'chkAkceptRegulaminu
        '
        Me.chkAkceptRegulaminu.AutoSize = True
        Me.chkAkceptRegulaminu.Location = New System.Drawing.Point(33, 255)
        Me.chkAkceptRegulaminu.Name = "chkAkceptRegulaminu"
        Me.chkAkceptRegulaminu.Size = New System.Drawing.Size(309, 17)
        Me.chkAkceptRegulaminu.TabIndex = 24
        Me.chkAkceptRegulaminu.Text = "akceptuję postanowienia regulaminu korzystania z programu"
        Me.chkAkceptRegulaminu.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(668, 52)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Przed rozpoczęciem korzystania z programu zostaną zaktualizowane bazy danych towa" & _
    "rów, kategorii i zdjęć. Na pulpicie został umieszczony skrót do programu"
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(15, 379)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(107, 30)
        Me.cmdAnuluj.TabIndex = 25
        Me.cmdAnuluj.Text = "Anuluj"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'tmrCzekaj
        '
        Me.tmrCzekaj.Interval = 2000
        '
        'frmStronaPowitalna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1129, 426)
        Me.Controls.Add(Me.grpRegulamin)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.grpLogowanie)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.lblwww)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblWitaj)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmStronaPowitalna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PelveRex.pl"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualStyler1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLogowanie.ResumeLayout(False)
        Me.grpLogowanie.PerformLayout()
        Me.grpRegulamin.ResumeLayout(False)
        Me.grpRegulamin.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblWitaj As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblwww As System.Windows.Forms.Label
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents VisualStyler1 As SkinSoft.VisualStyler.VisualStyler
    Friend WithEvents chkAkceptRegulaminu As System.Windows.Forms.CheckBox
    Friend WithEvents grpLogowanie As System.Windows.Forms.GroupBox
    Friend WithEvents grpRegulamin As System.Windows.Forms.GroupBox
    Friend WithEvents rtbRegulamin As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtHaslo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNumer As System.Windows.Forms.TextBox
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdZaloguj As System.Windows.Forms.Button
    Friend WithEvents cmdZapomnianeHaslo As System.Windows.Forms.Button
    Friend WithEvents lblBladLogowania As System.Windows.Forms.Label
    Friend WithEvents lblNieudaneRecovery As System.Windows.Forms.Label
    Friend WithEvents lblUdaneRecovery As System.Windows.Forms.Label
    Friend WithEvents tmrCzekaj As System.Windows.Forms.Timer
End Class
