''' <summary>
''' Prepares the fixed data folder and its pictures, sheets and banners subfolders, copies the
''' bundled database into it when absent, and decides from a marker config.ini there whether this is
''' a first run. A first run shows a modal welcome dialog; StartProgramu then reads the setup table,
''' runs update dialogs for empty fields, and hands off to the main or password form before ending.
''' </summary>
Public Class frmStarter

    Private Sub frmStarter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim CzyPierwszeUruchomienie As Boolean

        Dim sciezkaDoConfig As String
        sciezkaDoConfig = Application.StartupPath & "/config.ini"

        PublicznyKatalogGlowny = "c:/PelveRex_oferty"

        ' Dir$ returns an empty string when nothing matches, so zero length means missing; with
        ' vbDirectory the same test checks folders.
        If Len(Dir$(sciezkaDoConfig, vbNormal)) = 0 Then

            CzyPierwszeUruchomienie = True
        End If
        ' The data folder is made whenever it is missing, also when config.ini beside the program
        ' was left by an earlier start.
        If Len(Dir$(PublicznyKatalogGlowny, vbDirectory)) = 0 Then MkDir(PublicznyKatalogGlowny)

        ' The bundled database is copied only when none exists, so downloaded data is never
        ' overwritten; the folder made above must already exist.
        If Len(Dir$("c:/PelveRex_oferty/baza.mdb", vbNormal)) = 0 Then
            FileCopy(Application.StartupPath & "/baza.mdb", "c:/PelveRex_oferty/baza.mdb")
        End If

        ' zapisuje plik konfiguracyjny
        ZapiszDoPliku(PublicznyKatalogGlowny, sciezkaDoConfig)

        PublicznyKatalogZdjec = PublicznyKatalogGlowny & "/pictures"
        If Len(Dir$(PublicznyKatalogZdjec, vbDirectory)) = 0 Then MkDir(PublicznyKatalogZdjec)
        ' The trailing slash is added only after the folder check, so callers can append file
        ' names directly.
        PublicznyKatalogZdjec = PublicznyKatalogZdjec & "/"

        PublicznyKatalogKart = PublicznyKatalogGlowny & "/sheets"
        If Len(Dir$(PublicznyKatalogKart, vbDirectory)) = 0 Then MkDir(PublicznyKatalogKart)
        PublicznyKatalogKart = PublicznyKatalogKart & "/"

        PublicznyKatalogBanerow = PublicznyKatalogGlowny & "/banners"
        If Len(Dir$(PublicznyKatalogBanerow, vbDirectory)) = 0 Then MkDir(PublicznyKatalogBanerow)
        PublicznyKatalogBanerow = PublicznyKatalogBanerow & "/"

        Dim sciezkaDoConfig2 As String = "c:/PelveRex_oferty/config.ini"
        ' sprawdza czy w katalogu istnieje plik konfiguracyjny baza
        If Len(Dir$(sciezkaDoConfig2, vbNormal)) = 0 Then
            ' jesli nie to plikjest zapisywany
            CzyPierwszeUruchomienie = True
            ' Writing this marker sends later starts to the Else branch, so this check alone
            ' decides whether the welcome dialog appears.
            ZapiszDoPliku("0", sciezkaDoConfig2)
        Else
            CzyPierwszeUruchomienie = False
        End If


        If CzyPierwszeUruchomienie = True Then
            CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu = False
            frmStronaPowitalna.ShowDialog()

            ' The flag is reset just before the dialog, so only the dialog can raise it; End then
            ' stops the process before the database is opened.
            If CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu = True Then
                MsgBox("Przerwałeś aktualizację baz danych, bazy są niekompletne, uruchom program ponownie i uaktualnij bazy danych !", MsgBoxStyle.Critical, "Błąd")
                End
                Me.Close()
            End If

        Else
            CzyPrzerwanoSciaganieDanychPrzyPierwszymUruchomieniu = False

        End If

        PublicznyLiczymyOdCenyNetto = 1

        StartProgramu()
    End Sub

    Private Sub StartProgramu()
        Me.Refresh()

        KolorGot = Color.Yellow
        KolorLost = Color.White


        PolaczzBaza()
        Dim sSQL As String
        sSQL = "SELECT * FROM setup"
        OtworzRS(sSQL)

        PubliczneHasloOdczytanezBazy = RS.Fields("haslo").Value.ToString

        ' Each empty field shows the update dialog with its own code, so up to three run in order;
        ' empty towary and zdjecia give code 1 then 3.
        If Len(RS.Fields("mySQL_data_towary").Value.ToString) = 0 Then
            PublicznyCoUaktualniac = 1 ' towary
            frmUaktualnianie.ShowDialog()
        End If
        If Len(RS.Fields("mySQL_data_kategorie").Value.ToString) = 0 Then
            PublicznyCoUaktualniac = 2 ' kategorie
            frmUaktualnianie.ShowDialog()
        End If
        If Len(RS.Fields("mySQL_data_zdjecia").Value.ToString) = 0 Then
            PublicznyCoUaktualniac = 3 ' zdjecia
            frmUaktualnianie.ShowDialog()
        End If

        PublicznyLiczymyOdCenyNetto = 1

        ' Both forms are modal, so the lines below run only after the chosen form closes.
        If PubliczneHasloOdczytanezBazy = "" Then
            frmMain.ShowDialog()

        Else
            frmHaslo.ShowDialog()
        End If

        Application.Exit()
        Me.Close()
        End

    End Sub
End Class
