' Test helpers. Each test runs on a UI thread of its own (default form instances belong to a thread)
' in a fresh data folder laid out as frmStarter lays it out; Kierowca answers the program's modal
' windows from a timer, as a user would; SerwerSMTP is a local mail listener.
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Pomocnik

    Public ReadOnly KatalogTestow As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>The program's default form instances (My.Forms), those of this thread.</summary>
    Friend ReadOnly Property Okna As Oferty.My.MyProject.MyForms
        Get
            Return Oferty.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly Kolejka As New Concurrent.BlockingCollection(Of Action)
    Private WatekUI As Thread

    ''' <summary>
    ''' Runs Cialo on the tests' one UI thread and rethrows what it throws. One thread serves all
    ''' tests, as in the program: Mono's WinForms hands asynchronous results to the first UI thread.
    ''' The program's default form instances are made anew for each test. Kultura, such as "en-GB",
    ''' gives Cialo a user's regional settings.
    ''' </summary>
    Public Sub NaWatkuUI(ByVal Cialo As Action, Optional ByVal Kultura As String = "")
        If WatekUI Is Nothing Then
            WatekUI = New Thread(Sub()
                                     For Each Zadanie As Action In Kolejka.GetConsumingEnumerable()
                                         Zadanie()
                                     Next
                                 End Sub) With {.IsBackground = True}
            WatekUI.SetApartmentState(ApartmentState.STA)
            WatekUI.Start()
        End If
        Dim Blad As ExceptionDispatchInfo = Nothing
        Dim Gotowe As New ManualResetEventSlim()
        Kolejka.Add(Sub()
                        Dim Wlasna As Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
                        If Kultura <> "" Then Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Kultura)
                        Try
                            For Each Okno As PropertyInfo In GetType(Oferty.My.MyProject.MyForms).GetProperties()
                                If GetType(Form).IsAssignableFrom(Okno.PropertyType) Then Okno.SetValue(Okna, Nothing)
                            Next
                            Cialo()
                        Catch ex As Exception
                            Blad = ExceptionDispatchInfo.Capture(ex)
                        Finally
                            Kierowca.ZatrzymajWszystkie()
                            Thread.CurrentThread.CurrentCulture = Wlasna
                            Gotowe.Set()
                        End Try
                    End Sub)
        If Not Gotowe.Wait(TimeSpan.FromMinutes(4)) Then Throw New TimeoutException("Test trwał ponad 4 minuty")
        If Blad IsNot Nothing Then Blad.Throw()
    End Sub

    ''' <summary>
    ''' A fresh working folder holding c:/PelveRex_oferty with its folders and the template
    ''' database, the paths set as frmStarter sets them, and the local database open.
    ''' </summary>
    Public Function NowyKatalog() As String
        If Polaczenie.State = 1 Then ZamknijBazaMDB()
        Dim Katalog As String = Path.Combine(Path.GetTempPath(), "oferty-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Katalog)
        Environment.CurrentDirectory = Katalog
        PublicznyKatalogGlowny = "c:/PelveRex_oferty"
        PublicznyKatalogZdjec = PublicznyKatalogGlowny & "/pictures/"
        PublicznyKatalogKart = PublicznyKatalogGlowny & "/sheets/"
        PublicznyKatalogBanerow = PublicznyKatalogGlowny & "/banners/"
        For Each Folder As String In {PublicznyKatalogZdjec, PublicznyKatalogKart, PublicznyKatalogBanerow}
            Directory.CreateDirectory(Folder)
        Next
        File.Copy(Path.Combine(KatalogTestow, "baza.mdb"), PublicznyKatalogGlowny & "/baza.mdb")
        PublicznyLiczymyOdCenyNetto = 1
        KolorGot = Drawing.Color.Yellow
        KolorLost = Drawing.Color.White
        ' The program's module state as a fresh start leaves it.
        Baner = Nothing
        IloscCena = Nothing
        Towar = Nothing
        DziewiczeDane = Nothing
        DaneFirmy = Nothing
        Ustawienia = Nothing
        PublicznyPlikSzablonu = ""
        PolaczzBaza()
        Return Katalog
    End Function

    ''' <summary>The three data downloads, through frmUaktualnianie as the program runs them.</summary>
    Public Sub PobierzDane()
        For Co As Byte = 1 To 3
            PublicznyCoUaktualniac = Co
            Okna.frmUaktualnianie.ShowDialog()
        Next
    End Sub

    ''' <summary>
    ''' The seller's account as the first-run login leaves it in setup, with a client number of
    ''' this test's own, so that its rows on the offer server are told apart.
    ''' </summary>
    Public Function Zaloguj() As Integer
        Dim Numer As Integer = New Random().Next(10000, 99999)
        WykonajSQL("UPDATE setup SET numerXR=" & Numer & ",mail_user='jan.kowalski@firma.test',imie='Jan',nazwisko='Kowalski',firma='Kowalski Monitoring',telefon='600100200'")
        WczytajSetup()
        Return Numer
    End Function

    ''' <summary>An offer written in the local database as frmOferta writes it.</summary>
    Public Sub DodajOferte(ByVal Numer As Integer, ByVal Firma As String, ByVal Status As Integer, ByVal Data As String, ByVal Uwagi As String, ByVal ParamArray Pozycje()() As Double)
        Dim Zakup, Sprzedaz As Double
        For Each p() As Double In Pozycje
            WykonajSQL("INSERT INTO oferty_detale (numer,towar,ilosc,cenazakupu,cenasprzedazy) VALUES (" & Numer & "," & p(0) & "," & p(1) & "," & NaKropke(p(2)) & "," & NaKropke(p(3)) & ")")
            Zakup += p(1) * p(2)
            Sprzedaz += p(1) * p(3)
        Next
        WykonajSQL("INSERT INTO oferty_spis (status,numer,data_sporzadzenia,firma,imie,nazwisko,email,telefon,uwagi,alarm,data_alarmu,wartosc,porabacie,zakup,jakirabat,prawdopodobienstwo) VALUES (" &
                   Status & "," & Numer & ",#" & Data & "#,'" & Firma & "','Ewa','Nowak','biuro@klient.pl','500600700','" & Uwagi & "',1,#" & Data & "#," & NaKropke(Sprzedaz) & "," & NaKropke(Sprzedaz) & "," & NaKropke(Zakup) & ",1," & (Numer * 10 Mod 100) & ")")
        WykonajSQL("UPDATE setup SET ostatnia_oferta=" & Numer)
    End Sub

    ''' <summary>One row of the local database, read through modBaza.</summary>
    Public Function Wartosc(ByVal Sql As String, ByVal Pole As String) As Object
        OtworzRSwew(Sql)
        If RSwew.EOF Then Return Nothing
        Return RSwew.Fields(Pole).Value
    End Function

    ''' <summary>A value of the offer and shop server (MariaDB), as root on this machine.</summary>
    Public Function WartoscMySQL(ByVal Sql As String) As Object
        Using Baza As New MySql.Data.MySqlClient.MySqlConnection("server=offers-db.example;uid=YOUR_DB_USER_1;pwd=YOUR_DB_PASSWORD_1;database=oferciarz;")
            Baza.Open()
            Return New MySql.Data.MySqlClient.MySqlCommand(Sql, Baza).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Raises a control's protected event method, as the user's action would.</summary>
    Public Sub Zdarzenie(ByVal Kontrolka As Control, ByVal Metoda As String, Optional ByVal Argument As EventArgs = Nothing)
        Kontrolka.GetType().GetMethod(Metoda, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Kontrolka, {If(Argument, EventArgs.Empty)})
    End Sub

    ''' <summary>Clicks a button as the user does: the button takes the focus first.</summary>
    Public Sub Kliknij(ByVal Przycisk As Button)
        Przycisk.Focus()
        Przycisk.PerformClick()
    End Sub

    ''' <summary>Ticks or clears a check box as the user does, the box taking the focus.</summary>
    Public Sub Zaznacz(ByVal Pole As CheckBox, ByVal Stan As Boolean)
        Pole.Focus()
        Pole.Checked = Stan
    End Sub

    ''' <summary>Picks an option as the user does, the option taking the focus.</summary>
    Public Sub Zaznacz(ByVal Opcja As RadioButton)
        Opcja.Focus()
        Opcja.Checked = True
    End Sub

    ''' <summary>
    ''' Runs Cialo while the offer and shop database server is out of reach (MariaDB stopped), and
    ''' starts it again afterwards.
    ''' </summary>
    Public Sub BezSerweraBaz(ByVal Cialo As Action)
        Process.Start("service", "mariadb stop").WaitForExit()
        Try
            Cialo()
        Finally
            Process.Start("service", "mariadb start").WaitForExit()
        End Try
    End Sub

    ''' <summary>Types into a text box as the user does: it gets the focus, then its text.</summary>
    Public Sub Wpisz(ByVal Pole As Control, ByVal Tekst As String)
        Pole.Focus()
        Pole.Text = Tekst
    End Sub

    ''' <summary>The records of the web-server stand-in (uwagi.php, helpZoferciarza.php).</summary>
    Public Function OdebraneWWW() As String
        Dim Plik As String = "/tmp/oferty/odebrane.txt"
        Return If(File.Exists(Plik), File.ReadAllText(Plik), "")
    End Function
End Module

''' <summary>
''' Acts on the program's windows in turn: each step waits until a window of its kind is on top.
''' A message box that no step waits for is recorded as an error and closed.
''' </summary>
Public Class Kierowca
    Private ReadOnly Kroki As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents Zegar As New System.Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly Czas As Stopwatch = Stopwatch.StartNew()
    Private ReadOnly NaWierzchu As Stopwatch = Stopwatch.StartNew()
    Private OstatniaGora As Form
    ''' <summary>How long a window is on top before a step acts on it, in milliseconds.</summary>
    Public Zwloka As Integer = 300
    Public ReadOnly Bledy As New List(Of String)
    Public ReadOnly Komunikaty As New List(Of String)
    Private Oczekuje As Boolean

    Private Shared ReadOnly Wszyscy As New List(Of Kierowca)

    Public Sub New()
        Zegar.Start()
        Wszyscy.Add(Me)
    End Sub

    ''' <summary>After a test: no driver acts on later windows, and no window stays open.</summary>
    Public Shared Sub ZatrzymajWszystkie()
        For Each K As Kierowca In Wszyscy
            K.Zegar.Stop()
        Next
        Wszyscy.Clear()
        For Each Okno As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Okno.Dispose()
        Next
    End Sub

    Public Sub Gdy(Of T As Form)(ByVal Akcja As Action(Of T))
        Kroki.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) Akcja(DirectCast(f, T))))
    End Sub

    ''' <summary>Waits until a window of type T is on top and Warunek holds for it.</summary>
    Public Sub Gdy(Of T As Form)(ByVal Warunek As Func(Of T, Boolean), ByVal Akcja As Action(Of T))
        Kroki.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T AndAlso Warunek(DirectCast(f, T)), Sub(f) Akcja(DirectCast(f, T))))
    End Sub

    ''' <summary>Answers the next message box; its text goes to Komunikaty.</summary>
    Public Sub GdyKomunikat(Optional ByVal Odpowiedz As DialogResult = DialogResult.OK)
        Kroki.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(AddressOf CzyKomunikat,
            Sub(f)
                Komunikaty.Add(TekstKomunikatu(f))
                f.DialogResult = Odpowiedz
            End Sub))
    End Sub

    Public ReadOnly Property Zakonczony As Boolean
        Get
            Return Kroki.Count = 0
        End Get
    End Property

    Public Sub BezBledow()
        Assert.True(Bledy.Count = 0, String.Join(vbLf & "--- ", Bledy))
    End Sub

    Public Sub Zatrzymaj()
        Zegar.Stop()
        BezBledow()
        Assert.True(Kroki.Count = 0, "Nie wykonano " & Kroki.Count & " kroków")
    End Sub

    Private Shared Function CzyKomunikat(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    Private Shared Function TekstKomunikatu(ByVal f As Form) As String
        Dim Pole As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(Pole Is Nothing, f.Text, CStr(Pole.GetValue(f)))
    End Function

    Private Sub Zegar_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Zegar.Tick
        Dim Gora As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.IsHandleCreated)
        If Gora Is Nothing OrElse Oczekuje Then Exit Sub
        ' As a user, a step acts on a window only a moment after it came on top, once the
        ' program's own first timers (frmMain's banner check at 100 ms) have run.
        If Gora IsNot OstatniaGora Then
            OstatniaGora = Gora
            NaWierzchu.Restart()
        End If
        If NaWierzchu.ElapsedMilliseconds < Zwloka Then Exit Sub
        If Kroki.Count > 0 AndAlso Kroki(0).Key(Gora) Then
            Dim Krok As Action(Of Form) = Kroki(0).Value
            Kroki.RemoveAt(0)
            Czas.Restart()
            ' Posted, not run here: a timer does not tick again while its handler runs, and the
            ' step may open a modal window whose own steps must still be answered.
            Oczekuje = True
            Gora.BeginInvoke(New MethodInvoker(Sub()
                                                   Oczekuje = False
                                                   Try
                                                       Krok(Gora)
                                                   Catch ex As Exception
                                                       Bledy.Add(ex.ToString())
                                                       Gora.Close()
                                                   End Try
                                               End Sub))
        ElseIf CzyKomunikat(Gora) Then
            Bledy.Add("Nieoczekiwany komunikat: " & TekstKomunikatu(Gora) & " w " & String.Join(" < ", Environment.StackTrace.Split({vbLf}, StringSplitOptions.None).Where(Function(w) w.Contains("Oferty.")).Select(Function(w) w.Trim())))
            Gora.DialogResult = DialogResult.OK
        ElseIf Czas.Elapsed > TimeSpan.FromSeconds(40) Then
            Bledy.Add("Nie pojawiło się okno kroku " & (Kroki.Count) & " od końca; na wierzchu: " & Gora.Name)
            Kroki.Clear()
            Gora.Close()
        End If
    End Sub
End Class

''' <summary>A local SMTP listener that keeps every message it takes.</summary>
Public Class SerwerSMTP
    Implements IDisposable
    Private ReadOnly Sluchacz As New TcpListener(IPAddress.Loopback, 0)
    Public ReadOnly Wiadomosci As New List(Of String)

    Public Sub New()
        Sluchacz.Start()
        Dim Watek As New Thread(AddressOf Sluchaj) With {.IsBackground = True}
        Watek.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(Sluchacz.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Sluchaj()
        Try
            Do
                Using Klient As TcpClient = Sluchacz.AcceptTcpClient()
                    Dim Strumien As NetworkStream = Klient.GetStream()
                    Dim Czytnik As New StreamReader(Strumien)
                    Dim Pisarz As New StreamWriter(Strumien) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Pisarz.WriteLine("220 localhost")
                    Do
                        Dim Linia As String = Czytnik.ReadLine()
                        If Linia Is Nothing Then Exit Do
                        Dim Polecenie As String = Linia.ToUpperInvariant()
                        If Polecenie.StartsWith("EHLO") OrElse Polecenie.StartsWith("HELO") Then
                            Pisarz.WriteLine("250 localhost")
                        ElseIf Polecenie.StartsWith("DATA") Then
                            Pisarz.WriteLine("354 dalej")
                            Dim Tresc As New Text.StringBuilder
                            Do
                                Dim Wiersz As String = Czytnik.ReadLine()
                                If Wiersz Is Nothing OrElse Wiersz = "." Then Exit Do
                                Tresc.AppendLine(Wiersz)
                            Loop
                            SyncLock Wiadomosci
                                Wiadomosci.Add(Tresc.ToString())
                            End SyncLock
                            Pisarz.WriteLine("250 ok")
                        ElseIf Polecenie.StartsWith("QUIT") Then
                            Pisarz.WriteLine("221 bye")
                            Exit Do
                        Else
                            Pisarz.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            Loop
        Catch
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sluchacz.Stop()
    End Sub
End Class
