' Handles the offer form's status buttons, probability slider, row reordering in the line list,
' and background fetching of template files. The status buttons share one handler that stores the
' clicked button's accessible name in grpStatusy.Tag and recolours them, placing an order first
' when that name is 1. Moving a row up or down copies every row of lvwSpis into an array, clears
' the list and rebuilds it with the selected row and its neighbour swapped. A WebClient download
' reports its outcome through the completion handler, and the timer retries reading the offer
' template after five seconds each time the read fails.
Partial Public Class frmOferta
    Inherits System.Windows.Forms.Form

    Private Sub cmdStatusBiezacy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStatusBiezacy.Click, cmdStatusOdmowa.Click, cmdStatusZrealizowanaInna.Click, cmdStatusZrealizowane.Click, cmdStatusZamowionewXR.Click
        ' AccessibleName is compared through late binding; the value 1 marks the button that
        ' orders the offer's goods, and declining the prompt leaves the status unchanged.
        If sender.accessiblename = 1 Then
            If MsgBox("Czy chcesz zamówić towary z oferty ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
            WyslijZamowienie()
        End If
        ' The status is kept in the group's Tag and set before PrzekolorujStatusy is called.
        grpStatusy.Tag = sender.accessiblename
        PrzekolorujStatusy()

    End Sub

    Private Sub trkPrawdopodobienstwo_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkPrawdopodobienstwo.Scroll
        lblProcent.Text = trkPrawdopodobienstwo.Value
    End Sub

    Private Sub cmdWyzej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWyzej.Click
        ' Argument 1 moves the selected row up, 2 moves it down.
        Wymien(1)
    End Sub

    Private Sub cmdNizej_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNizej.Click
        Wymien(2)
    End Sub
    Private Sub Wymien(ByVal jak As Byte)

        Const ColWKol = 16
        Dim LB As ListViewItem
        Dim Wymieniany As String
        Dim Wymiennik As String
        Dim Wymieniany2 As String
        Dim WymiennikNa2 As String

        ' Holds one row per line of the offer and 16 columns. The last subitem column must stay
        ' below 15, because the Tag goes into column l.
        Dim Zawartosc(lvwSpis.Items.Count, ColWKol - 1) As String

        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim w As Integer

        Dim jDoZam As Integer

        If lvwSpis.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        j = 0

        ' Przepisz wartości ListView do szczer

        For Each LB In lvwSpis.Items
            Zawartosc(j, 0) = LB.Text
            ' l ends up as the subitem count of the last row copied, and the rebuild uses that
            ' count and column l for every row.
            l = LB.SubItems.Count
            For k = 1 To l - 1
                Zawartosc(j, k) = LB.SubItems(k).Text
            Next

            Zawartosc(j, l) = LB.Tag  ' przepisz numer Towaru
            j += 1
        Next

        ' Przygotuj kolejność

        If jak = 1 Then
            ' The first row cannot move up.
            If lvwSpis.SelectedItems(0).Index = 0 Then
                Exit Sub
            End If

            ' Example: with row 2 selected, position 2 gets the content of row 1 and position 1
            ' gets row 2; the indexes are held as strings and converted when compared with w.
            Wymieniany = lvwSpis.SelectedItems(0).Index
            Wymiennik = lvwSpis.SelectedItems(0).Index - 1
            Wymieniany2 = lvwSpis.SelectedItems(0).Index - 1
            WymiennikNa2 = lvwSpis.SelectedItems(0).Index

            jDoZam = lvwSpis.SelectedItems(0).Index - 1
        Else
            ' j now equals the row count, so the last row cannot move down.
            If lvwSpis.SelectedItems(0).Index = j - 1 Then
                Exit Sub
            End If
            Wymieniany = lvwSpis.SelectedItems(0).Index
            Wymiennik = lvwSpis.SelectedItems(0).Index + 1
            Wymieniany2 = lvwSpis.SelectedItems(0).Index + 1
            WymiennikNa2 = lvwSpis.SelectedItems(0).Index

            jDoZam = lvwSpis.SelectedItems(0).Index + 1
        End If

        ' The list is emptied and refilled from the array in order, so only the two swapped
        ' positions change.
        lvwSpis.Items.Clear()

        Dziennik("Wymien1z   " & (Wymieniany))
        Dziennik("Wymien1Na  " & (Wymiennik))
        Dziennik("Wymien2z   " & (Wymieniany2))
        Dziennik("Wymien2Na  " & (WymiennikNa2))

        For w = 0 To j - 1
            Dim Wymiennik2 As Integer
            Wymiennik2 = w
            If w = Wymieniany Then Wymiennik2 = Wymiennik
            If w = Wymieniany2 Then Wymiennik2 = WymiennikNa2
            Dziennik("i  " & w)
            Dziennik("Wymiennik  " & Wymiennik2)

            LB = lvwSpis.Items.Add((Zawartosc(Wymiennik2, 0)))
            For k = 1 To l - 1
                LB.SubItems.Add((Zawartosc(Wymiennik2, k)))
            Next
            LB.Tag = (Zawartosc(Wymiennik2, l))
        Next
        ' Reselects the moved row at its new position.
        lvwSpis.Items(jDoZam).Selected = True
        lvwSpis.Focus()

    End Sub
    Private Sub SciagnijSzablonyMaili(ByVal Zrodlo As String, ByVal Archiwum As String)
        ' pobieranie abstrakcyjne znajduje sie na dole poniżej

        Try
            ' Down1 is replaced on each call; the download runs in the background and its result
            ' reaches OnFileDownloadCompleted1.
            Down1 = New System.Net.WebClient()
            ' Obsługa  zdarzeń, wybór 2 funkcji ze wzorc
            AddHandler Down1.DownloadProgressChanged, New System.Net.DownloadProgressChangedEventHandler(AddressOf OnDownloadProgressChanged1)

            AddHandler Down1.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf OnFileDownloadCompleted1)
            Down1.DownloadFileAsync(New System.Uri(Zrodlo), Archiwum)        ' jedna instrukcja do odpalenie progresu i OnFileDownloadCompleted
        Catch ex As Exception
            ' Only failures raised while starting the download land here; errors during the
            ' transfer go to the completion handler.
            Dziennik("Blad pobierania  " & ex.Message)
        End Try
    End Sub
    Private Sub OnDownloadProgressChanged1(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)

    End Sub
    Private Sub OnFileDownloadCompleted1(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim Komunikat As String
        ' Cancellation is checked before the error, and neither message carries the error text.
        If e.Cancelled = True Then
            Komunikat = "Przerwano "

        ElseIf Not (e.Error Is Nothing) Then

            Komunikat = "Blad pobierania  "

        Else
            Komunikat = "Pobieranie zakończone"
        End If
        Dziennik(Komunikat)

    End Sub
    Private Sub tmrZaciagnijPlik_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrZaciagnijPlik.Tick
        ' Stopped first so no tick fires while the file is read.
        tmrZaciagnijPlik.Enabled = False

        Try
            PublicznyPlikSzablonu = OdczytajzPliku(PublicznyKatalogZdjec & "oferta.htm")
        Catch
            ' On any read failure the timer restarts with a 5000 ms interval to try again; success
            ' leaves it off.
            tmrZaciagnijPlik.Interval = 5000
            tmrZaciagnijPlik.Enabled = True
        End Try

    End Sub

End Class
