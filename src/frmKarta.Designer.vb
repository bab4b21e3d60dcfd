<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKarta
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
        Me.picKarta = New System.Windows.Forms.PictureBox()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        CType(Me.picKarta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picKarta
        '
        Me.picKarta.Location = New System.Drawing.Point(12, 12)
        Me.picKarta.Name = "picKarta"
        Me.picKarta.Size = New System.Drawing.Size(504, 720)
        Me.picKarta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picKarta.TabIndex = 68
        Me.picKarta.TabStop = False
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(525, 602)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(98, 129)
        Me.cmdZamknij.TabIndex = 69
        Me.cmdZamknij.Text = "Zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'frmKarta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 743)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.picKarta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmKarta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Karta katalogowa"
        CType(Me.picKarta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picKarta As System.Windows.Forms.PictureBox
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
End Class
