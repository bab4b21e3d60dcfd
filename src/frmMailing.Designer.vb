<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailing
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpObsluga = New System.Windows.Forms.GroupBox
        Me.cmdKasujWysylki = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdKasowanie = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblKoment = New System.Windows.Forms.Label
        Me.txtMail = New System.Windows.Forms.TextBox
        Me.cmdDodaj = New System.Windows.Forms.Button
        Me.lblIle = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSzukaj = New System.Windows.Forms.TextBox
        Me.lvwSpis = New System.Windows.Forms.ListView
        Me.colId = New System.Windows.Forms.ColumnHeader
        Me.colMail = New System.Windows.Forms.ColumnHeader
        Me.colData = New System.Windows.Forms.ColumnHeader
        Me.lblKoment1 = New System.Windows.Forms.Label
        Me.rtbKoment = New System.Windows.Forms.RichTextBox
        Me.cmdImportujDane = New System.Windows.Forms.Button
        Me.rtbImport = New System.Windows.Forms.RichTextBox
        Me.grpWysylka = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTytul = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblIleNieWyslanych = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblIleWyslanych = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmdWyslij = New System.Windows.Forms.Button
        Me.rtbOpisWysylki = New System.Windows.Forms.RichTextBox
        Me.lblIleStaty = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmdZamknij = New System.Windows.Forms.Button
        Me.cmdWysylka = New System.Windows.Forms.Button
        Me.cmdEdycja = New System.Windows.Forms.Button
        Me.cmdKasujWszystkieMaile = New System.Windows.Forms.Button
        Me.grpObsluga.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpWysylka.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(556, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(410, 21)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "W poniższe pole możesz wkleić adresy mailowe, aby je zaimportować do systemu."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(556, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(363, 21)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Adresy muszą być umieszczone po jednym w każdym wierszu."
        '
        'grpObsluga
        '
        Me.grpObsluga.Controls.Add(Me.cmdKasujWszystkieMaile)
        Me.grpObsluga.Controls.Add(Me.cmdKasujWysylki)
        Me.grpObsluga.Controls.Add(Me.Label5)
        Me.grpObsluga.Controls.Add(Me.Label1)
        Me.grpObsluga.Controls.Add(Me.cmdKasowanie)
        Me.grpObsluga.Controls.Add(Me.GroupBox2)
        Me.grpObsluga.Controls.Add(Me.lblIle)
        Me.grpObsluga.Controls.Add(Me.Label2)
        Me.grpObsluga.Controls.Add(Me.txtSzukaj)
        Me.grpObsluga.Controls.Add(Me.lvwSpis)
        Me.grpObsluga.Controls.Add(Me.lblKoment1)
        Me.grpObsluga.Controls.Add(Me.rtbKoment)
        Me.grpObsluga.Controls.Add(Me.cmdImportujDane)
        Me.grpObsluga.Controls.Add(Me.rtbImport)
        Me.grpObsluga.Controls.Add(Me.Label3)
        Me.grpObsluga.Controls.Add(Me.Label4)
        Me.grpObsluga.Location = New System.Drawing.Point(10, 80)
        Me.grpObsluga.Name = "grpObsluga"
        Me.grpObsluga.Size = New System.Drawing.Size(1000, 770)
        Me.grpObsluga.TabIndex = 59
        Me.grpObsluga.TabStop = False
        '
        'cmdKasujWysylki
        '
        Me.cmdKasujWysylki.Location = New System.Drawing.Point(337, 702)
        Me.cmdKasujWysylki.Name = "cmdKasujWysylki"
        Me.cmdKasujWysylki.Size = New System.Drawing.Size(113, 49)
        Me.cmdKasujWysylki.TabIndex = 74
        Me.cmdKasujWysylki.Text = "Odblokuj maile do kolejnej wysyłki"
        Me.cmdKasujWysylki.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(556, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Import bazy"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Przeszukiwanie bazy"
        '
        'cmdKasowanie
        '
        Me.cmdKasowanie.Location = New System.Drawing.Point(337, 604)
        Me.cmdKasowanie.Name = "cmdKasowanie"
        Me.cmdKasowanie.Size = New System.Drawing.Size(113, 42)
        Me.cmdKasowanie.TabIndex = 71
        Me.cmdKasowanie.Text = "Kasuj podświetlony adres email"
        Me.cmdKasowanie.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblKoment)
        Me.GroupBox2.Controls.Add(Me.txtMail)
        Me.GroupBox2.Controls.Add(Me.cmdDodaj)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 597)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(283, 154)
        Me.GroupBox2.TabIndex = 70
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dodawanie maila"
        '
        'lblKoment
        '
        Me.lblKoment.Location = New System.Drawing.Point(15, 55)
        Me.lblKoment.Name = "lblKoment"
        Me.lblKoment.Size = New System.Drawing.Size(258, 13)
        Me.lblKoment.TabIndex = 63
        '
        'txtMail
        '
        Me.txtMail.Location = New System.Drawing.Point(18, 29)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(255, 20)
        Me.txtMail.TabIndex = 53
        '
        'cmdDodaj
        '
        Me.cmdDodaj.Location = New System.Drawing.Point(18, 71)
        Me.cmdDodaj.Name = "cmdDodaj"
        Me.cmdDodaj.Size = New System.Drawing.Size(136, 39)
        Me.cmdDodaj.TabIndex = 61
        Me.cmdDodaj.Text = "Dodaj nowy"
        Me.cmdDodaj.UseVisualStyleBackColor = True
        '
        'lblIle
        '
        Me.lblIle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIle.Location = New System.Drawing.Point(385, 37)
        Me.lblIle.Name = "lblIle"
        Me.lblIle.Size = New System.Drawing.Size(65, 15)
        Me.lblIle.TabIndex = 69
        Me.lblIle.Text = "0"
        Me.lblIle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 13)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "wpisz co najmniej 3 znaki"
        '
        'txtSzukaj
        '
        Me.txtSzukaj.Location = New System.Drawing.Point(18, 34)
        Me.txtSzukaj.Name = "txtSzukaj"
        Me.txtSzukaj.Size = New System.Drawing.Size(128, 20)
        Me.txtSzukaj.TabIndex = 67
        '
        'lvwSpis
        '
        Me.lvwSpis.AccessibleName = "2"
        Me.lvwSpis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colId, Me.colMail, Me.colData})
        Me.lvwSpis.FullRowSelect = True
        Me.lvwSpis.HideSelection = False
        Me.lvwSpis.LabelEdit = True
        Me.lvwSpis.Location = New System.Drawing.Point(19, 61)
        Me.lvwSpis.MultiSelect = False
        Me.lvwSpis.Name = "lvwSpis"
        Me.lvwSpis.Size = New System.Drawing.Size(431, 491)
        Me.lvwSpis.TabIndex = 66
        Me.lvwSpis.UseCompatibleStateImageBehavior = False
        Me.lvwSpis.View = System.Windows.Forms.View.Details
        '
        'colId
        '
        Me.colId.Text = "id"
        Me.colId.Width = 75
        '
        'colMail
        '
        Me.colMail.Text = "Mail"
        Me.colMail.Width = 234
        '
        'colData
        '
        Me.colData.Text = "Data"
        Me.colData.Width = 99
        '
        'lblKoment1
        '
        Me.lblKoment1.Location = New System.Drawing.Point(556, 455)
        Me.lblKoment1.Name = "lblKoment1"
        Me.lblKoment1.Size = New System.Drawing.Size(410, 21)
        Me.lblKoment1.TabIndex = 64
        Me.lblKoment1.Text = "W poniższym oknie zobaczysz rezultat importu"
        '
        'rtbKoment
        '
        Me.rtbKoment.Location = New System.Drawing.Point(559, 479)
        Me.rtbKoment.Name = "rtbKoment"
        Me.rtbKoment.Size = New System.Drawing.Size(407, 263)
        Me.rtbKoment.TabIndex = 63
        Me.rtbKoment.Text = ""
        '
        'cmdImportujDane
        '
        Me.cmdImportujDane.Location = New System.Drawing.Point(559, 382)
        Me.cmdImportujDane.Name = "cmdImportujDane"
        Me.cmdImportujDane.Size = New System.Drawing.Size(407, 49)
        Me.cmdImportujDane.TabIndex = 59
        Me.cmdImportujDane.Text = "Importuj dane"
        Me.cmdImportujDane.UseVisualStyleBackColor = True
        '
        'rtbImport
        '
        Me.rtbImport.Location = New System.Drawing.Point(559, 85)
        Me.rtbImport.Name = "rtbImport"
        Me.rtbImport.Size = New System.Drawing.Size(407, 291)
        Me.rtbImport.TabIndex = 58
        Me.rtbImport.Text = ""
        '
        'grpWysylka
        '
        Me.grpWysylka.Controls.Add(Me.Label12)
        Me.grpWysylka.Controls.Add(Me.Label11)
        Me.grpWysylka.Controls.Add(Me.txtTytul)
        Me.grpWysylka.Controls.Add(Me.Label6)
        Me.grpWysylka.Controls.Add(Me.lblIleNieWyslanych)
        Me.grpWysylka.Controls.Add(Me.Label7)
        Me.grpWysylka.Controls.Add(Me.lblIleWyslanych)
        Me.grpWysylka.Controls.Add(Me.Label8)
        Me.grpWysylka.Controls.Add(Me.cmdWyslij)
        Me.grpWysylka.Controls.Add(Me.rtbOpisWysylki)
        Me.grpWysylka.Controls.Add(Me.lblIleStaty)
        Me.grpWysylka.Controls.Add(Me.Label10)
        Me.grpWysylka.Location = New System.Drawing.Point(1047, 76)
        Me.grpWysylka.Name = "grpWysylka"
        Me.grpWysylka.Size = New System.Drawing.Size(1000, 770)
        Me.grpWysylka.TabIndex = 60
        Me.grpWysylka.TabStop = False
        Me.grpWysylka.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(376, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 13)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Statystyka z bazy"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Wysyłka"
        '
        'txtTytul
        '
        Me.txtTytul.Location = New System.Drawing.Point(19, 176)
        Me.txtTytul.Name = "txtTytul"
        Me.txtTytul.Size = New System.Drawing.Size(558, 20)
        Me.txtTytul.TabIndex = 21
        Me.txtTytul.Text = "Oferta na monitoring"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(19, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 20)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Tytuł maila"
        '
        'lblIleNieWyslanych
        '
        Me.lblIleNieWyslanych.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIleNieWyslanych.Location = New System.Drawing.Point(509, 90)
        Me.lblIleNieWyslanych.Name = "lblIleNieWyslanych"
        Me.lblIleNieWyslanych.Size = New System.Drawing.Size(56, 20)
        Me.lblIleNieWyslanych.TabIndex = 18
        Me.lblIleNieWyslanych.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(376, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Niewysłanych maili"
        '
        'lblIleWyslanych
        '
        Me.lblIleWyslanych.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIleWyslanych.Location = New System.Drawing.Point(509, 68)
        Me.lblIleWyslanych.Name = "lblIleWyslanych"
        Me.lblIleWyslanych.Size = New System.Drawing.Size(56, 20)
        Me.lblIleWyslanych.TabIndex = 16
        Me.lblIleWyslanych.Text = "0"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(376, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Wysłanych maili"
        '
        'cmdWyslij
        '
        Me.cmdWyslij.Location = New System.Drawing.Point(19, 34)
        Me.cmdWyslij.Name = "cmdWyslij"
        Me.cmdWyslij.Size = New System.Drawing.Size(310, 111)
        Me.cmdWyslij.TabIndex = 14
        Me.cmdWyslij.Text = "Wyślij mailing"
        Me.cmdWyslij.UseVisualStyleBackColor = True
        '
        'rtbOpisWysylki
        '
        Me.rtbOpisWysylki.Location = New System.Drawing.Point(19, 215)
        Me.rtbOpisWysylki.Name = "rtbOpisWysylki"
        Me.rtbOpisWysylki.Size = New System.Drawing.Size(556, 399)
        Me.rtbOpisWysylki.TabIndex = 13
        Me.rtbOpisWysylki.Text = ""
        '
        'lblIleStaty
        '
        Me.lblIleStaty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIleStaty.Location = New System.Drawing.Point(509, 43)
        Me.lblIleStaty.Name = "lblIleStaty"
        Me.lblIleStaty.Size = New System.Drawing.Size(56, 20)
        Me.lblIleStaty.TabIndex = 12
        Me.lblIleStaty.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(376, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 20)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Maili w bazie"
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(814, 9)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(196, 61)
        Me.cmdZamknij.TabIndex = 61
        Me.cmdZamknij.Text = "Zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'cmdWysylka
        '
        Me.cmdWysylka.Location = New System.Drawing.Point(228, 9)
        Me.cmdWysylka.Name = "cmdWysylka"
        Me.cmdWysylka.Size = New System.Drawing.Size(196, 61)
        Me.cmdWysylka.TabIndex = 62
        Me.cmdWysylka.Text = "Wysyłka"
        Me.cmdWysylka.UseVisualStyleBackColor = True
        '
        'cmdEdycja
        '
        Me.cmdEdycja.Location = New System.Drawing.Point(12, 9)
        Me.cmdEdycja.Name = "cmdEdycja"
        Me.cmdEdycja.Size = New System.Drawing.Size(196, 61)
        Me.cmdEdycja.TabIndex = 63
        Me.cmdEdycja.Text = "Edycja"
        Me.cmdEdycja.UseVisualStyleBackColor = True
        '
        'cmdKasujWszystkieMaile
        '
        Me.cmdKasujWszystkieMaile.Location = New System.Drawing.Point(337, 652)
        Me.cmdKasujWszystkieMaile.Name = "cmdKasujWszystkieMaile"
        Me.cmdKasujWszystkieMaile.Size = New System.Drawing.Size(113, 42)
        Me.cmdKasujWszystkieMaile.TabIndex = 75
        Me.cmdKasujWszystkieMaile.Text = "Kasuj wszystkie maile"
        Me.cmdKasujWszystkieMaile.UseVisualStyleBackColor = True
        '
        'frmMailing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1660, 861)
        Me.Controls.Add(Me.cmdEdycja)
        Me.Controls.Add(Me.cmdWysylka)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.grpWysylka)
        Me.Controls.Add(Me.grpObsluga)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMailing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mailing"
        Me.grpObsluga.ResumeLayout(False)
        Me.grpObsluga.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grpWysylka.ResumeLayout(False)
        Me.grpWysylka.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grpObsluga As System.Windows.Forms.GroupBox
    Friend WithEvents cmdImportujDane As System.Windows.Forms.Button
    Friend WithEvents rtbImport As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbKoment As System.Windows.Forms.RichTextBox
    Friend WithEvents lblKoment1 As System.Windows.Forms.Label
    Friend WithEvents cmdKasowanie As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKoment As System.Windows.Forms.Label
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents cmdDodaj As System.Windows.Forms.Button
    Friend WithEvents lblIle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSzukaj As System.Windows.Forms.TextBox
    Friend WithEvents lvwSpis As System.Windows.Forms.ListView
    Friend WithEvents colId As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMail As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grpWysylka As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTytul As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblIleNieWyslanych As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblIleWyslanych As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdWyslij As System.Windows.Forms.Button
    Friend WithEvents rtbOpisWysylki As System.Windows.Forms.RichTextBox
    Friend WithEvents lblIleStaty As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents cmdWysylka As System.Windows.Forms.Button
    Friend WithEvents cmdEdycja As System.Windows.Forms.Button
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdKasujWysylki As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdKasujWszystkieMaile As System.Windows.Forms.Button
End Class
