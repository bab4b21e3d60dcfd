' Stand-in for the AddEmail SMTP component's SmtpMailClass: the members that modMain.WyslijMaila
' calls. It sends for real through System.Net.Mail; 0 means sent, any other code comes with a
' description of the failure.
Imports System.Net
Imports System.Net.Mail

Namespace AddEmailLib

    Public Class SmtpMailClass
        Public Property SerialNumber As String = ""
        Public Property SmtpServer As String = ""
        Public Property SmtpPort As Integer = 25
        Public Property SmtpSSL As Boolean
        Public Property SmtpUsername As String = ""
        Public Property SmtpPassword As String = ""
        Public Property SmtpSPA As Boolean

        Public Function SimpleSend(Nadawca As String, Adresat As String, Temat As String, Tresc As String, ByRef Opis As String) As Integer
            Return SimpleSendAttachment(Nadawca, Adresat, Temat, Tresc, "", Opis)
        End Function

        ''' <summary>Zalaczniki holds the attachment paths separated by ";".</summary>
        Public Function SimpleSendAttachment(Nadawca As String, Adresat As String, Temat As String, Tresc As String, Zalaczniki As String, ByRef Opis As String) As Integer
            Try
                Using Wiadomosc As New MailMessage(Adres(Nadawca), Adres(Adresat))
                    Wiadomosc.Subject = Temat
                    Wiadomosc.Body = Tresc
                    Wiadomosc.IsBodyHtml = True
                    For Each Plik As String In Zalaczniki.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                        Wiadomosc.Attachments.Add(New Attachment(Plik))
                    Next
                    Using Klient As New SmtpClient(SmtpServer, If(SmtpPort > 0, SmtpPort, 25))
                        Klient.EnableSsl = SmtpSSL
                        If SmtpPassword <> "" Then Klient.Credentials = New NetworkCredential(SmtpUsername, SmtpPassword)
                        Klient.Send(Wiadomosc)
                    End Using
                End Using
                Opis = "Sent"
                Return 0
            Catch ex As SmtpException
                Opis = ex.Message
                Return If(CInt(ex.StatusCode) > 0, CInt(ex.StatusCode), 1)
            Catch ex As Exception
                Opis = ex.Message
                Return 1
            End Try
        End Function

        ''' <summary>An address given as "address" or as "Name &lt;address&gt;".</summary>
        Private Shared Function Adres(Tekst As String) As MailAddress
            Dim Poczatek As Integer = Tekst.LastIndexOf("<"c)
            If Poczatek < 0 OrElse Not Tekst.EndsWith(">") Then Return New MailAddress(Tekst.Trim())
            Return New MailAddress(Tekst.Substring(Poczatek + 1, Tekst.Length - Poczatek - 2).Trim(), Tekst.Substring(0, Poczatek).Trim())
        End Function
    End Class

End Namespace
