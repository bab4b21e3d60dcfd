<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIlosci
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nmrIlosc = New System.Windows.Forms.NumericUpDown()
        Me.txtCena = New System.Windows.Forms.TextBox()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.grpKalkulacjaCeny = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.optRecznie = New System.Windows.Forms.RadioButton()
        Me.txtNarzut = New System.Windows.Forms.TextBox()
        Me.optWgNarzutu = New System.Windows.Forms.RadioButton()
        Me.optWgCenSugerowanych = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblZysk = New System.Windows.Forms.Label()
        Me.lblNarzut = New System.Windows.Forms.Label()
        Me.tmrStarter = New System.Windows.Forms.Timer(Me.components)
        CType(Me.nmrIlosc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKalkulacjaCeny.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(91, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ilość"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(53, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Cena sprzedaży"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrIlosc
        '
        Me.nmrIlosc.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmrIlosc.Location = New System.Drawing.Point(170, 19)
        Me.nmrIlosc.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nmrIlosc.Name = "nmrIlosc"
        Me.nmrIlosc.Size = New System.Drawing.Size(75, 31)
        Me.nmrIlosc.TabIndex = 9
        '
        'txtCena
        '
        Me.txtCena.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCena.Location = New System.Drawing.Point(157, 72)
        Me.txtCena.Name = "txtCena"
        Me.txtCena.Size = New System.Drawing.Size(88, 31)
        Me.txtCena.TabIndex = 10
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(317, 19)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(155, 46)
        Me.cmdAnuluj.TabIndex = 11
        Me.cmdAnuluj.Text = "Anuluj"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(317, 85)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(155, 85)
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'grpKalkulacjaCeny
        '
        Me.grpKalkulacjaCeny.Controls.Add(Me.Label8)
        Me.grpKalkulacjaCeny.Controls.Add(Me.optRecznie)
        Me.grpKalkulacjaCeny.Controls.Add(Me.txtNarzut)
        Me.grpKalkulacjaCeny.Controls.Add(Me.optWgNarzutu)
        Me.grpKalkulacjaCeny.Controls.Add(Me.optWgCenSugerowanych)
        Me.grpKalkulacjaCeny.Location = New System.Drawing.Point(530, 26)
        Me.grpKalkulacjaCeny.Name = "grpKalkulacjaCeny"
        Me.grpKalkulacjaCeny.Size = New System.Drawing.Size(267, 144)
        Me.grpKalkulacjaCeny.TabIndex = 13
        Me.grpKalkulacjaCeny.TabStop = False
        Me.grpKalkulacjaCeny.Text = "Sposób kalkulacji ceny sprzedaży"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(194, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "%"
        '
        'optRecznie
        '
        Me.optRecznie.AutoSize = True
        Me.optRecznie.Location = New System.Drawing.Point(34, 103)
        Me.optRecznie.Name = "optRecznie"
        Me.optRecznie.Size = New System.Drawing.Size(124, 17)
        Me.optRecznie.TabIndex = 11
        Me.optRecznie.TabStop = True
        Me.optRecznie.Text = "ręczne podanie ceny"
        Me.optRecznie.UseVisualStyleBackColor = True
        '
        'txtNarzut
        '
        Me.txtNarzut.Location = New System.Drawing.Point(120, 73)
        Me.txtNarzut.Name = "txtNarzut"
        Me.txtNarzut.Size = New System.Drawing.Size(64, 20)
        Me.txtNarzut.TabIndex = 10
        '
        'optWgNarzutu
        '
        Me.optWgNarzutu.AutoSize = True
        Me.optWgNarzutu.Location = New System.Drawing.Point(34, 74)
        Me.optWgNarzutu.Name = "optWgNarzutu"
        Me.optWgNarzutu.Size = New System.Drawing.Size(80, 17)
        Me.optWgNarzutu.TabIndex = 9
        Me.optWgNarzutu.TabStop = True
        Me.optWgNarzutu.Text = "stały narzut"
        Me.optWgNarzutu.UseVisualStyleBackColor = True
        '
        'optWgCenSugerowanych
        '
        Me.optWgCenSugerowanych.AutoSize = True
        Me.optWgCenSugerowanych.Checked = True
        Me.optWgCenSugerowanych.Location = New System.Drawing.Point(34, 46)
        Me.optWgCenSugerowanych.Name = "optWgCenSugerowanych"
        Me.optWgCenSugerowanych.Size = New System.Drawing.Size(132, 17)
        Me.optWgCenSugerowanych.TabIndex = 8
        Me.optWgCenSugerowanych.TabStop = True
        Me.optWgCenSugerowanych.Text = "wg cen sugerowanych"
        Me.optWgCenSugerowanych.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(53, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 19)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Narzut %"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(53, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 19)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Zysk"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZysk
        '
        Me.lblZysk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZysk.Location = New System.Drawing.Point(163, 138)
        Me.lblZysk.Name = "lblZysk"
        Me.lblZysk.Size = New System.Drawing.Size(82, 19)
        Me.lblZysk.TabIndex = 16
        Me.lblZysk.Text = "0,00"
        Me.lblZysk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNarzut
        '
        Me.lblNarzut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNarzut.Location = New System.Drawing.Point(163, 169)
        Me.lblNarzut.Name = "lblNarzut"
        Me.lblNarzut.Size = New System.Drawing.Size(82, 19)
        Me.lblNarzut.TabIndex = 17
        Me.lblNarzut.Text = "0,00"
        Me.lblNarzut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrStarter
        '
        '
        'frmIlosci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 215)
        Me.Controls.Add(Me.lblNarzut)
        Me.Controls.Add(Me.lblZysk)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.grpKalkulacjaCeny)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.txtCena)
        Me.Controls.Add(Me.nmrIlosc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmIlosci"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pozycja oferty"
        CType(Me.nmrIlosc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKalkulacjaCeny.ResumeLayout(False)
        Me.grpKalkulacjaCeny.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nmrIlosc As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtCena As System.Windows.Forms.TextBox
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents grpKalkulacjaCeny As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents optRecznie As System.Windows.Forms.RadioButton
    Friend WithEvents txtNarzut As System.Windows.Forms.TextBox
    Friend WithEvents optWgNarzutu As System.Windows.Forms.RadioButton
    Friend WithEvents optWgCenSugerowanych As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblZysk As System.Windows.Forms.Label
    Friend WithEvents lblNarzut As System.Windows.Forms.Label
    Friend WithEvents tmrStarter As System.Windows.Forms.Timer
End Class
