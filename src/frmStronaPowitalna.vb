''' <summary>
''' Welcome form that signs the user in against a remote login endpoint, asks them to accept the
''' terms and then runs the update passes. The login button runs Krok1, which validates the fields,
''' queries the server, copies the parsed reply into DziewiczeDane and swaps the login group for the
''' terms group. The OK button runs Krok2, which requires the acceptance box before SciagnijBazy
''' connects and runs three modal update dialogs.
''' </summary>
Public Class frmStronaPowitalna

    Private Sub cmdAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnuluj.Click
        End
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Krok2()
    End Sub

    Private Sub cmdZaloguj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZaloguj.Click

        Krok1()

    End Sub
    Private Sub Krok1()

        ' Either field empty stops here, before any network call.
        If Len(txtNumer.Text) = 0 Or Len(txtHaslo.Text) = 0 Then
            MsgBox("Proszę podać dane logowania." & vbCrLf & vbCrLf _
            & "Dane te otrzymałeś w mailu rejestracyjnym" & vbCrLf _
            & "lub używasz do logowania na PelveRex.pl")
            Exit Sub
        End If
        Dim mOdp As String
        ' Both values are escaped so characters such as & or spaces cannot break the query string.
        mOdp = OdczytajInternet("http://www.sklep.example/oferciarz/login.php?email=" & Uri.EscapeDataString(txtNumer.Text) & "&haslo=" & Uri.EscapeDataString(txtHaslo.Text))
        ' Any reply without the "OK!" prefix, including an empty one, counts as a failed login.
        If Microsoft.VisualBasic.Left(mOdp, 3) <> "OK!" Then
            lblBladLogowania.Visible = True
            Exit Sub
        End If
        Dim mTablica As Array
        ' mOdp=OK!###email###imie###nazwisko###firma###tel###numer_klienta
        mTablica = Split(mOdp, "###")
        'Dane korekcyjne wypełniamy danymi konta logowania
        DziewiczeDane.EmailDoPelveRex = txtNumer.Text
        DziewiczeDane.HasloDoPelveRexPL = txtHaslo.Text
        'Teraz dla klienta
        DziewiczeDane.Email = mTablica(1).ToString
        DziewiczeDane.Imie = mTablica(2).ToString
        DziewiczeDane.Nazwisko = mTablica(3).ToString
        DziewiczeDane.Nazwa = mTablica(4).ToString
        DziewiczeDane.Telefon = mTablica(5).ToString
        ' A reply with fewer than seven parts, or a non-numeric last part, throws here.
        DziewiczeDane.NumerPelveRex = CInt(mTablica(6).ToString)
        grpLogowanie.Visible = False
        grpRegulamin.Visible = True
        grpRegulamin.Left = 404
        Me.Refresh()
    End Sub
    Private Sub Krok2()

        If chkAkceptRegulaminu.Checked = False Then
            MsgBox("Musisz zaakceptować regulamin")
            Exit Sub
        End If
        SciagnijBazy()
    End Sub
    Private Sub SciagnijBazy()
        PolaczzBaza()
        ' The shared value is set before each modal ShowDialog, so the dialog runs three times in
        ' order with 1, 2 and 3.
        PublicznyCoUaktualniac = 1
        frmUaktualnianie.ShowDialog()
        PublicznyCoUaktualniac = 2
        frmUaktualnianie.ShowDialog()
        PublicznyCoUaktualniac = 3
        frmUaktualnianie.ShowDialog()
        Me.Close()

    End Sub

    Private Sub frmStronaPowitalna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mNazwaPliku As String
        ' The embedded terms text is written to disk first because LoadFile reads from a path.
        mNazwaPliku = PublicznyKatalogGlowny & "/regulamin.rtf"
        Dim mZawartoscPlikuRegulaminu As String
        mZawartoscPlikuRegulaminu = My.Resources.TERMS_OF_USE
        ZapiszDoPliku(mZawartoscPlikuRegulaminu, mNazwaPliku)
        rtbRegulamin.LoadFile(mNazwaPliku, RichTextBoxStreamType.RichText)

    End Sub

    Private Sub cmdZapomnianeHaslo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZapomnianeHaslo.Click
        If Len(txtNumer.Text) = 0 Then
            MsgBox("Podaj email lub numer klienta !")
            Exit Sub
        End If
        ' Clears earlier results so only this attempt's label is shown.
        WylaczPodpowiedzi()
        Dim mOdp As String
        mOdp = OdczytajInternet("http://www.sklep.example/oferciarz/restore.php?email=" & Uri.EscapeDataString(txtNumer.Text))
        If Microsoft.VisualBasic.Left(mOdp, 3) = "OK!" Then
            lblUdaneRecovery.Visible = True
        Else
            lblNieudaneRecovery.Visible = True
        End If
    End Sub

    Private Sub WylaczPodpowiedzi()
        lblNieudaneRecovery.Visible = False
        lblUdaneRecovery.Visible = False
        lblBladLogowania.Visible = False
    End Sub
End Class
