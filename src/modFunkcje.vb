''' <summary>
''' Shared helpers for file text, number and text formatting, e-mail checks, HTTP reads and sending
''' an order. File helpers read, overwrite or append whole strings. Number helpers turn a decimal
''' comma into a period for parsing or SQL, and format back with two decimals. WyslijZamowienie ties
''' these together: it fills an HTML template from the file helpers and the offer rows, then posts
''' the page with OdczytajInternetPost, whose error prefix it checks to decide what to report.
''' </summary>
Module modFunkcje

    Public Function OdczytajzPliku(ByVal NazwaPliku As String) As String
        Dim sr As New IO.StreamReader(NazwaPliku)
        Dim Tresc As String : Tresc = sr.ReadToEnd() : sr.Close() : sr = Nothing
        OdczytajzPliku = Tresc
    End Function

    Public Sub ZapiszDoPliku(ByVal Tresc As String, ByVal NazwaPliku As String)
        Dim sw As New IO.StreamWriter(NazwaPliku)
        sw.Write(Tresc)
        sw.Close()
        sw = Nothing
    End Sub

    Public Sub DodajDoPliku(ByVal Tresc As String, ByVal NazwaPliku As String)
        Dim t As IO.StreamWriter
        ' AppendText can also create a missing file, so the empty-file step only ensures the file
        ' exists before the write that follows.
        If Not (IO.File.Exists(NazwaPliku)) Then
            t = IO.File.CreateText(NazwaPliku)
            t.Flush()
            t.Close()
        End If

        ' Open the file to log the contains
        Dim fLogFile As IO.StreamWriter = IO.File.AppendText(NazwaPliku)
        fLogFile.WriteLine(Tresc)
        fLogFile.Flush()
        fLogFile.Close()
        fLogFile = Nothing
    End Sub

    Public Function FormatujDate(ByVal zmienna As String) As String
        If VarType(zmienna) = VariantType.Null Then zmienna = CStr(0)
        Dim Wrt As String = Format(zmienna, "mm/dd/yyyy")
        Dim WrtWynik As String = "" : Dim i As Integer
        ' Each non-digit character becomes "/", whatever separator Format produced, so only digits
        ' and slashes remain.
        For i = 1 To Len(Wrt)
            If IsNumeric(Mid(Wrt, i, 1)) Then
                WrtWynik = WrtWynik & Mid(Wrt, i, 1)
            Else
                WrtWynik = WrtWynik & "/"
            End If
        Next
        FormatujDate = WrtWynik
    End Function

    Public Function FormatujLiczbeSQL(ByVal zmienna) As String
        FormatujLiczbeSQL = Replace(zmienna, ",", ".")
    End Function

    Public Function Zaokr(ByVal zmienna) As Double
        ' Val only reads a period as the decimal point and stops at the first character it cannot
        ' use. For example, "1,234.5" becomes "1.234.5", Val gives 1.234, and rounding gives 1.23.
        zmienna = Replace(zmienna, ",", ".")
        zmienna = Val(zmienna)
        Zaokr = Math.Round(zmienna, 2)
    End Function

    Public Function ZrobLiczbe(ByVal zmienna) As Double
        ZrobLiczbe = Val(Replace(zmienna, ",", "."))
        ZrobLiczbe = Math.Round(ZrobLiczbe, 2)
    End Function

    Public Function Formatuj(ByVal zmienna) As String
        If VarType(zmienna) = VariantType.Null Then zmienna = 0
        ' Two decimals, with no leading zero, no parentheses and no digit grouping. The next line
        ' restores the zero where the culture uses a decimal comma, so 0.5 gives ",50" and then
        ' "0,50".
        Formatuj = FormatNumber(CDbl(zmienna), 2, TriState.False, TriState.False, TriState.False)
        If Left(Formatuj, 1) = "," Then Formatuj = "0" + Formatuj
    End Function

    Public Function IsValidEmail(ByVal strEmail As String) As Boolean
        Dim i As Object
        Dim EndPos As Object
        Dim IsValid As Boolean
        Dim strstring As Object
        Dim strArray As Object
        Dim s As Object
        IsValid = True
        ' There must be exactly one "@", giving two parts. Every early Exit Function leaves the
        ' result at its default of False.
        strArray = Split(strEmail, "@")
        If (UBound(strArray) <> 1) Then
            IsValid = False
            Exit Function
        End If
        For Each s In strArray
            If Len(s) <= 0 Then
                IsValid = False
                Exit Function
            Else
                For i = 1 To Len(s)
                    strstring = LCase(Mid(s, i, 1))
                    ' Allowed characters are letters, digits, "_", "-" and ".", with case ignored.
                    If (InStr("abcdefghijklmnopqrstuvwxyz_-.", strstring) <= 0) And _
                    (Not IsNumeric(strstring)) Then
                        IsValid = False
                        Exit Function
                    End If
                Next
                If Left(s, 1) = "." Or Right(s, 1) = "." Then
                    IsValid = False
                    Exit Function
                End If
            End If
        Next
        If (InStr(strArray(1), ".") <= 0) Then
            IsValid = False
            Exit Function
        Else
            ' This counts the characters after the last dot in the domain. For "host.info", 9 - 5
            ' = 4, which is accepted; only 2, 3 or 4 pass.
            EndPos = Len(strArray(1)) - InStrRev(strArray(1), ".")
            If EndPos <> 2 And EndPos <> 3 And EndPos <> 4 Then
                IsValid = False
                Exit Function
            ElseIf InStr(strEmail, "..") > 0 Then
                IsValid = False
                Exit Function
            End If
        End If
        IsValidEmail = IsValid
    End Function


    Public Function TekstCzyPusty(ByVal Tekst) As String
        ' A non-empty value gets a trailing space, so pieces can be joined without checking for
        ' blanks.
        If Len(Tekst) = 0 Then TekstCzyPusty = "" Else TekstCzyPusty = Tekst & " "
    End Function

    Public Function CzyPusty(ByVal Ciag) As Boolean
        ' A numeric zero such as "0" counts as empty, and so does a non-numeric value of length 0.
        If IsNumeric(Ciag) Then
            If Ciag = 0 Then
                CzyPusty = True
            Else
                CzyPusty = False
            End If
        Else
            If Len(Ciag) = 0 Then CzyPusty = True Else CzyPusty = False
        End If
    End Function

    Public Function PobierzFragment(ByVal Tekst As String, ByVal OdText As String, ByVal DoText As String) As String
        Dim Pos1 As Double, Pos2 As Double : PobierzFragment = ""
        Pos1 = InStr(1, Tekst, OdText, CompareMethod.Text)
        If Pos1 = 0 Then Exit Function
        ' The end marker is searched only after the start marker, and case is ignored. For
        ' example, with "aXbYc", "X" and "Y", Pos1 is 2, Pos2 is 4 and the length is 4 - 2 - 1 =
        ' 1, which yields "b". A missing marker, or markers that touch, give "".
        Pos2 = InStr(Pos1 + Len(OdText), Tekst, DoText, CompareMethod.Text)
        If Pos2 = 0 Then Exit Function
        If (Pos2 - Pos1 - Len(OdText)) > 0 Then PobierzFragment = Mid(Tekst, Pos1 + Len(OdText), Pos2 - Pos1 - Len(OdText))
    End Function

    Public Function OdczytajInternet(ByVal URL As String) As String
        Try
            Dim strResult As String
            Dim objReq As System.Net.WebRequest
            Dim objResp As System.Net.WebResponse
            Dim objStream As IO.StreamReader
            objReq = System.Net.WebRequest.Create(URL)
            ' The timeout is 25 seconds. Any failure, including a timeout, returns the literal
            ' "blad", which callers must compare against instead of catching an exception.
            objReq.Timeout = 25000
            objResp = objReq.GetResponse
            objStream = New IO.StreamReader(objResp.GetResponseStream)
            strResult = objStream.ReadToEnd()
            objStream.Close()
            objResp.Close()
            OdczytajInternet = strResult
        Catch ex As Exception
            OdczytajInternet = "blad"
        End Try
    End Function

    Public Function OdczytajInternetPost(ByVal URL As String, ByVal POSTdata As String) As String
        OdczytajInternetPost = ""

        Try

            ' Each call gets a new cookie container, so no cookies carry over between calls.
            Dim myCookieJar As New System.Net.CookieContainer
            Dim myRequest As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(URL), System.Net.HttpWebRequest)
            myRequest.CookieContainer = myCookieJar
            myRequest.Accept = "*/*"
            myRequest.AllowAutoRedirect = True
            myRequest.UserAgent = "http_requester/0.1"
            myRequest.Timeout = 60000
            myRequest.Method = "POST"
            myRequest.ContentType = "application/x-www-form-urlencoded"

            ' POST DATA
            Dim encoding As New System.Text.UTF8Encoding()
            Dim PostBytes As Byte() = encoding.GetBytes(POSTdata)
            ' ContentLength must be set from the UTF-8 byte count before GetRequestStream, not
            ' from the string length.
            myRequest.ContentLength = PostBytes.Length
            Dim newStream As System.IO.Stream = myRequest.GetRequestStream()
            newStream.Write(PostBytes, 0, PostBytes.Length)
            newStream.Close()

            Dim myResponse As System.Net.HttpWebResponse = DirectCast(myRequest.GetResponse(), System.Net.HttpWebResponse)
            ' A success status other than 200 leaves the result as "". Failures come back through
            ' the Catch as text, never as an exception.
            If myResponse.StatusCode = System.Net.HttpStatusCode.OK Then
                Dim sr As New IO.StreamReader(myResponse.GetResponseStream())
                OdczytajInternetPost = sr.ReadToEnd()
            End If
            myResponse.Close()

        Catch ex As Exception
            OdczytajInternetPost = "An error occurred: " & ex.Message
        End Try
    End Function

    Public Sub WyslijZamowienie()
        Zamowienie.Uwagi = ""
        ' The order-notes dialog is modal, so Zamowienie.Uwagi and Zamowienie.Anulowane are read
        ' only after it closes.
        frmUwagiDoZamowienia.ShowDialog() : frmUwagiDoZamowienia = Nothing
        PublicznyPlikZamowienia = OdczytajzPliku(PublicznyKatalogZdjec & "potwierdzenie_zamowienia.htm")

        If Zamowienie.Anulowane = 1 Then
            MsgBox("Wysyłka zamówienia została anulowana")
            Exit Sub
        End If

        Dim CenaZakupu As Double, Ilosc As Double
        Dim WierszeTab As String = ""
        ' The template is cut into numbered parts between marker pairs. Part 1 is the header, part
        ' 2 is repeated once per item row, part 4 holds the totals and part 5 holds the customer
        ' and notes.
        Dim Czesc1 As String = PobierzFragment(PublicznyPlikZamowienia, "xxxPART1BEGINxxx", "xxxPART1ENDxxx")
        Dim Wiersz As String
        Dim Czesc2 As String = PobierzFragment(PublicznyPlikZamowienia, "xxxPART2BEGINxxx", "xxxPART2ENDxxx")
        Dim Czesc3 As String = PobierzFragment(PublicznyPlikZamowienia, "xxxPART3BEGINxxx", "xxxPART3ENDxxx")
        Dim Czesc4 As String = PobierzFragment(PublicznyPlikZamowienia, "xxxPART4BEGINxxx", "xxxPART4ENDxxx")
        Dim Czesc5 As String = PobierzFragment(PublicznyPlikZamowienia, "xxxPART5BEGINxxx", "xxxPART5ENDxxx")

        Czesc1 = Replace(Czesc1, "xxxNUMERxxx", TrimStr(PublicznyNumerOferty))
        WierszeTab = WierszeTab & Czesc1

        Dim SQL As String = "SELECT oferty_detale.*,towary.symbol AS towsymbol,towary.nazwa as townazwa FROM oferty_detale,towary WHERE towary.idtowaru=oferty_detale.towar AND oferty_detale.numer=" & TrimStr(PublicznyNumerOferty)
        OtworzRS(SQL)
        Dim WartoscRazem As Double

        ' The loop reads RS, the recordset left open by OtworzRS. For example, 2 units at 10.50
        ' give a row value of "21,00" or "21.00" depending on culture, and 21 is added to the net
        ' total.
        While RS.EOF = False
            CenaZakupu = Val(RS.Fields("cenazakupu").Value)
            Ilosc = Val(RS.Fields("ilosc").Value)

            Wiersz = Replace(Czesc2, "xxxSYMBOLZDJECIExxx", RS.Fields("towsymbol").Value.ToString)
            Wiersz = Replace(Wiersz, "xxxSYMBOLxxx", RS.Fields("towsymbol").Value.ToString)
            Wiersz = Replace(Wiersz, "xxxILOSCxxx", Formatuj(Ilosc))
            Wiersz = Replace(Wiersz, "xxxCENAxxx", Formatuj(CenaZakupu))
            Wiersz = Replace(Wiersz, "xxxWARTOSCxxx", Formatuj(Ilosc * CenaZakupu))
            WierszeTab = WierszeTab & Wiersz

            WartoscRazem = WartoscRazem + (CenaZakupu * Ilosc)
            RS.MoveNext()
        End While

        RS.Close() : RS = Nothing
        Czesc4 = Replace(Czesc4, "xxxRNETxxx", Formatuj(WartoscRazem))
        ' The gross total is the net total times VATmnoznik. Both totals are formatted with
        ' Formatuj, like the row values.
        Czesc4 = Replace(Czesc4, "xxxRBRUxxx", Formatuj(WartoscRazem * VATmnoznik))
        WierszeTab = WierszeTab & Czesc4

        ' Customer fields are joined with HTML line breaks because the result is placed inside the
        ' HTML page.
        Dim Zamawiajacy As String = DaneFirmy.Nazwa & "<br>"
        Zamawiajacy = Zamawiajacy & DaneFirmy.Imie & "<br>"
        Zamawiajacy = Zamawiajacy & DaneFirmy.Nazwisko & "<br>"
        Zamawiajacy = Zamawiajacy & DaneFirmy.Telefon & "<br>"
        Zamawiajacy = Zamawiajacy & DaneFirmy.Email & "<br><br>"
        Czesc5 = Replace(Czesc5, "xxxZAMAWIAJACYxxx", Zamawiajacy)

        Zamowienie.Uwagi = PL(Zamowienie.Uwagi)
        ' When the notes are empty, the text "Brak uwag" takes their place in the page.
        Czesc5 = Replace(Czesc5, "xxxUWAGIxxx", IIf(Len(Zamowienie.Uwagi) = 0, "Brak uwag", Zamowienie.Uwagi))
        WierszeTab = WierszeTab & Czesc5

        ' WierszeTab is sent as the dane field, after email, in one form string, each value
        ' form-encoded from UTF-8, so Polish letters and the page's own "&" arrive as they are.
        ' OdczytajInternetPost gives a failure back as the text "An error occurred: ...".
        If Left(OdczytajInternetPost("http://sklep.example/oferciarz/uwagi.php", "temat=zamowienie&email=" & System.Net.WebUtility.UrlEncode(DaneFirmy.Email) & "&dane=" & System.Net.WebUtility.UrlEncode(WierszeTab)), 18) = "An error occurred:" Then
            MsgBox("Próba połączenia z serwerem nie powiodła się!")
            Exit Sub
        End If
        ' Any reply without the error prefix counts as success, including an empty one from a
        ' non-200 status.
        MsgBox("Zamówienie zostało złożone")
    End Sub

End Module
