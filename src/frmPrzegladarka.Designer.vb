<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrzegladarka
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
        Me.webPrzegladarka = New System.Windows.Forms.WebBrowser()
        Me.cmdZamknij = New System.Windows.Forms.Button()
        Me.cmdDrukuj = New System.Windows.Forms.Button()
        Me.tmrStarter = New System.Windows.Forms.Timer(Me.components)
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.tmrPrzegladarka = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'webPrzegladarka
        '
        Me.webPrzegladarka.Location = New System.Drawing.Point(12, 21)
        Me.webPrzegladarka.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webPrzegladarka.Name = "webPrzegladarka"
        Me.webPrzegladarka.Size = New System.Drawing.Size(892, 810)
        Me.webPrzegladarka.TabIndex = 0
        '
        'cmdZamknij
        '
        Me.cmdZamknij.Location = New System.Drawing.Point(922, 764)
        Me.cmdZamknij.Name = "cmdZamknij"
        Me.cmdZamknij.Size = New System.Drawing.Size(169, 59)
        Me.cmdZamknij.TabIndex = 1
        Me.cmdZamknij.Text = "Zamknij"
        Me.cmdZamknij.UseVisualStyleBackColor = True
        '
        'cmdDrukuj
        '
        Me.cmdDrukuj.Location = New System.Drawing.Point(922, 690)
        Me.cmdDrukuj.Name = "cmdDrukuj"
        Me.cmdDrukuj.Size = New System.Drawing.Size(169, 59)
        Me.cmdDrukuj.TabIndex = 2
        Me.cmdDrukuj.Text = "Drukuj"
        Me.cmdDrukuj.UseVisualStyleBackColor = True
        '
        'tmrStarter
        '
        '
        'rtb
        '
        Me.rtb.Location = New System.Drawing.Point(922, 21)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(169, 637)
        Me.rtb.TabIndex = 3
        Me.rtb.Text = ""
        Me.rtb.Visible = False
        '
        'tmrPrzegladarka
        '
        Me.tmrPrzegladarka.Interval = 1000
        '
        'frmPrzegladarka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1105, 843)
        Me.Controls.Add(Me.rtb)
        Me.Controls.Add(Me.cmdDrukuj)
        Me.Controls.Add(Me.cmdZamknij)
        Me.Controls.Add(Me.webPrzegladarka)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPrzegladarka"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents webPrzegladarka As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdZamknij As System.Windows.Forms.Button
    Friend WithEvents cmdDrukuj As System.Windows.Forms.Button
    Friend WithEvents tmrStarter As System.Windows.Forms.Timer
    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents tmrPrzegladarka As System.Windows.Forms.Timer
End Class
