' Lets the user set a quantity and a unit price, reading starting values from the shared IloscCena
' and Towar objects and writing quantity and price back to IloscCena on OK. IloscCena.Sposob picks
' the price mode: 0 keeps the stored price, 1 applies the markup to CenaHurtNetto, and 2 starts at
' zero for manual entry. Each change to the price box refreshes the profit and markup labels.
Option Explicit On
Public Class frmIlosci

    Private Sub frmIlosci_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nmrIlosc.Value = IloscCena.Ilosc
        txtNarzut.Text = IloscCena.Narzut
        Select Case IloscCena.Sposob
            Case 0
                optWgCenSugerowanych.Checked = True
                ' Mode 0 also writes the rounded price back into IloscCena.Cena before showing it.
                IloscCena.Cena = Math.Round(IloscCena.Cena, 2)
                txtCena.Text = IloscCena.Cena
            Case 1
                optWgNarzutu.Checked = True
                ' For example, CenaHurtNetto 10 and Narzut 25 give 10*125/100 = 12.5.
                txtCena.Text = Math.Round(Towar.CenaHurtNetto * (100 + IloscCena.Narzut) / 100, 2)
            Case 2
                optRecznie.Checked = True
                txtCena.Text = 0
        End Select
        tmrStarter.Enabled = True
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        IloscCena.Ilosc = nmrIlosc.Value
        ' Val only reads a period as a decimal point, so without this "12,5" would be saved as 12.
        txtCena.Text = Replace(txtCena.Text, ",", ".")
        IloscCena.Cena = Val(txtCena.Text)
        Me.Close()
    End Sub

    Private Sub cmdAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnuluj.Click
        ' Quantity 0 is what Cancel leaves in IloscCena; the price is left as it was.
        IloscCena.Ilosc = 0
        Me.Close()
    End Sub

    Private Sub optWgNarzutu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWgNarzutu.CheckedChanged
        ' The Focused test makes this react only to a user click, so Checked being set from code
        ' in Load or txtNarzut_GotFocus does not overwrite the price.
        If optWgNarzutu.Focused Then
            txtCena.Text = Math.Round(Towar.CenaHurtNetto * (100 + IloscCena.Narzut) / 100, 2)
            IloscCena.Sposob = 1
        End If
    End Sub

    Private Sub optWgCenSugerowanych_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWgCenSugerowanych.CheckedChanged
        If optWgCenSugerowanych.Focused Then
            txtCena.Text = Towar.CenaDetalNetto
            IloscCena.Sposob = 0
        End If
    End Sub

    Private Sub optRecznie_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRecznie.CheckedChanged
        If optRecznie.Focused Then
            txtCena.Text = 0
            IloscCena.Sposob = 2
        End If
    End Sub

    Private Sub txtNarzut_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNarzut.GotFocus
        optWgNarzutu.Checked = True
        IloscCena.Sposob = 1
    End Sub

    Private Sub txtNarzut_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNarzut.TextChanged
        If IsNumeric(txtNarzut.Text) Then IloscCena.Narzut = valPR(txtNarzut.Text)
        ' Unlike Load and the option handler, this price is not rounded. Non-numeric markup text
        ' keeps the previous Narzut.
        If optWgNarzutu.Checked Then txtCena.Text = Towar.CenaHurtNetto * (100 + IloscCena.Narzut) / 100
    End Sub

    Private Sub txtCena_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCena.KeyPress
        Dim mzwolenie As Boolean
        Dim mAsc As Byte

        mAsc = Asc(e.KeyChar)

        If mAsc > 47 And mAsc < 58 Then '' ZWALNIANIE CYFR
            mzwolenie = True
        ElseIf (mAsc = 8 Or mAsc = 46 Or mAsc = 44) Then '' ZWALNIANIE BACKSPACE, KROPKI I PRZECINKA
            mzwolenie = True
        End If

        ' Any key but backspace is dropped if the text with that character appended is not
        ' numeric, such as a second separator.
        If mAsc <> 8 AndAlso Not IsNumeric(txtCena.Text & Chr(mAsc)) Then mzwolenie = False

        If Not mzwolenie Then e.Handled = True
    End Sub

    Private Sub txtCena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCena.TextChanged
        lblZysk.Text = valPR(txtCena.Text) - Towar.CenaHurtNetto
        ' For a price of 12.5 over CenaHurtNetto 10, the labels show 2.5 and 25.
        lblNarzut.Text = Math.Round(((valPR(txtCena.Text) - Towar.CenaHurtNetto) / Towar.CenaHurtNetto) * 100, 2)
    End Sub

    Private Sub tmrStarter_Tick(sender As Object, e As EventArgs) Handles tmrStarter.Tick
        ' Disabling first means focus is moved to the price box only once, after Load has
        ' finished.
        tmrStarter.Enabled = False
        txtCena.Focus()
    End Sub

End Class
