<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKontakt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKontakt))
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMail = New System.Windows.Forms.Label()
        Me.lblwww = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdKontakt = New System.Windows.Forms.Button()
        Me.tmrWylacz = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdAnuluj.Location = New System.Drawing.Point(12, 473)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(327, 60)
        Me.cmdAnuluj.TabIndex = 30
        Me.cmdAnuluj.Text = "Zamknij"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 323)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(309, 26)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "12 345 67 00  do 05"
        '
        'lblMail
        '
        Me.lblMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMail.Location = New System.Drawing.Point(30, 285)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(309, 26)
        Me.lblMail.TabIndex = 28
        Me.lblMail.Text = "biuro@PelveRex.pl"
        '
        'lblwww
        '
        Me.lblwww.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblwww.Location = New System.Drawing.Point(30, 243)
        Me.lblwww.Name = "lblwww"
        Me.lblwww.Size = New System.Drawing.Size(309, 26)
        Me.lblwww.TabIndex = 27
        Me.lblwww.Text = "PelveRex.pl"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(30, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(298, 181)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'cmdKontakt
        '
        Me.cmdKontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdKontakt.Image = CType(resources.GetObject("cmdKontakt.Image"), System.Drawing.Image)
        Me.cmdKontakt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdKontakt.Location = New System.Drawing.Point(12, 393)
        Me.cmdKontakt.Name = "cmdKontakt"
        Me.cmdKontakt.Size = New System.Drawing.Size(327, 58)
        Me.cmdKontakt.TabIndex = 81
        Me.cmdKontakt.Text = "Zamów kontakt zwrotny z"
        Me.cmdKontakt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdKontakt.UseVisualStyleBackColor = True
        '
        'tmrWylacz
        '
        Me.tmrWylacz.Interval = 1000
        '
        'frmKontakt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(364, 545)
        Me.Controls.Add(Me.cmdKontakt)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.lblwww)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmKontakt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Kontakt"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents lblwww As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdKontakt As System.Windows.Forms.Button
    Friend WithEvents tmrWylacz As System.Windows.Forms.Timer
End Class
