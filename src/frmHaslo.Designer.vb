<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHaslo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHaslo))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHaslo = New System.Windows.Forms.TextBox()
        Me.cmdZaloguj = New System.Windows.Forms.Button()
        Me.lblNiepoprawneHaslo = New System.Windows.Forms.Label()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.tmrStarter = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.VisualStylerGotowy = New SkinSoft.VisualStyler.VisualStyler(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualStylerGotowy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(339, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Podaj haslo"
        '
        'txtHaslo
        '
        Me.txtHaslo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHaslo.Location = New System.Drawing.Point(338, 115)
        Me.txtHaslo.Name = "txtHaslo"
        Me.txtHaslo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtHaslo.Size = New System.Drawing.Size(263, 29)
        Me.txtHaslo.TabIndex = 1
        '
        'cmdZaloguj
        '
        Me.cmdZaloguj.Location = New System.Drawing.Point(456, 189)
        Me.cmdZaloguj.Name = "cmdZaloguj"
        Me.cmdZaloguj.Size = New System.Drawing.Size(144, 49)
        Me.cmdZaloguj.TabIndex = 2
        Me.cmdZaloguj.Text = "Zaloguj"
        Me.cmdZaloguj.UseVisualStyleBackColor = True
        '
        'lblNiepoprawneHaslo
        '
        Me.lblNiepoprawneHaslo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblNiepoprawneHaslo.BackColor = System.Drawing.Color.Red
        Me.lblNiepoprawneHaslo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNiepoprawneHaslo.Location = New System.Drawing.Point(-26, -1)
        Me.lblNiepoprawneHaslo.Name = "lblNiepoprawneHaslo"
        Me.lblNiepoprawneHaslo.Size = New System.Drawing.Size(677, 38)
        Me.lblNiepoprawneHaslo.TabIndex = 3
        Me.lblNiepoprawneHaslo.Text = "Haslo jest niepoprawne"
        Me.lblNiepoprawneHaslo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNiepoprawneHaslo.Visible = False
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(338, 189)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(103, 49)
        Me.cmdZamknij.TabIndex = 5
        Me.cmdZamknij.Text = "Zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'tmrStarter
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 57)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(298, 181)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'VisualStylerGotowy
        '
        Me.VisualStylerGotowy.HostForm = Me
        Me.VisualStylerGotowy.License = CType(resources.GetObject("VisualStylerGotowy.License"), SkinSoft.VisualStyler.Licensing.VisualStylerLicense)
        Me.VisualStylerGotowy.LoadVisualStyle(Nothing, "Office2010 (Blue).vssf")
        '
        'frmHaslo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(626, 270)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.lblNiepoprawneHaslo)
        Me.Controls.Add(Me.cmdZaloguj)
        Me.Controls.Add(Me.txtHaslo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHaslo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uprawnienia"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualStylerGotowy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtHaslo As System.Windows.Forms.TextBox
    Friend WithEvents cmdZaloguj As System.Windows.Forms.Button
    Friend WithEvents lblNiepoprawneHaslo As System.Windows.Forms.Label
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents tmrStarter As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VisualStylerGotowy As SkinSoft.VisualStyler.VisualStyler
End Class
