' Stand-in for the maker's web server, under every host name the program calls, reached through
' the http_proxy setting (requests arrive with the whole address). It serves:
' - /oferciarz/login.php and restore.php: a plain stand-in for the sign-in service over konta.txt;
' - /oferciarz/uwagi.php and helpZoferciarza.php: the fields they get, of the address and of a form
'   body, are written decoded to the record file, "name=value" joined by " | ";
' - /autoryzacja.php: the licence check, which this stand-in always refuses;
' - /oferciarz/<file>: the files of the folder pliki/ (banners, templates, pictures, sheets).
' Use: SerwerWWW.exe <port> <folder of konta.txt and pliki/> <record file>
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module SerwerWWW

    Dim Katalog As String
    Dim PlikZapisu As String
    ReadOnly Blokada As New Object

    Sub Main(ByVal args() As String)
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 8181)
        Katalog = If(args.Length > 1, args(1), ".")
        PlikZapisu = If(args.Length > 2, args(2), "odebrane.txt")
        Dim Sluchacz As New TcpListener(IPAddress.Loopback, Port)
        Sluchacz.Start()
        Console.WriteLine("SerwerWWW: 127.0.0.1:" & Port)
        Do
            Dim Klient As TcpClient = Sluchacz.AcceptTcpClient()
            Dim Watek As New Thread(Sub() Obsluz(Klient))
            Watek.IsBackground = True
            Watek.Start()
        Loop
    End Sub

    Private Sub Obsluz(ByVal Klient As TcpClient)
        Try
            Using Klient
                Dim Strumien As NetworkStream = Klient.GetStream()
                Dim Naglowek As String = CzytajNaglowek(Strumien)
                Dim Linie() As String = Naglowek.Split(New String() {vbCrLf}, StringSplitOptions.None)
                Dim Zadanie() As String = Linie(0).Split(" "c)
                If Zadanie.Length < 3 Then Exit Sub
                Dim Dlugosc As Integer = 0
                For Each Linia As String In Linie
                    If Linia.StartsWith("Content-Length:", StringComparison.OrdinalIgnoreCase) Then Dlugosc = CInt(Linia.Substring(15).Trim())
                Next
                Dim Tresc(Dlugosc - 1) As Byte
                Dim Przeczytane As Integer = 0
                While Przeczytane < Dlugosc
                    Dim Ile As Integer = Strumien.Read(Tresc, Przeczytane, Dlugosc - Przeczytane)
                    If Ile = 0 Then Exit While
                    Przeczytane += Ile
                End While

                Dim Adres As String = Zadanie(1)
                If Not Adres.StartsWith("/") Then Adres = New Uri(Adres).PathAndQuery
                Dim Sciezka As String = Adres.Split("?"c)(0)
                Dim Parametry As Dictionary(Of String, String) = CzytajParametry(If(Adres.Contains("?"), Adres.Substring(Adres.IndexOf("?"c) + 1), ""))

                Dim Status As Integer = 200
                Dim Odpowiedz() As Byte
                Select Case Sciezka.ToLowerInvariant()
                    Case "/oferciarz/login.php"
                        Odpowiedz = Tekst(Zaloguj(Wartosc(Parametry, "email"), Wartosc(Parametry, "haslo")))
                    Case "/oferciarz/restore.php"
                        Odpowiedz = Tekst(If(ZnajdzKonto(Wartosc(Parametry, "email")) Is Nothing, "blad", "OK!"))
                    Case "/oferciarz/uwagi.php", "/oferciarz/helpzoferciarza.php"
                        For Each Pole As KeyValuePair(Of String, String) In CzytajParametry(Encoding.UTF8.GetString(Tresc))
                            Parametry(Pole.Key) = Pole.Value
                        Next
                        Zapisz(Zadanie(0) & " " & Sciezka & " " & String.Join(" | ", Parametry.Select(Function(p) p.Key & "=" & p.Value)))
                        Odpowiedz = Tekst("ok")
                    Case "/autoryzacja.php"
                        Odpowiedz = Tekst("odmowa")
                    Case Else
                        Dim Plik As String = Path.Combine(Katalog, "pliki", Sciezka.Replace("/oferciarz/", "").TrimStart("/"c))
                        If Sciezka.StartsWith("/oferciarz/") AndAlso Not Sciezka.Contains("..") AndAlso File.Exists(Plik) Then
                            Odpowiedz = File.ReadAllBytes(Plik)
                        Else
                            Status = 404
                            Odpowiedz = Tekst("Not Found")
                        End If
                End Select

                ' Mono reads Proxy-Connection for a request sent through a proxy: without it the
                ' client may send its next request down this closed connection.
                Dim Poczatek() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & Status & If(Status = 200, " OK", " Not Found") & vbCrLf &
                    "Content-Length: " & Odpowiedz.Length & vbCrLf & "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf)
                Strumien.Write(Poczatek, 0, Poczatek.Length)
                Strumien.Write(Odpowiedz, 0, Odpowiedz.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine("SerwerWWW: " & ex.Message)
        End Try
    End Sub

    Private Function CzytajNaglowek(ByVal Strumien As NetworkStream) As String
        Dim Bajty As New List(Of Byte)
        Do
            Dim b As Integer = Strumien.ReadByte()
            If b < 0 Then Exit Do
            Bajty.Add(CByte(b))
            Dim n As Integer = Bajty.Count
            If n >= 4 AndAlso Bajty(n - 4) = 13 AndAlso Bajty(n - 3) = 10 AndAlso Bajty(n - 2) = 13 AndAlso Bajty(n - 1) = 10 Then Exit Do
        Loop
        Return Encoding.ASCII.GetString(Bajty.ToArray())
    End Function

    Private Function CzytajParametry(ByVal Zapytanie As String) As Dictionary(Of String, String)
        Dim Wynik As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each Para As String In Zapytanie.Split("&"c)
            Dim i As Integer = Para.IndexOf("="c)
            If i > 0 Then Wynik(Para.Substring(0, i)) = Uri.UnescapeDataString(Para.Substring(i + 1).Replace("+", " "))
        Next
        Return Wynik
    End Function

    Private Function Wartosc(ByVal Parametry As Dictionary(Of String, String), ByVal Nazwa As String) As String
        Return If(Parametry.ContainsKey(Nazwa), Parametry(Nazwa), "")
    End Function

    ''' <summary>An account of konta.txt: numer;email;haslo;imie;nazwisko;firma;telefon.</summary>
    Private Function ZnajdzKonto(ByVal NumerLubEmail As String) As String()
        If NumerLubEmail = "" Then Return Nothing
        For Each Linia As String In File.ReadAllLines(Path.Combine(Katalog, "konta.txt"), Encoding.UTF8)
            Dim Pola() As String = Linia.Split(";"c)
            If Pola.Length = 7 AndAlso (Pola(0) = NumerLubEmail OrElse Pola(1).Equals(NumerLubEmail, StringComparison.OrdinalIgnoreCase)) Then Return Pola
        Next
        Return Nothing
    End Function

    Private Function Zaloguj(ByVal NumerLubEmail As String, ByVal Haslo As String) As String
        Dim Konto() As String = ZnajdzKonto(NumerLubEmail)
        If Konto Is Nothing OrElse Konto(2) <> Haslo Then Return "blad"
        Return "OK!###" & Konto(1) & "###" & Konto(3) & "###" & Konto(4) & "###" & Konto(5) & "###" & Konto(6) & "###" & Konto(0)
    End Function

    Private Sub Zapisz(ByVal Wpis As String)
        SyncLock Blokada
            File.AppendAllText(PlikZapisu, Wpis & Environment.NewLine, Encoding.UTF8)
        End SyncLock
    End Sub

    Private Function Tekst(ByVal Napis As String) As Byte()
        Return Encoding.UTF8.GetBytes(Napis)
    End Function

End Module
