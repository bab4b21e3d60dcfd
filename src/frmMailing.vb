Imports System.Net

Public Class frmMailing
    ''' <summary>
    ''' Each template download replaces this client with a new WebClient, and the handlers are
    ''' attached to that new instance.
    ''' </summary>
    Dim Down1 As WebClient
    ''' <summary>
    ''' After PodmienWartosciOgolne it holds the template with the sender details already filled in.
    ''' cmdWyslij_Click copies it to Tresc1 and then overwrites it once for each recipient.
    ''' </summary>
    Dim Tresc As String
    ''' <summary>
    ''' Reset to False before each download and set True by OnFileDownloadCompleted1 on success,
    ''' cancel or error alike; PodmienWartosciOgolne waits on it.
    ''' </summary>
    Dim SzablonPobrany As Boolean

    Private Sub cmdAnuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub txtSzukaj_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSzukaj.TextChanged
        ' The list reloads when the box is cleared or holds more than two characters, so one or
        ' two characters leave it unchanged. The length here is untrimmed while WczytajSpis trims,
        ' so "  a" triggers a reload with no filter and shows every row.
        If Len(txtSzukaj.Text) > 2 Or Len(txtSzukaj.Text) = 0 Then
            WczytajSpis()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds lvwSpis from baza_maile, optionally filtered by the search box, with alternating
    ''' row colours and a row count, then refreshes the sent and unsent totals.
    ''' </summary>
    Private Sub WczytajSpis()
        Dim SQL As String
        Dim Szukane As String
        Dim Ile As Double
        Dim LV As ListViewItem

        ' "1=1" lets the optional filter be appended as "AND ..." without checking whether a WHERE
        ' clause already exists.
        SQL = "SELECT * FROM baza_maile WHERE 1=1 "

        If Len(Trim(txtSzukaj.Text)) > 2 Then
            ' Doubling apostrophes keeps a typed quote inside the SQL string literal. The %
            ' wrappers make it a substring match, so "kowal" becomes '%kowal%'.
            Szukane = "%" & Replace(Trim(txtSzukaj.Text), "'", "''") & "%"
            SQL = SQL & "AND (mail LIKE '" & Szukane & "') "
        End If

        Ile = 0
        lvwSpis.Items.Clear()

        OtworzRS(SQL)
        Do While Not RS.EOF

            LV = lvwSpis.Items.Add(RS.Fields("id").Value.ToString)
            LV.SubItems.Add(RS.Fields("mail").Value.ToString)
            LV.SubItems.Add(Lewy(RS.Fields("data").Value.ToString & "", 10))

            ' The Tag holds the row id, and UsunMaila builds its DELETE from it.
            LV.Tag = RS.Fields("id").Value.ToString
            RS.MoveNext()
            Ile = Ile + 1

            ' Ile is already incremented here, so the first row (Ile=1, odd) gets KolorListy1 and
            ' the second (Ile=2) gets KolorListy2, alternating from there.
            If Ile / 2 = Int(Ile / 2) Then
                LV.BackColor = Ustawienia.KolorListy2
            Else
                LV.BackColor = Ustawienia.KolorListy1
            End If
        Loop

        lblIle.Text = TrimStr(Ile)
        RS.Close()
        RS = Nothing

        ' Every path that reloads the list also refreshes the statistics labels through this call.
        PrzeliczRekordy()
    End Sub

    Private Sub lvwSpis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' The Delete key takes the same confirmation and delete path as cmdKasowanie.
        If e.KeyCode = Keys.Delete Then
            UsunMaila()
        End If
    End Sub

    ''' <summary>
    ''' Only the first selected item is deleted, even when several are selected. It does nothing
    ''' when nothing is selected or the user answers No, and it reloads the list afterwards.
    ''' </summary>
    Private Sub UsunMaila()
        Dim SQL As String

        If lvwSpis.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        If MsgBox("Czy na pewno chcesz usunąć bezpowrotnie ten email ?", vbYesNo, "Potwierdzenie") = vbNo Then
            Exit Sub
        End If

        SQL = "DELETE FROM baza_maile WHERE id=" & lvwSpis.SelectedItems(0).Tag
        WykonajSQL(SQL)

        WczytajSpis()
    End Sub

    Private Sub cmdKasujWszystkieMaile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKasujWszystkieMaile.Click
        Dim SQL As String

        ' The empty check looks at the listed rows, which may be filtered by the search box. The
        ' DELETE below still removes every row in the table.
        If lvwSpis.Items.Count = 0 Then
            Exit Sub
        End If

        If MsgBox("Czy na pewno chcesz usunąć bezpowrotnie całą listę mailingową ?", vbYesNo, "Potwierdzenie") = vbNo Then
            Exit Sub
        End If

        If MsgBox("Czy jesteś pewnien, że chcesz utracić dane w liście mailingowej ?", vbYesNo, "Potwierdzenie powtórne") = vbNo Then
            Exit Sub
        End If

        SQL = "DELETE FROM baza_maile"
        WykonajSQL(SQL)

        WczytajSpis()
    End Sub

    Private Sub cmdKasowanie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKasowanie.Click
        UsunMaila()
    End Sub

    Private Sub cmdDodaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDodaj.Click
        Dim SQL As String

        ' An invalid address only turns the label red. Nothing is inserted and the text box keeps
        ' its content so it can be corrected.
        If Not (IsValidEmail(txtMail.Text)) Then
            lblKoment.Text = "Niepoprawny mail"
            lblKoment.BackColor = Color.Red
            Exit Sub
        End If

        ' Only the mail column is written. Unlike the import, this path does not first look for an
        ' existing row with the same address.
        SQL = "INSERT INTO baza_maile (mail) VALUES ('" & Replace(txtMail.Text, "'", "''") & "')"
        WykonajSQL(SQL)

        lblKoment.Text = "Mail dodany"
        lblKoment.BackColor = Color.Green

        txtMail.Text = ""
        WczytajSpis()
    End Sub

    Private Sub cmdImportujDane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportujDane.Click
        Dim SQL As String
        Dim Wiersz As String
        Dim NiepoprawneMaile As String
        Dim IstniejaceMaile As String
        Dim Wszystkich As Double
        Dim Niepoprawnych As Double
        Dim Dodanych As Double
        Dim Istniejacych As Double

        IstniejaceMaile = ""
        NiepoprawneMaile = ""
        rtbKoment.Text = ""

        ' Each non-blank line is handled separately. Valid addresses not yet in the table are
        ' inserted, those already present are counted, and invalid ones are collected so they can
        ' be put back in the box.
        For Each Wiersz In rtbImport.Lines
            If Len(Wiersz) > 0 Then
                Wszystkich = Wszystkich + 1
                If IsValidEmail(Wiersz) Then
                    SQL = "SELECT id FROM baza_maile WHERE mail='" & Replace(Wiersz, "'", "''") & "'"
                    OtworzRS(SQL)
                    ' EOF means no row has exactly this address, so it is inserted.
                    If RS.EOF Then
                        SQL = "INSERT INTO baza_maile (mail) VALUES ('" & Replace(Wiersz, "'", "''") & "')"
                        WykonajSQL(SQL)
                    Else
                        IstniejaceMaile = IstniejaceMaile & Wiersz & vbNewLine
                        Istniejacych = Istniejacych + 1
                    End If
                Else
                    NiepoprawneMaile = NiepoprawneMaile & Wiersz & vbNewLine
                    Niepoprawnych = Niepoprawnych + 1
                End If
            End If
        Next Wiersz

        Dziennik("Znaleziono rekordow: " & vbTab & vbTab & vbTab & Wszystkich)
        ' The added count is derived rather than counted. For example, 10 non-blank lines with 2
        ' already existing and 3 invalid give 5 added.
        Dodanych = Wszystkich - Istniejacych - Niepoprawnych
        Dziennik("Dodanych do bazy: " & vbTab & vbTab & vbTab & Dodanych)
        Dziennik("Istniejących już w bazie: " & vbTab & vbTab & vbTab & Istniejacych)
        Dziennik("Niepoprawnych maili: " & vbTab & vbTab & vbTab & Niepoprawnych)

        If Niepoprawnych > 0 Then
            Dziennik("Błędne adresy zostały ponownie umieszczone")
            Dziennik("w polu importu, popraw je i zaimportuj ponownie")
            ' Only the invalid lines are put back into the import box. When every line is valid,
            ' the box keeps its original text.
            rtbImport.Text = NiepoprawneMaile
        End If

        If Dodanych > 0 Then
            WczytajSpis()
        End If
    End Sub

    Private Sub cmdEdycja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdycja.Click
        PrzeliczRekordy()

        grpObsluga.Visible = True
        grpWysylka.Visible = False
    End Sub

    Private Sub cmdWysylka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWysylka.Click
        PrzeliczRekordy()

        rtbOpisWysylki.Text = ""
        grpObsluga.Visible = False
        grpWysylka.Visible = True
    End Sub

    ''' <summary>
    ''' The sent count is the difference of two queries. With 120 rows, of which 45 have a null
    ''' data, the labels show 120, 45 and 75.
    ''' </summary>
    Private Sub PrzeliczRekordy()
        Dim SQL As String

        SQL = "SELECT count(id) AS ile FROM baza_maile"
        OtworzRS(SQL)
        lblIleStaty.Text = RS.Fields("ile").Value.ToString

        ' A row counts as unsent while data is null. cmdWyslij_Click sets the date after a
        ' successful send, and cmdKasujWysylki_Click clears it.
        SQL = "SELECT count(id) AS ile FROM baza_maile WHERE isnull(data)"
        OtworzRS(SQL)
        lblIleNieWyslanych.Text = RS.Fields("ile").Value.ToString

        ' Val parses the two label texts back into numbers, so this line relies on both labels
        ' having just been filled above.
        lblIleWyslanych.Text = Val(lblIleStaty.Text) - Val(lblIleNieWyslanych.Text)

    End Sub

    Private Sub cmdWyslij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWyslij.Click
        Dim gdzie As String
        Dim id As String
        Dim Infa As String
        Dim Tresc1 As String

        Dim SQL As String

        Dim Wszystkich As Double
        Dim Wyslanych As Double
        Dim Bledow As Double

        If DaneFirmy.SPAMSprawdzoneParametryMaila = 0 Then
            MsgBox("Proszę wpisać w ustawieniach dane dotyczące konta mailowego do wysyłki masowej.")
            Exit Sub
        End If

        If Not (SprawdzKompletnoscDanych()) Then
            Exit Sub
        End If

        ' The download runs asynchronously. PodmienWartosciOgolne then blocks, pumping messages,
        ' until the completion handler sets SzablonPobrany.
        SciagnijSzablonyMaili("http://www.offer-templates.example/oferciarz/mail_ogolny.htm", PublicznyKatalogZdjec & "mail_ogolny.htm")
        PodmienWartosciOgolne()

        ' Tresc1 keeps the shared text. Each recipient's text is built from it, so one recipient's
        ' link never carries into the next message.
        Tresc1 = Tresc

        SQL = "SELECT * FROM baza_maile WHERE isnull(data)"
        OtworzRS(SQL)

        Wszystkich = 0
        Do While Not RS.EOF
            gdzie = RS.Fields("mail").Value.ToString
            id = RS.Fields("id").Value.ToString
            Wszystkich = Wszystkich + 1

            Infa = Wszystkich & vbTab & Date.Now & vbTab & "wysylka do : " & gdzie

            Tresc = PodmienWartosciSzczegolne(Tresc1, gdzie)

            ' Only a return value of "ok" counts as sent. Any other result leaves data null, so
            ' that address is tried again on the next run.
            If WyslijMaila(Tresc, txtTytul.Text, gdzie, DaneFirmy.SPAMEmail, DaneFirmy.SPAMNadawcaMaila, DaneFirmy.SPAMHasloMaila, DaneFirmy.SPAMSerwerSMTP, DaneFirmy.SPAMPort, DaneFirmy.SSL, False, "") = "ok" Then
                Infa = Infa & " ... wysłany "
                ' The backslash makes the separator a literal "/" whatever the culture's date
                ' separator is. This keeps the #MM/dd/yyyy# literal in one fixed form.
                SQL = "UPDATE baza_maile SET data=#" & Format(Date.Today, "MM\/dd\/yyyy") & "# WHERE id=" & id
                WykonajSQL(SQL)
                Wyslanych = Wyslanych + 1
            Else
                Infa = Infa & " ... błąd w wysyłce"
                Bledow = Bledow + 1
            End If

            DziennikWidoczny(Infa)
            RS.MoveNext()
        Loop

        DziennikWidoczny("Maili do wysylki w bazie: " & Wszystkich)
        DziennikWidoczny("Maili skutecznie wysłanych: " & Wyslanych)
        DziennikWidoczny("Błędów: " & Bledow)
        DziennikWidoczny("wysylka zakonczona")

        RS.Close()
        RS = Nothing

        PrzeliczRekordy()
    End Sub

    ''' <summary>
    ''' The parameter Tresc shadows the field of the same name, so the field is left untouched. The
    ''' result is the given text with xxxKONTAKTKLIENTxxx replaced by a link carrying Zakoduj of
    ''' "address/company email".
    ''' </summary>
    Private Function PodmienWartosciSzczegolne(ByVal Tresc As String, ByVal Adres As String) As String
        Dim Kod As String
        Dim Link As String
        Dim Wynik As String

        Kod = Zakoduj(Adres & "/" & DaneFirmy.Email)
        Link = "http://www.offer-templates.example/oferciarz/contact_request_mailing.php?id=" & Kod
        Wynik = Replace(Tresc, "xxxKONTAKTKLIENTxxx", Link)

        Return Wynik
    End Function

    Private Sub DziennikWidoczny(ByVal Tekst As String)
        ' Appends to the sending log and scrolls to the caret. Dziennik below writes to the import
        ' panel's box without scrolling.
        rtbOpisWysylki.Text = rtbOpisWysylki.Text & Tekst & vbNewLine
        rtbOpisWysylki.ScrollToCaret()
    End Sub

    Private Sub Dziennik(ByVal Tekst As String)
        rtbKoment.Text = rtbKoment.Text & Tekst & vbNewLine
    End Sub

    ''' <summary>
    ''' All missing fields are gathered into one message rather than stopping at the first. The
    ''' function returns True only when none are missing.
    ''' </summary>
    Private Function SprawdzKompletnoscDanych() As Boolean
        Dim Infa As String

        Infa = ""

        If Len(DaneFirmy.Imie) = 0 Then
            Infa = Infa & "Brak imienia" & vbNewLine
        End If

        If Len(DaneFirmy.Nazwisko) = 0 Then
            Infa = Infa & "Brak nazwiska" & vbNewLine
        End If

        If Len(DaneFirmy.SPAMEmail) = 0 Then
            Infa = Infa & "Brak adresu email [do wysylki masowej]" & vbNewLine
        End If

        If Len(DaneFirmy.Telefon) = 0 Then
            Infa = Infa & "Brak telefonu" & vbNewLine
        End If

        If Len(Infa) = 0 Then
            SprawdzKompletnoscDanych = True
        Else
            SprawdzKompletnoscDanych = False
            Infa = Infa & vbNewLine & "Uzupelnij dane w ustawieniach i spróbuj ponownie"
            MsgBox(Infa)
        End If
    End Function

    Private Sub PodmienWartosciOgolne()
        Dim Kontynuacja As Boolean

        ' A file still being written would be read in part, so the template is read only once its
        ' download has finished; the download may finish on this thread (it does under Mono).
        While Not SzablonPobrany
            Application.DoEvents()
        End While

        Kontynuacja = False
        ' The read is retried until it stops throwing. If the file stays unreadable, this loop
        ' never ends.
        While Kontynuacja = False
            Try
                Tresc = OdczytajzPliku(PublicznyKatalogZdjec & "mail_ogolny.htm")
                Kontynuacja = True
            Catch ex As Exception
                Kontynuacja = False
            End Try
        End While

        ' These general placeholders are filled once per send. The per-recipient link is
        ' substituted later by PodmienWartosciSzczegolne.
        Tresc = Replace(Tresc, "xxxSPRZEDAWCAxxx", DaneFirmy.Imie & " " & DaneFirmy.Nazwisko)
        Tresc = Replace(Tresc, "xxxEMAILxxx", DaneFirmy.Email)
        Tresc = Replace(Tresc, "xxxTELEFONxxx", DaneFirmy.Telefon)
    End Sub

    Private Sub SciagnijSzablonyMaili(ByVal Zrodlo As String, ByVal Archiwum As String)
        ' The flag is reset and the handlers are attached before the download starts, so the
        ' completion event cannot be missed.
        Down1 = New WebClient
        SzablonPobrany = False

        AddHandler Down1.DownloadProgressChanged, AddressOf OnDownloadProgressChanged1
        AddHandler Down1.DownloadFileCompleted, AddressOf OnFileDownloadCompleted1
        Down1.DownloadFileAsync(New Uri(Zrodlo), Archiwum)
    End Sub

    Private Sub OnDownloadProgressChanged1(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
    End Sub

    Private Sub OnFileDownloadCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim StatusText As String

        ' The flag is set before the outcome is checked, so the wait in PodmienWartosciOgolne ends
        ' even when the download is cancelled or fails.
        SzablonPobrany = True
        If e.Cancelled Then
            StatusText = "Przerwano "
        ElseIf (Not e.Error Is Nothing) Then
            StatusText = "Blad pobierania "
            ' After the message, End stops the whole application.
            MsgBox("Błąd pobierania szablonow emaili , MUSISZ być połączony z INTERNETEM, dodaj program do wyjątków w programie antywirusowym lub / i zaporze systemu windows")
            End
            Me.Close()
        Else
            StatusText = "Pobieranie zakończone"
        End If
    End Sub

    Private Sub cmdZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        Me.Close()
    End Sub

    Private Sub frmMailing_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Removes the downloaded template when the form closes. Any failure, such as the file
            ' never having been downloaded, is ignored.
            Kill(PublicznyKatalogZdjec & "mail_ogolny.htm")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmMailing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        grpWysylka.Left = 10
        Refresh()

        ' Loading the list also fills the statistics through PrzeliczRekordy.
        WczytajSpis()
    End Sub

    Private Sub cmdKasujWysylki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKasujWysylki.Click
        Dim SQL As String

        If MsgBox("Czy na pewno chcesz wykasować status 'wysłany' dla wszystkich rekordow?", vbYesNo) = vbNo Then
            Exit Sub
        End If

        ' Clearing data on every row marks them all unsent, so the next send goes to every address
        ' in the table.
        SQL = "UPDATE baza_maile SET data=NULL"
        WykonajSQL(SQL)

        WczytajSpis()

    End Sub
End Class
