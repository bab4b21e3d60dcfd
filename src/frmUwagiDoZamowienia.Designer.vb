<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUwagiDoZamowienia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUwagiDoZamowienia))
        Me.rtbUwagi = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdWyslij = New System.Windows.Forms.Button()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rtbUwagi
        '
        Me.rtbUwagi.Location = New System.Drawing.Point(32, 66)
        Me.rtbUwagi.Name = "rtbUwagi"
        Me.rtbUwagi.Size = New System.Drawing.Size(412, 126)
        Me.rtbUwagi.TabIndex = 0
        Me.rtbUwagi.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Opcjonalne uwagi do zamówienia"
        '
        'cmdWyslij
        '
        Me.cmdWyslij.Image = CType(resources.GetObject("cmdWyslij.Image"), System.Drawing.Image)
        Me.cmdWyslij.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWyslij.Location = New System.Drawing.Point(248, 223)
        Me.cmdWyslij.Name = "cmdWyslij"
        Me.cmdWyslij.Size = New System.Drawing.Size(196, 51)
        Me.cmdWyslij.TabIndex = 2
        Me.cmdWyslij.Text = "Wyślij zamówienie do realizacji"
        Me.cmdWyslij.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdWyslij.UseVisualStyleBackColor = True
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(32, 223)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(192, 51)
        Me.cmdAnuluj.TabIndex = 3
        Me.cmdAnuluj.Text = "Anuluj wysyłanie zamówienia"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'frmUwagiDoZamowienia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 313)
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.cmdWyslij)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtbUwagi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmUwagiDoZamowienia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Uwagi do zamówienia"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rtbUwagi As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdWyslij As System.Windows.Forms.Button
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
End Class
