Public Class TestyZasad

    ''' <summary>WyslijMaila: "ok" when the server takes the message, "blad serwer" when not.</summary>
    <Fact>
    Public Sub WyslijMailaZwracaOkAlboOpisBledu()
        Using Poczta As New SerwerSMTP
            Assert.Equal("ok", WyslijMaila("<p>treść</p>", "Temat", "klient@hotel.pl", "jan@firma.test", "Kowalski Monitoring Sp. z o.o.", "", "127.0.0.1", Poczta.Port))
            Assert.Contains("From: ""Kowalski Monitoring Sp. z o.o."" <jan@firma.test>", Poczta.Wiadomosci(0))
            Dim Wolny As Integer = Poczta.Port
            Poczta.Dispose()
            Assert.StartsWith("blad serwer: 127.0.0.1", WyslijMaila("x", "Temat", "klient@hotel.pl", "jan@firma.test", "Jan", "", "127.0.0.1", Wolny))
        End Using
    End Sub

End Class
