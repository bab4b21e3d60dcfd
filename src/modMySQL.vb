' Manages a single MySQL connection shared by the routines here. PolaczzBazaMySQL sets the
' connection string and opens it, and the other routines then run statements or fill DataSets on
' it. ZamknijBazaMySQL closes it and swallows MySQL errors.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Net.Mail

Module modMySQL

    Dim myConnectionString As String

    ''' <summary>
    ''' Shared by every routine in the module. Its connection string is set only by
    ''' PolaczzBazaMySQL.
    ''' </summary>
    Dim conn As New MySqlConnection

    Public dbconn As New MySqlConnection
    Public sql As String
    Public dbcomm As MySqlCommand
    Public dbread As MySqlDataReader
    Public mySQLadapter As MySqlDataAdapter
    Public mySQLdane As DataSet = New DataSet

    ''' <summary>
    ''' Any error is swallowed, so callers cannot tell whether the statement ran.
    ''' </summary>
    Public Sub WykonajSQLMySQL(Tekst As String)
        Try
            dbcomm = New MySqlCommand(Tekst, conn)
            dbread = dbcomm.ExecuteReader()
            dbread.Close()
        Catch ex As Exception
            If dbread IsNot Nothing Then dbread.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Baza = 1 selects one database, and any other value selects the other. Only a MySqlException
    ''' returns False; other exceptions from Open, such as calling it on an already open connection,
    ''' propagate to the caller.
    ''' </summary>
    Public Function PolaczzBazaMySQL(Optional Baza As Byte = 0) As Boolean

        If Baza = 1 Then
            myConnectionString = "server=offers-db.example;uid=DB_USER;pwd=DB_PASSWORD;database=oferciarz;"
            myConnectionString = Replace(myConnectionString, "DB_USER", "YOUR_DB_USER_1")
            myConnectionString = Replace(myConnectionString, "DB_PASSWORD", "YOUR_DB_PASSWORD_1")
        Else
            myConnectionString = "server=offers-db.example;uid=DB_USER;pwd=DB_PASSWORD;database=XRplus;"
            myConnectionString = Replace(myConnectionString, "DB_USER", "YOUR_DB_USER_2")
            myConnectionString = Replace(myConnectionString, "DB_PASSWORD", "YOUR_DB_PASSWORD_2")
        End If

        Try
            conn.ConnectionString = myConnectionString
            conn.Open()
            Return True
        Catch myerror As MySqlException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Results arrive in a new DataSet with the rows in its first table. Errors propagate, and the
    ''' shared connection needs its connection string set first.
    ''' </summary>
    Public Function OtworzRSmySQL(Tekst As String) As DataSet
        Dim danetmp As DataSet = New DataSet
        mySQLadapter = New MySqlDataAdapter(Tekst, conn)
        mySQLadapter.Fill(danetmp)
        Return danetmp
    End Function

    Public Sub ZamknijBazaMySQL()
        Try
            conn.Close()
        Catch myerror As MySqlException

        End Try
    End Sub


End Module
