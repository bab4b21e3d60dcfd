<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUaktualnianie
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
        Me.lblOpis = New System.Windows.Forms.Label()
        Me.pbrPostep = New System.Windows.Forms.ProgressBar()
        Me.cmdAnuluj = New System.Windows.Forms.Button()
        Me.tmrStarter = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblOpis
        '
        Me.lblOpis.Location = New System.Drawing.Point(12, 14)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Size = New System.Drawing.Size(396, 20)
        Me.lblOpis.TabIndex = 0
        Me.lblOpis.Text = "Aktualizacja baz danych"
        '
        'pbrPostep
        '
        Me.pbrPostep.Location = New System.Drawing.Point(12, 40)
        Me.pbrPostep.Name = "pbrPostep"
        Me.pbrPostep.Size = New System.Drawing.Size(396, 23)
        Me.pbrPostep.TabIndex = 1
        '
        'cmdAnuluj
        '
        Me.cmdAnuluj.Location = New System.Drawing.Point(308, 74)
        Me.cmdAnuluj.Name = "cmdAnuluj"
        Me.cmdAnuluj.Size = New System.Drawing.Size(100, 28)
        Me.cmdAnuluj.TabIndex = 2
        Me.cmdAnuluj.Text = "Anuluj"
        Me.cmdAnuluj.UseVisualStyleBackColor = True
        '
        'tmrStarter
        '
        Me.tmrStarter.Interval = 100
        '
        'frmUaktualnianie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 114)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdAnuluj)
        Me.Controls.Add(Me.pbrPostep)
        Me.Controls.Add(Me.lblOpis)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmUaktualnianie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktualizacja baz danych"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblOpis As System.Windows.Forms.Label
    Friend WithEvents pbrPostep As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdAnuluj As System.Windows.Forms.Button
    Friend WithEvents tmrStarter As System.Windows.Forms.Timer
End Class
