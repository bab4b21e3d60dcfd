''' <summary>
''' Shows an offer report or a single-offer preview in a web browser control, and prints the preview
''' when the shared action value is 3. Load enables a starter timer whose first tick turns itself
''' off and branches on PublicznaAkcjaPrzegladarka. The report path fills HTML template fragments
''' from the recordset RS, writes the page to raport.htm in PublicznyKatalogZdjec, then sets
''' tmrPrzegladarka's Tag to 1. The preview path only sets the Tag to 2. The second timer's tick
''' then opens the tagged file in both the browser and rtb.
''' </summary>
Public Class frmPrzegladarka

    Private Sub cmdDrukuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrukuj.Click

        webPrzegladarka.Print()

    End Sub

    Private Sub frmPrzegladarka_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The work runs from the timer tick after Load has returned, not inside Load.
        tmrStarter.Enabled = True
    End Sub


    Private Sub tmrStarter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStarter.Tick
        ' Turning the timer off first makes the tick run only once.
        tmrStarter.Enabled = False
        Call WczytajPrzegladarke()
    End Sub


    Private Sub WczytajPrzegladarke()

        ' 1 builds and shows the offer report, 2 shows the single-offer preview, 3 does the same
        ' and prints it once the page has loaded. Any other value leaves the browser empty.
        Select Case PublicznaAkcjaPrzegladarka

            Case Is = 1 : Call RaportOfert()

            Case Is = 2 : Call PodgladOferty()

            Case Is = 3 : Call PodgladOferty()

        End Select

    End Sub

    Private Sub PodgladOferty()

        ' Tag 2 selects the a.htm branch of the timer tick, and nothing here writes a.htm, so that
        ' file must already exist in PublicznyKatalogZdjec.
        tmrPrzegladarka.Tag = 2
        tmrPrzegladarka.Enabled = True

    End Sub

    Private Sub RaportOfert()

        Dim KodHTML, Ikona, Stopka As String
        Dim Licznik As Integer

        KodHTML = OdczytajzPliku("c:/PelveRex_oferty/pictures/raport_ofert.htm")

        'Żądanie pierwszej tabeli ofert
        Dim Szablon, AlternatywnySzablon, FrSzabH, FrSzabT As String
        Dim pSprzedaz As Double

        'Pobierz fragmenty szablonów
        FrSzabH = PobierzFragment(KodHTML, "xxxPART1BEGINxxx", "xxxPART1ENDxxx")
        ' Parts 1 and 5 become the page header and footer, and parts 2 and 3 are the row templates
        ' the loop alternates between.
        FrSzabT = PobierzFragment(KodHTML, "xxxPART2BEGINxxx", "xxxPART2ENDxxx")
        Szablon = PobierzFragment(KodHTML, "xxxPART3BEGINxxx", "xxxPART3ENDxxx")
        AlternatywnySzablon = PobierzFragment(KodHTML, "xxxPART4BEGINxxx", "xxxPART4ENDxxx")
        Stopka = PobierzFragment(KodHTML, "xxxPART5BEGINxxx", "xxxPART5ENDxxx")

        ' The output restarts from the header fragment, so nothing else from the template file is
        ' kept.
        KodHTML = FrSzabH

        Licznik = 0

        OtworzRS(PublicznySQLSpisOfert)

        Licznik = 1

        ' One row is added for each record that OtworzRS returned for PublicznySQLSpisOfert.
        Do Until RS.EOF

            Dim Szablon1 As String
            Szablon1 = ""

            'Naprzemienne szablony...
            If Licznik / 2 = Int(Licznik / 2) Then
                ' Licznik starts at 1, so odd rows use part 3 and even rows use part 2; for
                ' example, Licznik 2 gives 2/2 = 1 = Int(1).
                Szablon1 = FrSzabT
            Else
                Szablon1 = Szablon
            End If

            'zwraca status
            Ikona = CStr(Val(RS.Fields("status").Value.ToString()))

            'zwraca ikonkę
            Ikona = "<img src='http://www.pelverex.pl/oferciarz/" & Ikona & ".png ' width=20 height=20 border=0 alt=''>"

            pSprzedaz = Val(RS.Fields("porabacie").Value)

            Dim pZam As Double
            pZam = Val(RS.Fields("zakup").Value)

            Dim pMarz As Double
            ' The margin is the discounted sale price minus the purchase price, so 120 and 80 give
            ' 40.
            pMarz = pSprzedaz - pZam

            Call Ptd(CStr(Zaokr(pSprzedaz)))
            Call Ptd(CStr(Zaokr(pZam)))
            Call Ptd(CStr(Zaokr(pMarz)))

            'podmiana pola
            Szablon1 = Replace(Szablon1, "xxxIKONAxxx", Ikona)

            ' Field text is HTML-encoded before it is substituted, so characters such as < appear
            ' as text rather than markup.
            Szablon1 = Replace(Szablon1, "xxxA1xxx", System.Net.WebUtility.HtmlEncode(RS.Fields("numer").Value.ToString()) & "&nbsp")
            Szablon1 = Replace(Szablon1, "xxxA2xxx", Format(RS.Fields("data_sporzadzenia").Value, "dd-MM-yyy") & "&nbsp")

            ' Company, first name and surname are each passed through TekstCzyPusty and then
            ' joined in that order.
            Szablon1 = Replace(Szablon1, "xxxA3xxx", TekstCzyPusty(System.Net.WebUtility.HtmlEncode(RS.Fields("firma").Value.ToString())) & TekstCzyPusty(System.Net.WebUtility.HtmlEncode(RS.Fields("imie").Value.ToString())) & TekstCzyPusty(System.Net.WebUtility.HtmlEncode(RS.Fields("nazwisko").Value.ToString())) & "&nbsp")
            Szablon1 = Replace(Szablon1, "xxxA4xxx", System.Net.WebUtility.HtmlEncode(RS.Fields("email").Value.ToString()) & "&nbsp")
            Szablon1 = Replace(Szablon1, "xxxA5xxx", System.Net.WebUtility.HtmlEncode(RS.Fields("telefon").Value.ToString()) & "&nbsp")
            ' This column shows the discounted sale price, not the margin.
            Szablon1 = Replace(Szablon1, "xxxA6xxx", Formatuj(pSprzedaz) & "&nbsp")

            KodHTML = KodHTML & Szablon1

            Licznik = Licznik + 1

            RS.MoveNext()

        Loop

        KodHTML = KodHTML & "</table><br><br>"
        KodHTML = KodHTML & Stopka

        rtb.Text = KodHTML

        ' raport.htm is the file that the Tag 1 branch of the timer tick opens.
        ZapiszDoPliku(rtb.Text, PublicznyKatalogZdjec & "raport.htm")

        tmrPrzegladarka.Tag = 1
        tmrPrzegladarka.Enabled = True

    End Sub


    Private Sub tmrPrzegladarka_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPrzegladarka.Tick

        ' The timer turns itself off, so each enable leads to one navigation.
        tmrPrzegladarka.Enabled = False

        'Załaduj odpowiedni formularz
        Select Case Val(tmrPrzegladarka.Tag)
            'Raport
            Case 1
                webPrzegladarka.Navigate(PublicznyKatalogZdjec & "raport.htm")
                webPrzegladarka.Refresh()

                ' rtb is reloaded from the same file, so it shows the HTML source of the page in
                ' the browser.
                rtb.LoadFile(PublicznyKatalogZdjec & "raport.htm", RichTextBoxStreamType.PlainText)

            Case 2
                webPrzegladarka.Navigate(PublicznyKatalogZdjec & "a.htm")
                webPrzegladarka.Refresh()

                rtb.LoadFile(PublicznyKatalogZdjec & "a.htm", RichTextBoxStreamType.PlainText)
        End Select

    End Sub

    Private Sub Ptd(ByVal Tekst As String)
        ' Ptd wraps the text in a table cell, and PH appends it to rtb's text.
        PH("<td>" & Tekst & "</td>")
    End Sub

    Private Sub PH(ByVal Tekst As String)
        rtb.Text = rtb.Text & Tekst
    End Sub

    Private Sub cmdZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        Me.Close()
    End Sub

    Private Sub webPrzegladarka_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles webPrzegladarka.DocumentCompleted

        ' The page is printed only once it is in the browser; the timer navigates after Load.
        If PublicznaAkcjaPrzegladarka = 3 Then webPrzegladarka.Print()
        webPrzegladarka.Refresh()

    End Sub
End Class
