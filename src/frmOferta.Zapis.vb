Imports Oferty.modBaza
Imports Oferty.modMain
Imports Oferty.modFunkcje
Imports Oferty.modSync
#If BEZAKTUALIZACJI = False Then
Imports Oferty.modAutoUpdate
#End If

Partial Public Class frmOferta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes without writing anything; only cmdZamknijZapisz saves.
    ''' </summary>
    Private Sub cmdZamknij_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknij.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the offer in three steps on the local database: the oferty_spis header row, then a
    ''' full rewrite of its oferty_detale rows, then ZapiszDoChmury, and closes the form only after
    ''' all of them have returned.
    ''' </summary>
    Private Sub cmdZamknijZapisz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZamknijZapisz.Click
        Dim litm As ListViewItem
        Dim SQL As String
        ' The backslashes make the slashes literal, so the text is always month/day/year whatever
        ' the culture's date separator, which is the order a #...# date literal is read in.
        Dim Data As String = Format(Date.Now, "MM\/dd\/yyyy")

        ' A new offer first moves setup.ostatnia_oferta to this offer's number at once; its header
        ' is inserted further down, with today's date as data_sporzadzenia.
        If Me.CzyToNowaOferta = True Then
            'Zaktualizuj numerek oferty
            SQL = "UPDATE setup SET ostatnia_oferta=" & TrimStr(PublicznyNumerOferty)
            WykonajSQL(SQL)

            ' grpStatusy.Tag, txtRabatNew.Tag and lblProcent.Text go into the statement without
            ' quotes, so each must already hold text that reads as a number; only the free-text
            ' boxes have their apostrophes doubled.
            SQL = "INSERT INTO oferty_spis" & _
                  " (status,numer,data_sporzadzenia,firma,imie,nazwisko,email,telefon,uwagi,alarm,data_alarmu,wartosc,porabacie,zakup,jakirabat,prawdopodobienstwo)" & _
                  " VALUES (" & _
                    grpStatusy.Tag & "," & TrimStr(PublicznyNumerOferty) & ",#" & Data & "#,'" & _
                   Replace(txtFirma.Text, "'", "''") & "','" & _
                   Replace(txtImie.Text, "'", "''") & "','" & _
                   Replace(txtNazwisko.Text, "'", "''") & "','" & _
                   Replace(txtEmail.Text, "'", "''") & "','" & _
                   Replace(txtTelefon.Text, "'", "''") & "','" & _
                   Replace(txtUwagi.Text, "'", "''") & "'," & _
                   IIf(chkAlarm.Checked = True, "1", "0") & ",#" & _
                   Format(dtpData.Value, "MM\/dd\/yyyy") & "#," & _
                   FormatujLiczbeSQL(Me.lblSprzedazNetto.Text) & "," & _
                   FormatujLiczbeSQL(Me.lblSprzedazNettoPoRabacie.Text) & "," & _
                   FormatujLiczbeSQL(Me.lblZakupNetto.Text) & "," & _
                   txtRabatNew.Tag & "," & lblProcent.Text & _
                  ")"
        Else
            ' An existing offer is matched by numer and keeps its data_sporzadzenia; every other
            ' header column is overwritten from the form.
            SQL = "UPDATE oferty_spis SET prawdopodobienstwo=" & lblProcent.Text & _
                ",status=" & grpStatusy.Tag & ",firma='" & Replace(txtFirma.Text, "'", "''") & "',nazwisko='" & Replace(txtNazwisko.Text, "'", "''") & _
                         "',imie='" & Replace(txtImie.Text, "'", "''") & "',telefon='" & Replace(txtTelefon.Text, "'", "''") & "'," & _
                         "uwagi='" & Replace(txtUwagi.Text, "'", "''") & "',email='" & Replace(txtEmail.Text, "'", "''") & _
                         "',alarm=" & IIf(chkAlarm.Checked = True, "1", "0") & ",data_alarmu=#" & Format(dtpData.Value, "MM\/dd\/yyyy") & _
                        "#,wartosc=" & FormatujLiczbeSQL(lblSprzedazNetto.Text) & _
                        ",porabacie=" & FormatujLiczbeSQL(lblSprzedazNettoPoRabacie.Text) & _
                        ",jakirabat=" & txtRabatNew.Tag & _
                        ",zakup=" & FormatujLiczbeSQL(lblZakupNetto.Text) & _
                         " WHERE numer=" & TrimStr(PublicznyNumerOferty)
        End If

        WykonajSQL(SQL)

        'Usuwamy wszystkie pozycje w ofercie, szybciej jest dodac od nowa niz sprawdzac czy cos zmienilo
        SQL = "DELETE FROM oferty_detale WHERE numer=" & TrimStr(PublicznyNumerOferty)
        WykonajSQL(SQL)

        For Each litm In lvwSpis.Items
            ' Per the column list, a row's Tag supplies towar and its subitems 3, 4 and 5 supply
            ' ilosc, cenazakupu and cenasprzedazy, all written under the offer's number.
            SQL = "INSERT INTO oferty_detale (numer,towar,ilosc,cenazakupu,cenasprzedazy)" & _
                " VALUES (" & TrimStr(PublicznyNumerOferty) & "," & _
                TrimStr(litm.Tag) & "," & _
                FormatujLiczbeSQL(litm.SubItems(3).Text) & "," & _
                FormatujLiczbeSQL(litm.SubItems(4).Text) & "," & _
                FormatujLiczbeSQL(litm.SubItems(5).Text) & ")"
            WykonajSQL(SQL)
        Next

        ZapiszDoChmury()

        Me.Close()
    End Sub

End Class
