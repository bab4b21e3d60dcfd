' Stand-in for ADO (ADODB) over the Jet engine: the members that Oferty calls, working on an SQLite
' file through Mono.Data.Sqlite. The Jet SQL that the program sends (#...# date literals, left(),
' isnull()) is taken as it is.
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Class Connection
        Public Property ConnectionString As String = ""
        Private Baza As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(FunkcjaLeft))
            SqliteFunction.RegisterFunction(GetType(FunkcjaIsNull))
        End Sub

        ''' <summary>0 closed, 1 open, as ADO's ObjectStateEnum.</summary>
        Public ReadOnly Property State As Integer
            Get
                Return If(Baza IsNot Nothing AndAlso Baza.State = System.Data.ConnectionState.Open, 1, 0)
            End Get
        End Property

        Public Sub Open(Optional NowyConnectionString As String = "")
            If NowyConnectionString <> "" Then ConnectionString = NowyConnectionString
            Dim Plik As String = ""
            For Each Czesc As String In ConnectionString.Split(";"c)
                Dim Znak As Integer = Czesc.IndexOf("="c)
                If Znak > 0 AndAlso Czesc.Substring(0, Znak).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    Plik = Czesc.Substring(Znak + 1).Trim()
                End If
            Next
            If Not IO.File.Exists(Plik) Then Throw New IO.FileNotFoundException("Nie znaleziono pliku bazy danych", Plik)
            Baza = New SqliteConnection("Data Source=" & Plik)
            Baza.Open()
        End Sub

        Public Sub Close()
            ' Closing a connection that is not open does nothing here, where ADO raises an error.
            If Baza IsNot Nothing Then Baza.Close()
            Baza = Nothing
        End Sub

        ''' <summary>Runs a statement; a SELECT gives its rows, anything else an empty Recordset.</summary>
        Public Function Execute(CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional Options As Integer = -1) As Recordset
            ' RecordsAffected is never set and Options is ignored here, unlike ADO, which fills
            ' RecordsAffected with the count of rows changed.
            Return Wykonaj(CommandText, Nothing)
        End Function

        Friend Function Wykonaj(Tekst As String, Parametry As Object()) As Recordset
            If State = 0 Then Throw New InvalidOperationException("Połączenie jest zamknięte")
            ' A column added through another connection (DodajPole) is seen only once this
            ' connection has read the schema again.
            Using Schemat As New SqliteCommand("SELECT count(*) FROM sqlite_master", Baza)
                Schemat.ExecuteScalar()
            End Using
            Using Polecenie As New SqliteCommand(ZamienSQL(Tekst), Baza)
                If Parametry IsNot Nothing Then
                    For Each Wartosc As Object In Parametry
                        Polecenie.Parameters.Add(New SqliteParameter() With {.Value = If(Wartosc, DBNull.Value)})
                    Next
                End If
                Using Czytnik As SqliteDataReader = Polecenie.ExecuteReader()
                    ' A statement that returns no rows still gives an open Recordset with EOF True
                    ' here, whereas ADO returns a closed Recordset for such statements.
                    Return New Recordset(Czytnik)
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Turns Jet's #date# literals, outside quoted text, into SQLite's ISO text, and Jet's
        ''' left() and isnull(), keywords in SQLite, into the functions lewy() and pusty().
        ''' </summary>
        Private Shared ReadOnly FunkcjeJet As New Dictionary(Of String, String) From {{"left(", "lewy("}, {"isnull(", "pusty("}}

        Friend Shared Function ZamienSQL(Tekst As String) As String
            Dim Wynik As New StringBuilder
            Dim WCudzyslowie As Boolean = False
            Dim i As Integer = 0
            While i < Tekst.Length
                Dim Znak As Char = Tekst(i)
                If Znak = "'"c Then WCudzyslowie = Not WCudzyslowie
                Dim Koniec As Integer = If(Znak = "#"c AndAlso Not WCudzyslowie, Tekst.IndexOf("#"c, i + 1), -1)
                Dim Data As Date
                Dim Funkcja As String = If(WCudzyslowie OrElse (i > 0 AndAlso Char.IsLetterOrDigit(Tekst(i - 1))), Nothing, FunkcjeJet.Keys.FirstOrDefault(Function(f) String.Compare(Tekst, i, f, 0, f.Length, StringComparison.OrdinalIgnoreCase) = 0))
                If Funkcja IsNot Nothing Then
                    Wynik.Append(FunkcjeJet(Funkcja))
                    i += Funkcja.Length
                ElseIf Koniec > i AndAlso CzytajDate(Tekst.Substring(i + 1, Koniec - i - 1), Data) Then
                    Wynik.Append("'").Append(Data.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)).Append("'")
                    i = Koniec + 1
                Else
                    Wynik.Append(Znak)
                    i += 1
                End If
            End While
            Return Wynik.ToString()
        End Function

        ' Jet reads a literal month first; a date written in the user's own format is taken too.
        Private Shared Function CzytajDate(Tekst As String, ByRef Data As Date) As Boolean
            Return Date.TryParse(Tekst, CultureInfo.InvariantCulture, DateTimeStyles.None, Data) OrElse
                   Date.TryParse(Tekst, CultureInfo.CurrentCulture, DateTimeStyles.None, Data)
        End Function
    End Class

    ''' <summary>ADO's Command, for statements with positional (?) parameters given to Execute.</summary>
    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String = ""

        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional ByRef Parameters As Object = Nothing, Optional Options As Integer = -1) As Recordset
            ' RecordsAffected and Options are ignored here too, so RecordsAffected stays as
            ' passed, where ADO sets it to the count of changed rows.
            Return ActiveConnection.Wykonaj(CommandText, CType(Parameters, Object()))
        End Function
    End Class

    ''' <summary>A forward-only Recordset over rows read at once.</summary>
    Public Class Recordset
        Private ReadOnly Nazwy As New List(Of String)
        Private ReadOnly Wiersze As New List(Of Object())
        Private Pozycja As Integer
        Private Otwarty As Boolean = True

        Friend Sub New(Czytnik As SqliteDataReader)
            For k As Integer = 0 To Czytnik.FieldCount - 1
                Nazwy.Add(Czytnik.GetName(k))
            Next
            While Czytnik.Read()
                Dim Wiersz(Czytnik.FieldCount - 1) As Object
                For k As Integer = 0 To Czytnik.FieldCount - 1
                    Wiersz(k) = Czytnik.GetValue(k)
                Next
                Wiersze.Add(Wiersz)
            End While
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return Pozycja >= Wiersze.Count
            End Get
        End Property

        Public ReadOnly Property State As Integer
            Get
                Return If(Otwarty, 1, 0)
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True")
            Pozycja += 1
        End Sub

        Public Sub Close()
            ' Close only sets a flag; closing again does nothing here, where ADO raises an error.
            Otwarty = False
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        ''' <summary>RS("name") is RS.Fields("name").</summary>
        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Return Fields(Index)
            End Get
        End Property

        Friend Function Pole(Index As Object) As Field
            Dim Numer As Integer
            If TypeOf Index Is String Then
                Numer = Nazwy.FindIndex(Function(n) n.Equals(CStr(Index), StringComparison.OrdinalIgnoreCase))
                If Numer < 0 Then Throw New ArgumentException("Item cannot be found in the collection: " & CStr(Index))
            Else
                Numer = CInt(Index)
            End If
            If Not Otwarty Then Throw New InvalidOperationException("Operation is not allowed when the object is closed")
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True")
            Return New Field(Nazwy(Numer), Wiersze(Pozycja)(Numer))
        End Function
    End Class

    Public Class Fields
        Private ReadOnly Zestaw As Recordset

        Friend Sub New(Zestaw As Recordset)
            Me.Zestaw = Zestaw
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Return Zestaw.Pole(Index)
            End Get
        End Property
    End Class

    Public Class Field
        Public ReadOnly Property Name As String
        ''' <summary>
        ''' Value is read-only in this stub, while ADO's Field.Value can be assigned on an updatable
        ''' Recordset.
        ''' </summary>
        Public ReadOnly Property Value As Object

        Friend Sub New(Name As String, Value As Object)
            Me.Name = Name
            Me.Value = Value
        End Sub
    End Class

    ' Jet's left(text, n).
    <SqliteFunction(Name:="lewy", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FunkcjaLeft
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
            Dim Tekst As String = Convert.ToString(args(0), CultureInfo.InvariantCulture)
            Return Tekst.Substring(0, Math.Min(Tekst.Length, Math.Max(0, Convert.ToInt32(args(1)))))
        End Function
    End Class

    ' Jet's isnull(value): true (-1) for NULL.
    <SqliteFunction(Name:="pusty", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FunkcjaIsNull
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, -1, 0)
        End Function
    End Class

End Namespace
