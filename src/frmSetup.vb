Option Explicit On
''' <summary>
''' Settings form that loads one row of the setup table into text boxes, tracks edits to the main
''' and bulk mail accounts, sends test mails and writes the row back when the form is closed with
''' the save button.
''' </summary>
Public Class frmSetup
    ''' <summary>
    ''' Main mail account state: 0 means no edit since load, 1 means the user edited a main mail
    ''' field, and 2 means a test mail on the new values succeeded. cmdZamknij_Click asks for a test
    ''' mail only while this is 1.
    ''' </summary>
    Dim BylaZmianaParametrowMaila As Byte
    ''' <summary>
    ''' Bulk mail account counterpart of BylaZmianaParametrowMaila, with the same values 0, 1 and 2,
    ''' raised by ZapiszZmianeParametrowMailaSPAM and set to 2 by WyslijMailaTestowegoSPAM.
    ''' </summary>
    Dim SPAMBylaZmianaParametrowMaila As Byte

    ''' <summary>
    ''' Prepares text for a single-quoted SQL literal. Backslashes are doubled first, then quotes,
    ''' so the backslashes added for quotes are not doubled again. For example, O'Brien\x becomes
    ''' O''Brien\\x.
    ''' </summary>
    Private Function TekstSQL(ByVal tekst As String) As String
        Return Replace(Replace(tekst, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Saves the access password at once, without waiting for the save button. The checks run in
    ''' order: the mismatch check comes first, then the 20-character limit. An empty password is
    ''' still saved after the warning, and it switches the password off.
    ''' </summary>
    Private Sub cmdHaslo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHaslo.Click
        ' ZMIANA HASLA ======================================================== ZMIANA HASLA ======================================================== ZMIANA HASLA
        Dim sql As String
        If txtHaslo.Text <> txtHaslo2.Text Then MsgBox("Haslo i powtorka hasla musza byc takie same !", MsgBoxStyle.OkOnly, "Bledne haslo") : Exit Sub
        If Len(txtHaslo.Text) > 20 Then MsgBox("Haslo moze miec maksymalnie 20 znakow !", MsgBoxStyle.OkOnly, "Bledne haslo") : Exit Sub
        If txtHaslo.Text = "" Then MsgBox("Dostep do programu NIE bedzie strzezony haslem !", MsgBoxStyle.OkOnly, "Ostrzezenie")
        sql = "UPDATE setup SET haslo='" & TekstSQL(txtHaslo.Text) & "'"
        WykonajSQL(sql)

    End Sub

    Private Sub chkHasloAktywne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkHasloAktywne.Checked = False Then
            sql = "UPDATE setup SET haslo=''"
            WykonajSQL(sql)
            MsgBox("Haslo dostepu do programu zostalo WYLACZONE !")
        Else
            MsgBox("Wpisz haslo dostepu do programu i wcisnij przycisk !")
            txtHaslo.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Fills every field from the setup table. The text boxes are assigned here while they are not
    ''' focused, so their TextChanged handlers return early and the change flags stay at 0 after
    ''' loading.
    ''' </summary>
    Private Sub frmSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Wczytywanie z base i z modMain.Ustawien danych do wypelnienia
        Dim sql As String
        ' Colour edits go into TymczasoweUstawienia and reach the database only in
        ' cmdZamknij_Click.
        TymczasoweUstawienia = Ustawienia
        BylaZmianaParametrowMaila = 0
        SPAMBylaZmianaParametrowMaila = 0

        sql = "SELECT * FROM setup"
        OtworzRS(sql)
        txtFirma.Text = RS.Fields("firma").Value.ToString
        txtImie.Text = RS.Fields("imie").Value.ToString
        txtNazwisko.Text = RS.Fields("nazwisko").Value.ToString
        txtWWW.Text = RS.Fields("www").Value.ToString
        txtNazwaNadawcy.Text = RS.Fields("nadawcamaila").Value.ToString
        txtMailHaslo.Text = RS.Fields("mail_password").Value.ToString
        txtEmail.Text = RS.Fields("mail_user").Value.ToString
        txtTelefon.Text = RS.Fields("telefon").Value.ToString
        txtHaslo.Text = RS.Fields("haslo").Value.ToString
        txtHaslo2.Text = RS.Fields("haslo").Value.ToString
        txtSerwerSMTP.Text = RS.Fields("serwerSMTP").Value.ToString
        txtPort.Text = RS.Fields("port").Value.ToString
        txtNumerOstatniejOferty.Text = RS.Fields("ostatnia_oferta").Value.ToString
        txtNIP.Text = RS.Fields("nip").Value.ToString
        txtNazwaNadawcySPAM.Text = RS.Fields("SPAMnadawcamaila").Value.ToString
        txtMailHasloSPAM.Text = RS.Fields("SPAMmail_password").Value.ToString
        txtEmailSPAM.Text = RS.Fields("SPAMmail_user").Value.ToString
        txtSerwerSMTPSPAM.Text = RS.Fields("SPAMserwerSMTP").Value.ToString
        txtPortSPAM.Text = RS.Fields("SPAMport").Value.ToString
        lblId.Text = RS.Fields("numerXR").Value.ToString

        ' The checkbox reflects whether a password is stored, meaning a non-empty haslo column.
        If Len(RS.Fields("haslo").Value) = 0 Then
            chkHasloAktywne.Checked = False
        Else
            chkHasloAktywne.Checked = True
        End If

        PrzekolorujListe()

    End Sub

    ''' <summary>
    ''' The Text is set in code, so the focus-guarded TextChanged handler skips it. The change
    ''' therefore has to be flagged explicitly here.
    ''' </summary>
    Private Sub cmdNadawcaToFirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNadawcaToFirma.Click
        txtNazwaNadawcy.Text = txtFirma.Text
        ZapiszZmianeParametrowMaila()
    End Sub

    Private Sub cmdNadawcaToNazwisko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNadawcaToNazwisko.Click
        txtNazwaNadawcy.Text = txtImie.Text & " " & txtNazwisko.Text
        ZapiszZmianeParametrowMaila()
    End Sub

    ''' <summary>
    ''' Closes without the final UPDATE. A password saved by cmdHaslo_Click and mail settings
    ''' written by a test send are already in the database and stay there.
    ''' </summary>
    Private Sub cmdAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnuluj.Click
        Me.Close()
    End Sub

    Private Sub cmdZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        Dim maxid, NumerOstatniejOferty As Double
        Dim sql As String

        ' Sprawdzam czy nie ma potrzeby wyslania maila testowego po zmianie parametrow pocztowych   ===========
        If BylaZmianaParametrowMaila = 1 Then If MsgBox("Musisz wysłać maila testowego, aby wysłac maile z systemu" & vbCrLf & "Czy chcesz to zrobic teraz?", MsgBoxStyle.YesNo, "Potwierdzenie") = MsgBoxResult.Yes Then WyslijMailaTestowego() : Exit Sub
        If SPAMBylaZmianaParametrowMaila = 1 Then If MsgBox("Musisz wysłać maila testowego, aby wysłac maile z systemu" & vbCrLf & "Czy chcesz to zrobic teraz?", MsgBoxStyle.YesNo, "Potwierdzenie") = MsgBoxResult.Yes Then WyslijMailaTestowegoSPAM() : Exit Sub

        ' Sprawdzam ostatnia oferte
        sql = "SELECT numer FROM oferty_spis"
        ' The first query only checks whether oferty_spis has any rows. MAX is queried only when
        ' it does, so an empty table gives 0.
        OtworzRS(sql)
        If RS.EOF = True Then
            maxid = 0
        Else
            sql = "SELECT max(numer) AS maxid FROM oferty_spis"
            OtworzRS(sql)
            maxid = Val(RS.Fields("maxid").Value.ToString)
        End If
        ' The stored counter is never lower than the highest existing offer number. For example,
        ' typing 15 when the table's max is 20 saves 20, and typing 30 saves 30. Non-numeric text
        ' gives Val 0, so the table max wins.
        NumerOstatniejOferty = Math.Max(Val(txtNumerOstatniejOferty.Text), maxid)

        ' Upewniam sie ze port nie jest pusty =============
        If Len(txtPort.Text) = 0 Then txtPort.Text = "0"
        ' Both ports are concatenated unquoted into the SQL below, so an empty box is replaced
        ' with 0.
        If Len(txtPortSPAM.Text) = 0 Then txtPortSPAM.Text = "0"

        ' Upper-cases only the first character. For example, "jan" becomes "Jan". A one-character
        ' name is left as typed.
        If Len(txtImie.Text) > 1 Then txtImie.Text = UCase(Lewy(txtImie.Text, 1)) & Prawy(txtImie.Text, Len(txtImie.Text) - 1)
        If Len(txtNazwisko.Text) > 1 Then txtNazwisko.Text = UCase(Lewy(txtNazwisko.Text, 1)) & Prawy(txtNazwisko.Text, Len(txtNazwisko.Text) - 1)

        ' Writes every form field plus the two ARGB colour numbers in one statement. Port values
        ' go through Val, so for example "587abc" is saved as 587.
        sql = "UPDATE setup SET nip='" & TekstSQL(txtNIP.Text) & "', kolorlisty1=" & TymczasoweUstawienia.KolorListyNumer1 & ",kolorlisty2=" & TymczasoweUstawienia.KolorListyNumer2 & _
               ",ostatnia_oferta=" & NumerOstatniejOferty & _
               ",firma='" & TekstSQL(txtFirma.Text) & "'" & _
               ",imie='" & TekstSQL(txtImie.Text) & "'" & _
               ",nazwisko='" & TekstSQL(txtNazwisko.Text) & "'" & _
               ",www='" & TekstSQL(txtWWW.Text) & "'" & _
               ",nadawcamaila='" & TekstSQL(txtNazwaNadawcy.Text) & "'" & _
               ",mail_password='" & TekstSQL(txtMailHaslo.Text) & "'" & _
               ",mail_user='" & TekstSQL(txtEmail.Text) & "'" & _
               ",telefon='" & TekstSQL(txtTelefon.Text) & "'" & _
               ",serwerSMTP='" & TekstSQL(txtSerwerSMTP.Text) & "'" & _
               ",port=" & Val(txtPort.Text) & _
               ",SPAMnadawcamaila='" & TekstSQL(txtNazwaNadawcySPAM.Text) & "'" & _
               ",SPAMmail_password='" & TekstSQL(txtMailHasloSPAM.Text) & "'" & _
               ",SPAMmail_user='" & TekstSQL(txtEmailSPAM.Text) & "'" & _
               ",SPAMserwerSMTP='" & TekstSQL(txtSerwerSMTPSPAM.Text) & "'" & _
               ",SPAMport=" & Val(txtPortSPAM.Text)
        ' Shows the generated statement in the rtb box before it runs.
        rtb.Text = sql
        WykonajSQL(sql)
        ' Reloads the settings after the write, so the rest of the program sees the saved values.
        WczytajSetup()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Paints the two colour buttons and a four-row preview. i/2 equals Int(i/2) only for even i,
    ''' so rows 2 and 4 use KolorListy1 and rows 1 and 3 use KolorListy2.
    ''' </summary>
    Private Sub PrzekolorujListe()
        cmdZmienKolorListy1.BackColor = TymczasoweUstawienia.KolorListy1
        cmdZmienKolorListy2.BackColor = TymczasoweUstawienia.KolorListy2
        lvwKolory.Items.Clear()
        Dim item As ListViewItem : For i As Integer = 1 To 4
            item = lvwKolory.Items.Add("wiersz " & i)
            If i / 2 = Int(i / 2) Then
                item.BackColor = TymczasoweUstawienia.KolorListy1
            Else
                item.BackColor = TymczasoweUstawienia.KolorListy2
            End If
        Next i

    End Sub

    Private Sub optCenaBrutto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sql As String
        Dim Wartosc As Boolean = False
        If Wartosc = True Then
            sql = "UPDATE setup SET liczycodnetto=" & TrimStr(PublicznyLiczymyOdCenyNetto)
            WykonajSQL(sql)
        End If

    End Sub


    Private Sub cmdZmienKolorListy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZmienKolorListy1.Click
        ' Cancel keeps the previous colour, but the preview is redrawn either way. The ARGB
        ' integer is kept alongside the Color because the SQL stores the number.
        If kolorDialog.ShowDialog <> DialogResult.Cancel Then
            TymczasoweUstawienia.KolorListy1 = kolorDialog.Color
            TymczasoweUstawienia.KolorListyNumer1 = TymczasoweUstawienia.KolorListy1.ToArgb
        End If
        PrzekolorujListe()
    End Sub

    Private Sub cmdZmienKolorListy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZmienKolorListy2.Click
        If kolorDialog.ShowDialog <> DialogResult.Cancel Then
            TymczasoweUstawienia.KolorListy2 = kolorDialog.Color
            TymczasoweUstawienia.KolorListyNumer2 = TymczasoweUstawienia.KolorListy2.ToArgb
        End If
        PrzekolorujListe()
    End Sub

    Private Sub cmdWyslijMailaTestowego_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWyslijMailaTestowego.Click
        rtb.Text = "czekaj..." : WyslijMailaTestowego()
    End Sub

    ''' <summary>
    ''' Saves the bulk account fields first and reloads the settings, so WyslijMaila reads the
    ''' just-typed values from DaneFirmy. The test mail is sent from the account to its own address.
    ''' </summary>
    Private Sub WyslijMailaTestowegoSPAM()
        Dim sql As String
        If Len(txtPortSPAM.Text) = 0 Then txtPortSPAM.Text = "0"
        sql = "UPDATE setup SET SPAMnadawcamaila='" & TekstSQL(txtNazwaNadawcySPAM.Text) & "',SPAMmail_password='" & TekstSQL(txtMailHasloSPAM.Text) & "',SPAMmail_user='" & TekstSQL(txtEmailSPAM.Text) & "',SPAMserwerSMTP='" & TekstSQL(txtSerwerSMTPSPAM.Text) & "',SPAMport=" & Val(txtPortSPAM.Text)
        WykonajSQL(sql) : WczytajSetup()
        Dim Tresc, wynik As String
        Tresc = OdczytajzPliku("c:/PelveRex_oferty/pictures/mail_testowy.htm")
        wynik = WyslijMaila(Tresc, "Testowy mail REKLAMOWY z systemu ofertowania PelveRex.pl", DaneFirmy.SPAMEmail, DaneFirmy.SPAMEmail, DaneFirmy.SPAMNadawcaMaila, DaneFirmy.SPAMHasloMaila, DaneFirmy.SPAMSerwerSMTP, DaneFirmy.SPAMPort, False, False, "")
        ' Success sets the form flag to 2, so closing no longer prompts. The verified flag is
        ' saved in both cases, so a failed test clears an earlier success.
        If wynik = "ok" Then
            MsgBox("Mail wyslany prawidlowo na adres " & DaneFirmy.SPAMEmail, MsgBoxStyle.OkOnly, "Potwierdzenie")
            SPAMBylaZmianaParametrowMaila = 2
            DaneFirmy.SPAMSprawdzoneParametryMaila = 1 ' Ustawiam ze sprawdzono poprawnosc parametrow maila
        Else : MsgBox("Blad wysylania maila", MsgBoxStyle.Critical, "Blad")
            DaneFirmy.SPAMSprawdzoneParametryMaila = 0 ' Ustawiam ze NIE sprawdzono poprawnosci parametrow maila
        End If

        sql = "UPDATE setup SET SPAMsprawdzone_parametry_maila=" & DaneFirmy.SPAMSprawdzoneParametryMaila
        WykonajSQL(sql)

    End Sub

    ''' <summary>
    ''' Mirrors WyslijMailaTestowegoSPAM for the main account: save, reload, send to itself, then
    ''' persist the verified flag. The raw result string is also shown in rtb.
    ''' </summary>
    Private Sub WyslijMailaTestowego()
        Dim sql As String
        If Len(txtPort.Text) = 0 Then txtPort.Text = "0"
        sql = "UPDATE setup SET nadawcamaila='" & TekstSQL(txtNazwaNadawcy.Text) & "',mail_password='" & TekstSQL(txtMailHaslo.Text) & "',mail_user='" & TekstSQL(txtEmail.Text) & "',serwerSMTP='" & TekstSQL(txtSerwerSMTP.Text) & "',port=" & Val(txtPort.Text)
        WykonajSQL(sql) : WczytajSetup()
        Dim Tresc, wynik As String
        Dim SSL, AUTH As Boolean
        Tresc = OdczytajzPliku("c:/PelveRex_oferty/pictures/mail_testowy.htm")
        wynik = WyslijMaila(Tresc, "Mail testowy z systemu ofertowania PelveRex.pl", DaneFirmy.Email, DaneFirmy.Email, DaneFirmy.NadawcaMaila, DaneFirmy.HasloMaila, DaneFirmy.SerwerSMTP, DaneFirmy.Port, SSL, AUTH, "")
        rtb.Text = wynik

        ' Only the exact result "ok" counts as success. Any other text is reported as a sending
        ' error.
        If wynik = "ok" Then MsgBox("Mail wyslany prawidlowo na adres " & DaneFirmy.Email, MsgBoxStyle.OkOnly, "Potwierdzenie") : BylaZmianaParametrowMaila = 2 : DaneFirmy.SprawdzoneParametryMaila = 1 _
        Else MsgBox("Blad wysylania maila", MsgBoxStyle.Critical, "Blad") : DaneFirmy.SprawdzoneParametryMaila = 0
        ' Zapisuje parametry maila
        sql = "UPDATE setup SET sprawdzone_parametry_maila=" & DaneFirmy.SprawdzoneParametryMaila
        WykonajSQL(sql)
    End Sub

    Private Sub txtEmailSPAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmailSPAM.TextChanged
        ' The Focused guard makes only typing by the user count as an edit. Assignments from code,
        ' as in frmSetup_Load, are ignored.
        If txtEmailSPAM.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMailaSPAM()
    End Sub
    ''' <summary>
    ''' Raises the bulk account flag to 1 and reveals its test button. A later successful test moves
    ''' the flag to 2.
    ''' </summary>
    Private Sub ZapiszZmianeParametrowMailaSPAM()
        SPAMBylaZmianaParametrowMaila = 1
        cmdWyslijMailaTestowegoSPAM.Visible = True
    End Sub

    Private Sub txtNazwaNadawcySPAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNazwaNadawcySPAM.TextChanged
        If txtNazwaNadawcySPAM.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMailaSPAM()
    End Sub

    Private Sub txtMailHasloSPAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMailHasloSPAM.TextChanged
        If txtMailHasloSPAM.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMailaSPAM()
    End Sub

    Private Sub txtSerwerSMTPSPAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerwerSMTPSPAM.TextChanged
        If txtSerwerSMTPSPAM.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMailaSPAM()
    End Sub

    Private Sub txtPortSPAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPortSPAM.TextChanged
        If txtPortSPAM.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMailaSPAM()
    End Sub

    ''' <summary>
    ''' The edit is flagged before the empty check, so clearing the address still requires a test.
    ''' An empty box keeps its current colour and button state.
    ''' </summary>
    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        If txtEmail.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMaila()
        If Len(txtEmail.Text) = 0 Then Exit Sub
        If IsValidEmail(txtEmail.Text) = True Then
            txtEmail.BackColor = Color.White
            ' A valid address turns the box white and checks whether the domain has preset server
            ' settings.
            ZapalUstawieniaDomyslne()
        Else
            txtEmail.BackColor = Color.Red
            cmdUzyjDomyslnychUstawienPoczty.Visible = False
        End If
    End Sub

    Private Sub ZapalUstawieniaDomyslne()
        ' Sprawdzam czy jest to email obslugiwany przez system
        Dim nazwadomeny As String
        nazwadomeny = LCase(Prawy(txtEmail.Text, Len(txtEmail.Text) - InStr(txtEmail.Text, "@")))
        txtEmail.Tag = nazwadomeny
        ' The preset button is shown only for these five exact domains. Subdomains or other
        ' spellings hide it.
        If nazwadomeny = "interia.pl" Or nazwadomeny = "o2.pl" Or nazwadomeny = "wp.pl" Or nazwadomeny = "poczta.onet.pl" Or nazwadomeny = "pelverex.pl" Then
            cmdUzyjDomyslnychUstawienPoczty.Visible = True
        Else
            cmdUzyjDomyslnychUstawienPoczty.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Reads the domain saved in Tag by ZapalUstawieniaDomyslne. Every known domain gets port 587
    ''' and its own server, and any other value clears both boxes. The button has focus during these
    ''' assignments, so the guarded handlers do not flag again. The flag was already raised while
    ''' the address was typed.
    ''' </summary>
    Private Sub cmdUzyjDomyslnychUstawienPoczty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUzyjDomyslnychUstawienPoczty.Click
        Dim nazwadomeny As Object
        nazwadomeny = txtEmail.Tag
        Select Case nazwadomeny
            Case "interia.pl" : txtPort.Text = 587 : txtSerwerSMTP.Text = "poczta.interia.pl"
            Case "o2.pl" : txtPort.Text = 587 : txtSerwerSMTP.Text = "poczta.o2.pl"
            Case "wp.pl" : txtPort.Text = 587 : txtSerwerSMTP.Text = "smtp.wp.pl"
            Case "poczta.onet.pl" : txtPort.Text = 587 : txtSerwerSMTP.Text = "smtp.poczta.onet.pl"
            Case "pelverex.pl" : txtPort.Text = 587 : txtSerwerSMTP.Text = "smtp.pelverex.pl"
            Case Else : txtPort.Text = "" : txtSerwerSMTP.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Raises the main account flag to 1 and reveals its test button. cmdZamknij_Click then prompts
    ''' for a test mail.
    ''' </summary>
    Private Sub ZapiszZmianeParametrowMaila()
        BylaZmianaParametrowMaila = 1
        cmdWyslijMailaTestowego.Visible = True
    End Sub

    Private Sub txtNazwaNadawcy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNazwaNadawcy.TextChanged
        If txtNazwaNadawcy.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMaila()
    End Sub

    Private Sub txtMailHaslo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMailHaslo.TextChanged
        If txtMailHaslo.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMaila()
    End Sub

    Private Sub txtSerwerSMTP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerwerSMTP.TextChanged
        If txtSerwerSMTP.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMaila()
    End Sub

    Private Sub txtPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPort.TextChanged
        If txtPort.Focused = False Then Exit Sub
        ZapiszZmianeParametrowMaila()
    End Sub

    ''' <summary>
    ''' The domain check runs before copying. The five fields are copied in code, so the
    ''' focus-guarded handlers skip them and the change is flagged explicitly at the end.
    ''' </summary>
    Private Sub cmdKopiujZPodstawowego_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKopiujZPodstawowego.Click
        If Prawy(LCase(txtEmail.Text), 9) = "pelverex.pl" Or Prawy(LCase(txtSerwerSMTP.Text), 9) = "pelverex.pl" Then MsgBox("Nie możesz używać konta w domenie PelveRex.pl do wysyłek masowych !") : Exit Sub
        txtEmailSPAM.Text = txtEmail.Text
        txtMailHasloSPAM.Text = txtMailHaslo.Text
        txtNazwaNadawcySPAM.Text = txtNazwaNadawcy.Text
        txtPortSPAM.Text = txtPort.Text
        txtSerwerSMTPSPAM.Text = txtSerwerSMTP.Text

        cmdWyslijMailaTestowegoSPAM.Visible = True
        ZapiszZmianeParametrowMailaSPAM()

    End Sub

    Private Sub cmdWyslijMailaTestowegoSPAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWyslijMailaTestowegoSPAM.Click
        ' Applies the same domain check as the copy button before any test send of the bulk
        ' account.
        If Prawy(LCase(txtEmailSPAM.Text), 9) = "pelverex.pl" Or Prawy(LCase(txtSerwerSMTPSPAM.Text), 9) = "pelverex.pl" Then MsgBox("Nie możesz używać konta w domenie PelveRex.pl do wysyłek masowych !") : Exit Sub
        WyslijMailaTestowegoSPAM()
    End Sub

End Class
