''' <summary>
''' Copies one kind of data from a MySQL server into the local database, chosen by
''' PublicznyCoUaktualniac: product rows, category rows, or product pictures, sheets and templates
''' as files. Loading the form only arms tmrStarter; its first tick runs Uaktualnij and then closes
''' the form whatever the outcome. Uaktualnij reads the server's data stamp and rows, closes the
''' server connection, replaces the local table or downloads the files, and only when that finishes
''' writes the stamp and the current time to setup and to Ustawienia. The cancel button sets
''' CzyPrzerwano, which the row and file loops check between steps because Postep pumps messages
''' with DoEvents.
''' </summary>
Public Class frmUaktualnianie

    Dim CzyPrzerwano As Boolean

    ' The templates that the program reads from the pictures folder.
    Private ReadOnly Szablony() As String = {"potwierdzenie_zamowienia.htm", "raport_ofert.htm", "mail_testowy.htm"}

    Private Sub frmUaktualnianie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CzyPrzerwano = False
        pbrPostep.Value = 0
        ' The update starts once the form is shown, so its progress can be seen.
        tmrStarter.Enabled = True
    End Sub

    Private Sub tmrStarter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStarter.Tick
        tmrStarter.Enabled = False
        ' A cancel pressed before the timer fires means nothing is fetched at all.
        If Not CzyPrzerwano Then Uaktualnij()
        Me.Close()
    End Sub

    Private Sub cmdAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnuluj.Click
        CzyPrzerwano = True
        CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' PublicznyCoUaktualniac 1 takes the products, 2 the categories and 3 the pictures, sheets and
    ''' templates. Only RSwew is used, so the caller's RS stays as it was.
    ''' </summary>
    Private Sub Uaktualnij()
        ' Choose is one-based, so 2 gives "kategorie"; Rodzaj then names the server table, the
        ' data_ column of shop_settings and the two setup columns written below.
        Dim Rodzaj As String = Choose(PublicznyCoUaktualniac, "towary", "kategorie", "zdjecia")
        Dim DataDanych As String
        Dim Dane As DataSet = Nothing

        lblOpis.Text = "Łączenie z serwerem ..."
        Refresh()
        If PolaczzBazaMySQL(0) = False Then
            MsgBox("Brak połączenia z serwerem, bazy danych nie zostały uaktualnione.", MsgBoxStyle.Exclamation, "Aktualizacja")
            Exit Sub
        End If
        Try
            ' The stamp comes from the first row of shop_settings, column data_ plus Rodzaj, for
            ' example data_towary, and is kept as text to be stored as MYSQL_data_ later.
            DataDanych = OtworzRSmySQL("SELECT * FROM shop_settings").Tables(0).Rows(0).Item("data_" & Rodzaj).ToString
            ' For pictures no rows are needed, so Dane stays Nothing and only case 3 below runs.
            If PublicznyCoUaktualniac < 3 Then Dane = OtworzRSmySQL("SELECT * FROM " & Rodzaj)
        Catch ex As Exception
            MsgBox("Błąd odczytu danych z serwera, bazy danych nie zostały uaktualnione.", MsgBoxStyle.Exclamation, "Aktualizacja")
            Exit Sub
        Finally
            ' The server connection is closed on both success and failure, before any local table
            ' is touched.
            ZamknijBazaMySQL()
        End Try

        Select Case PublicznyCoUaktualniac
            Case 1
                ' Leaving here on cancel skips the stamping below, so the stored stamps stay as
                ' they were.
                If Not WpiszWiersze(Dane.Tables(0), "towary", "idtowaru,symbol,grupa,nazwa,cenazakupunetto,cenasprzedazynetto,punkty,opisskrocony,specyfikacja,martwy") Then Exit Sub
            Case 2
                If Not WpiszWiersze(Dane.Tables(0), "kategorie", "root,tree,nazwa,kolejnosc") Then Exit Sub
            Case 3
                If Not SciagnijPliki() Then Exit Sub
        End Select

        Dim Teraz As Date = Now
        ' Whole seconds only: 10:15:07.730 loses its 7,300,000 ticks and becomes 10:15:07.000,
        ' matching what Teraz.ToString shows below.
        Teraz = Teraz.AddTicks(-(Teraz.Ticks Mod TimeSpan.TicksPerSecond))
        Dim Polecenie As New ADODB.Command
        Polecenie.ActiveConnection = Polaczenie
        Polecenie.CommandText = "UPDATE setup SET aktualizacja_" & Rodzaj & "=?,MYSQL_data_" & Rodzaj & "=?"
        ' The two ? marks are filled in array order: the local time, then the server's stamp.
        Polecenie.Execute(, New Object() {Teraz, DataDanych})

        Select Case PublicznyCoUaktualniac
            Case 1
                Ustawienia.DataAktualizacjiTowarow = Teraz.ToString
                Ustawienia.MySQLDataAktualizacjiTowarow = DataDanych
            Case 2
                Ustawienia.DataAktualizacjiKategorii = Teraz.ToString
                Ustawienia.MySQLDataAktualizacjiKategorii = DataDanych
            Case 3
                Ustawienia.DataAktualizacjiZdjec = Teraz.ToString
                Ustawienia.MySQLDataAktualizacjiZdjec = DataDanych
        End Select
    End Sub

    ''' <summary>
    ''' Puts the server's rows in place of the local ones; False when the user stopped it.
    ''' </summary>
    Private Function WpiszWiersze(ByVal Tabela As DataTable, ByVal NazwaTabeli As String, ByVal Kolumny As String) As Boolean
        ' Each name serves both as an INSERT column and as the column read from every server row,
        ' so both tables must use the same names.
        Dim Pola() As String = Split(Kolumny, ",")
        Dim Polecenie As New ADODB.Command
        Polecenie.ActiveConnection = Polaczenie
        ' Four fields, as for kategorie, give "VALUES (?,?,?,?)".
        Polecenie.CommandText = "INSERT INTO " & NazwaTabeli & " (" & Kolumny & ") VALUES (" & Join(Enumerable.Repeat("?", Pola.Length).ToArray(), ",") & ")"

        ' The local table is emptied before the first row, so a cancel midway leaves only the rows
        ' copied so far.
        WykonajSQL("DELETE FROM " & NazwaTabeli)
        ' Math.Max keeps Maximum at least 1 when the server table is empty.
        pbrPostep.Maximum = Math.Max(Tabela.Rows.Count, 1)
        For Each Wiersz As DataRow In Tabela.Rows
            If CzyPrzerwano Then Return False
            Polecenie.Execute(, Pola.Select(Function(Pole) Wiersz(Pole)).ToArray())
            ' The label shows the second column: symbol for towary, tree for kategorie.
            Postep(NazwaTabeli & ": " & Wiersz(Pola(1)).ToString)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Downloads the picture and the catalogue sheet of every local product and the templates; a
    ''' file that the server lacks is skipped. False when the user stopped it.
    ''' </summary>
    Private Function SciagnijPliki() As Boolean
        Dim Pliki As New List(Of String())
        Dim Serwer As String = "http://www.serwer-ofert.example/oferciarz/"

        ' The file list follows the local towary table, the one that case 1 refreshes.
        OtworzRSwew("SELECT symbol FROM towary")
        Do Until RSwew.EOF
            Dim Symbol As String = RSwew.Fields("symbol").Value.ToString
            ' Each entry is {server URL, local path}: two per product plus one per template, so 50
            ' products give 103 downloads.
            Pliki.Add({Serwer & "pictures/" & Symbol & ".jpg", PublicznyKatalogZdjec & Symbol & ".jpg"})
            Pliki.Add({Serwer & "sheets/" & Symbol & ".jpg", PublicznyKatalogKart & Symbol & ".jpg"})
            RSwew.MoveNext()
        Loop
        RSwew.Close()
        For Each Szablon As String In Szablony
            Pliki.Add({Serwer & Szablon, PublicznyKatalogZdjec & Szablon})
        Next

        Dim Down1 As New System.Net.WebClient
        pbrPostep.Maximum = Math.Max(Pliki.Count, 1)
        For Each Plik As String() In Pliki
            If CzyPrzerwano Then Return False
            ' Any exception is swallowed, not only a file the server lacks, and progress still
            ' moves on.
            Try
                Down1.DownloadFile(New Uri(Plik(0)), Plik(1))
            Catch
            End Try
            Postep(Plik(1))
        Next
        Return True
    End Function

    Private Sub Postep(ByVal Opis As String)
        lblOpis.Text = Opis
        ' ProgressBar throws if Value is set above Maximum, so the counter stops at the top.
        If pbrPostep.Value < pbrPostep.Maximum Then pbrPostep.Value += 1
        ' Lets the cancel button be pressed between rows.
        Application.DoEvents()
    End Sub

End Class
