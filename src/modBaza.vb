' Keeps one shared ADODB connection to baza.mdb in PublicznyKatalogGlowny, plus helpers that run
' SQL over it. PolaczzBaza first tries to add any missing setup columns, each through a separate
' connection. It then ends the program if the file is absent and opens Polaczenie once. OtworzRS,
' OtworzRSwew and WykonajSQL need that open connection. WpiszTowar loads the shared Towar from
' towary through RS, and the remaining functions turn numbers into text for SQL.
Imports ADODB
Imports System.Data.OleDb

Module modBaza
    Public RS As Recordset
    Public RSwew As Recordset
    Public Polaczenie As New ADODB.Connection
    Public PublicznyPlikSzablonu As String
    Public PublicznyPlikZamowienia As String
    ''' <summary>
    ''' Shared product record: WpiszTowar reads IdTowaru from it and overwrites prices, symbol,
    ''' group, name and short description.
    ''' </summary>
    Public Towar As typTowar
    Structure typTowar
        Dim id As Integer
        Dim IdTowaru As Integer
        Dim Symbol As String
        Dim Nazwa As String
        Dim OpisSkrot As String
        Dim CenaHurtNetto As Double
        Dim CenaHurtBrutto As Double
        Dim CenaDetalNetto As Double
        Dim CenaDetalBrutto As Double
        Dim ZyskNetto As Double
        Dim ZyskBrutto As Double
        Dim Wybrany As Integer
        Dim Grupa As String

        Dim LinkDoZdjecia As String
        Dim Zdjecie As String

        Dim Specyfikacja As String
        Dim Ilosc As Integer

        Dim Punkty As Double

        Dim KartaKatalogowa As String
        Dim LinkDoKarty As String

        Dim Martwy As Byte
        Dim Kategoria As String
    End Structure
    ''' <summary>
    ''' Adds a column through its own database connection; returns an empty string on success,
    ''' otherwise the error message.
    ''' </summary>
    Function DodajPole(Tabela As String, Pole As String, Typ As String) As String

        Dim dbConnection As New ADODB.Connection

        Dim Sciezka = PublicznyKatalogGlowny + "/baza.mdb"
        Dim Txt As String = ""

        dbConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0 ;Data Source=" & Sciezka _
                                       & " ;Persist Security Info=False;"

        ' Table, column and type are joined into the statement as given, so callers pass bare
        ' identifiers and a Jet type such as TEXT(50).
        Dim cmd As String = "ALTER TABLE " & Tabela & " ADD COLUMN " & Pole & " " & Typ

        Try
            ' A missing database file comes back as the message, so PolaczzBaza can say so.
            dbConnection.Open()
            dbConnection.Execute(cmd)
        Catch ex As Exception
            Txt = ex.Message
        Finally
            ' Closed also when the column already exists, as on every start after the first.
            If dbConnection.State = 1 Then dbConnection.Close()
        End Try

        Return Txt
    End Function
    Public Sub ZmienBazeDanych()
        ' Each result string is discarded, so a failure on one column does not stop the later
        ' ones.
        DodajPole("setup", "wersja_bazy", "INTEGER")
        DodajPole("setup", "sortowanie_towarow", "INTEGER")
        DodajPole("setup", "emailXRplusPL", "TEXT(50)")
        DodajPole("setup", "offline", "INTEGER")
        DodajPole("setup", "zdjecia", "INTEGER")
        DodajPole("setup", "karty", "INTEGER")

    End Sub
    Public Sub PolaczzBaza()
        Dim BazaSciezka As String
        ZmienBazeDanych()
        BazaSciezka = PublicznyKatalogGlowny + "/baza.mdb"
        ' Dir$ gives an empty string for a missing file, and End then stops the whole application.
        If Len(Dir$(BazaSciezka)) = 0 Then
            MsgBox("Brak pliku bazy danych")
            End
        End If
        ' State 0 means closed, so repeated calls keep the existing open connection instead of
        ' reopening it.
        If Polaczenie.State = 0 Then
            Polaczenie.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0 ;Data Source=" & BazaSciezka _
                                    & " ;Persist Security Info=False;"
            Polaczenie.Open()
        End If
    End Sub
    Public Sub ZamknijBazaMDB()
        Polaczenie.Close()
    End Sub
    ''' <summary>
    ''' Only swaps commas for points, with no empty-to-zero default like LiczbaSQL.
    ''' </summary>
    Public Function NaKropke(Co) As String
        Return Replace(Co, ",", ".")
    End Function

    ''' <summary>
    ''' If the query fails, RSwew keeps whatever recordset it held before and nothing is reported.
    ''' </summary>
    Public Sub OtworzRSwew(Sql As String)
        Try
            RSwew = Polaczenie.Execute(Sql)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' If the query fails, RS keeps its previous recordset and no message is shown.
    ''' </summary>
    Public Sub OtworzRS(Sql As String)
        Try
            RS = Polaczenie.Execute(Sql)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Public Sub WykonajSQL(Sql As String)
        Try
            Polaczenie.Execute(Sql)
        Catch ex As Exception
            MsgBox(" blad " + Sql)
        End Try

    End Sub
    ''' <summary>
    ''' Empty input becomes "0" and a decimal comma becomes a point, e.g. "12,5" becomes "12.5",
    ''' ready for a numeric SQL literal.
    ''' </summary>
    Public Function LiczbaSQL(zmienna As String) As String
        If zmienna = "" Then
            zmienna = "0"
        End If
        Return Replace(zmienna, ",", ".")
    End Function
    ''' <summary>
    ''' Pads 0 to 9 to two digits, so 7 gives "07" and 12 gives "12"; Trim$ removes the leading
    ''' space that Str$ adds to non-negative numbers.
    ''' </summary>
    Public Function DodajZero(Liczba As Integer) As String
        Dim Wynik As String
        If Liczba < 10 Then
            Wynik = "0" + Trim$(Str$(Liczba))
        Else
            Wynik = Trim$(Str$(Liczba))
        End If
        Return Wynik
    End Function
    Public Function TrimStr(Liczba) As String
        Return Trim$(Str$(Liczba))
    End Function
    Public Sub WpiszTowar()
        Dim Sql As String

        ' IdTowaru 0 means no product is chosen, and Towar is left unchanged.
        If Towar.IdTowaru = 0 Then
            Exit Sub
        End If

        Sql = "SELECT * FROM towary WHERE idtowaru=" + CStr(Towar.IdTowaru)
        OtworzRS(Sql)

        Towar.CenaHurtNetto = Val(RS("cenazakupunetto").Value)
        Towar.CenaDetalNetto = Val(RS("cenasprzedazynetto").Value)
        Towar.Symbol = RS("symbol").Value.ToString
        Towar.Grupa = RS("grupa").Value.ToString
        Towar.Nazwa = RS("nazwa").Value.ToString
        Towar.OpisSkrot = RS("opisskrocony").Value.ToString

        ' Gross price is net times VATmnoznik, rounded to 2 places, e.g. net 10 with a multiplier
        ' of 1.23 gives 12.30.
        Towar.CenaHurtBrutto = Math.Round(Towar.CenaHurtNetto * VATmnoznik, 2)
        Towar.CenaDetalBrutto = Math.Round(Towar.CenaDetalNetto * VATmnoznik, 2)

    End Sub
    ''' <summary>
    ''' Val reads only a point as the decimal separator, so "3,75" is turned into "3.75" and yields
    ''' 3.75 rather than 3.
    ''' </summary>
    Public Function valPR(zmienna) As Double
        zmienna = Replace(zmienna, ",", ".")
        Return Val(zmienna)
    End Function
End Module
