<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUwagi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUwagi))
        Me.txtUwagi = New System.Windows.Forms.TextBox()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.cmdWyslij = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUwagi
        '
        Me.txtUwagi.Location = New System.Drawing.Point(553, 12)
        Me.txtUwagi.Multiline = True
        Me.txtUwagi.Name = "txtUwagi"
        Me.txtUwagi.Size = New System.Drawing.Size(496, 444)
        Me.txtUwagi.TabIndex = 0
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(889, 483)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(174, 58)
        Me.cmdAnuluj.TabIndex = 1
        Me.cmdAnuluj.Text = "Zamknij"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'cmdWyslij
        '
        Me.cmdWyslij.Location = New System.Drawing.Point(553, 483)
        Me.cmdWyslij.Name = "cmdWyslij"
        Me.cmdWyslij.Size = New System.Drawing.Size(174, 58)
        Me.cmdWyslij.TabIndex = 2
        Me.cmdWyslij.Text = "Wyślij"
        Me.cmdWyslij.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(463, 44)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Chcąc rozwijać program do ofertowania prosimy o zgłaszanie wszelkich sugestii i bł" & _
    "ędów - obiecujemy wychodzić im naprzeciw."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(499, 48)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Dokładamy wszelkich starań, by oferowane produkty oraz usługi były dostosowane do" & _
    " potrzeb i wymagań Partnerów marki PelveRex. "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(513, 357)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(658, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(283, 130)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Dziękujemy za przesłane uwagi, postaramy się je uwzględnić w najbliższej aktualiz" & _
    "acji"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(463, 65)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'frmUwagi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 566)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdWyslij)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.txtUwagi)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmUwagi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Uwagi do programu"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUwagi As System.Windows.Forms.TextBox
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents cmdWyslij As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
