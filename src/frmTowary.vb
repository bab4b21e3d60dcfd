' A product picker that lists active products from the towary table, filtered by a symbol search
' or by a category picked in a tree, in one of ten sort orders. Selecting a row shows that
' product's specification, photo and catalogue card. Load applies the saved sort, which loads the
' list, then builds the category tree and moves focus to the search box through a timer.
' Confirming a row by button, double-click or Enter stores the product id in Towar, calls
' WpiszTowar and closes the form.
Option Explicit On

Public Class frmTowary
    ''' <summary>
    ''' Category tree code used by WczytajSpis: one character filters on the first character of
    ''' grupa, two characters match grupa exactly, and an empty value applies no filter.
    ''' </summary>
    Dim WybranaKategoria As String
    ''' <summary>
    ''' Each column's width as a fraction of the list width, rounded to two decimals and captured at
    ''' load, so Resize can keep the proportions; holds 21 entries.
    ''' </summary>
    Dim SzerokosciKolumn(20) As Double
    Dim GlobalnyIndex As Integer

    Private Sub frmTowary_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GlobalnyIndex = 0

        ' Applying the sort also calls WczytajSpis; changing txtSzukaj.Text below fires
        ' TextChanged, which reloads again when the text is empty or has 3 or more characters.
        UstawDomyslnySortTowarow(CStr(Ustawienia.SortowanieTowarow))

        ' The banner's symbol pre-fills the search only once, because the flag is cleared right
        ' after.
        If Baner.PokazWSpisie = True Then
            txtSzukaj.Text = Baner.Symbol
        Else
            txtSzukaj.Text = ""
        End If
        Baner.PokazWSpisie = False

        ' Example: a column 150 wide in a list 600 wide stores 0.25.
        For i As Integer = 0 To lvwSpis.Columns.Count - 1
            SzerokosciKolumn(i) = Math.Round((lvwSpis.Columns(i).Width / lvwSpis.Width), 2)
        Next
        ' A non-empty Tag tells Resize that the width fractions now exist.
        lvwSpis.Tag = "1"
        WczytajSpis()
        WczytajDrzewoKategorii()
        ' Focus is set on the timer's first tick.
        tmrFocus.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds a two-level tree under the "Wszystko" root: categories whose root is '-' in kolejnosc
    ''' order, each with children whose root equals the parent's tree code. Node tags hold tree
    ''' codes, which become the category filter.
    ''' </summary>
    Private Sub WczytajDrzewoKategorii()
        Dim Z As String
        Dim tree As String
        Dim root As String
        Dim id As String


        tvwKategorie.BeginUpdate()
        tvwKategorie.Nodes.Clear()
        tvwKategorie.Nodes.Add("Wszystko", "Wszystko")

        Z = "SELECT * FROM kategorie WHERE root='-' ORDER BY kolejnosc"
        OtworzRS(Z)
        tvwKategorie.ImageList = imgKategorie

        Dim wyd_imgIndex As Integer = 0

        Do Until RS.EOF
            id = RS.Fields("id").Value.ToString
            tree = RS.Fields("tree").Value.ToString
            root = RS.Fields("root").Value.ToString
            Dim nazwa As String = RS.Fields("nazwa").Value.ToString

            ' Top-level nodes are keyed by name so the lines below can look them up with
            ' Nodes(nazwa).
            tvwKategorie.Nodes("Wszystko").Nodes.Add(nazwa, nazwa)
            tvwKategorie.Nodes("Wszystko").Expand()
            tvwKategorie.Nodes("Wszystko").Nodes(nazwa).Tag = tree
            wyd_imgIndex = wyd_imgIndex + 1
            If wyd_imgIndex > 20 Then wyd_imgIndex = 0

            ' Children are read through a second recordset, RSwew, so RS keeps its place in the
            ' outer loop.
            OtworzRSwew("SELECT * FROM kategorie WHERE root='" & tree & "'")
            Do Until RSwew.EOF
                Dim nazwa2 As String = RSwew.Fields("nazwa").Value.ToString
                Dim tree2 As String = RSwew.Fields("tree").Value.ToString


                tvwKategorie.Nodes("Wszystko").Nodes(nazwa).Nodes.Add(nazwa2).Tag = tree2
                RSwew.MoveNext()
            Loop
            RS.MoveNext()
        Loop
        RS.Close()
        RS = Nothing
        wyd_imgIndex = 0

        tvwKategorie.EndUpdate()

        ' Icons are assigned after the whole tree is built, by walking every node.
        DorobIkony()

    End Sub

    Private Sub cmdZamknij_Click(sender As System.Object, e As System.EventArgs) Handles cmdZamknij.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' With nothing selected, IdTowaru is set to 0. Otherwise the id comes from the second column,
    ''' and the prices come from RS as WczytajOpisTowaru left it, on the selected product's row.
    ''' Commas become dots because Val reads only a dot: "7,456" gives 7.456, rounded to 7.46.
    ''' </summary>
    Private Sub cmdWybierziZamknij_Click(sender As System.Object, e As System.EventArgs) Handles cmdWybierziZamknij.Click
        If lvwSpis.SelectedItems.Count = 0 Then
            Towar.IdTowaru = 0
            Me.Close()
            Exit Sub
        End If
        Dziennik(lvwSpis.SelectedItems(0).Text)
        Dziennik(lvwSpis.SelectedItems(0).SubItems(1).Text)
        Towar.IdTowaru = CInt(Val(lvwSpis.SelectedItems(0).SubItems(1).Text))
        Towar.CenaDetalNetto = Math.Round(Val(Replace(RS.Fields("cenasprzedazynetto").Value.ToString, ",", ".")), 2)
        Towar.CenaHurtNetto = Math.Round(Val(Replace(RS.Fields("cenazakupunetto").Value.ToString, ",", ".")), 2)

        WpiszTowar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Appends a line to the rtb log and moves the caret to the end.
    ''' </summary>
    Private Sub Dziennik(ByVal Tekst As String)
        rtb.Text = rtb.Text & Tekst & vbCrLf
        rtb.SelectionStart = rtb.TextLength
    End Sub

    Private Sub txtSzukaj_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSzukaj.TextChanged
        ' With 1 or 2 characters the list stays as it was.
        If Len(txtSzukaj.Text) >= 3 Or Len(txtSzukaj.Text) = 0 Then
            WczytajSpis()
        End If
    End Sub

    Private Sub tvwKategorie_NodeMouseClick(sender As System.Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvwKategorie.NodeMouseClick
        Dziennik("tvwKategorie_NodeMouseClick " & e.Node.Tag)
        ' The "Wszystko" root has no Tag, so CStr gives an empty category and the list is
        ' unfiltered.
        WybranaKategoria = CStr(e.Node.Tag)
        txtSzukaj.Text = ""
        WczytajSpis()
    End Sub

    ''' <summary>
    ''' Loads the selected product by the id in its row Tag into the shared Towar, derives the photo
    ''' and card paths as symbol plus ".jpg" in the public folders, and fills the specification
    ''' list.
    ''' </summary>
    Private Sub WczytajOpisTowaru()

        Dim wiersze As Array
        Dim linia As Object
        Dim kolor As Byte
        Dim item As ListViewItem

        If lvwSpis.SelectedItems.Count = 0 Then Exit Sub

        Dim S As String = "SELECT * FROM towary WHERE idtowaru=" & lvwSpis.SelectedItems(0).Tag

        Dziennik(S)
        OtworzRS(S)
        Towar.OpisSkrot = RS.Fields("opisskrocony").Value.ToString
        Towar.Symbol = RS.Fields("symbol").Value.ToString
        Towar.Zdjecie = PublicznyKatalogZdjec & Towar.Symbol & ".jpg"
        Towar.Specyfikacja = RS.Fields("specyfikacja").Value.ToString
        Towar.KartaKatalogowa = PublicznyKatalogKart & Towar.Symbol & ".jpg"
        Towar.Kategoria = RS.Fields("grupa").Value.ToString

        lvwSpecyfikacja.Items.Clear()
        kolor = 0
        ' Any error while filling the specification is swallowed, keeping the rows already added.
        Try
            ' Each specification line is separated by '?'. A "name:value" line fills both columns,
            ' the value keeping any further colons, and a line without a colon fills only the
            ' first. A specification with no '?' shows no rows.
            wiersze = Split(Towar.Specyfikacja, "?")
            If InStr(Towar.Specyfikacja, "?") > 0 Then
                If UBound(wiersze) > 0 Then
                    For Each linia In wiersze

                        If Len(Trim(CStr(linia))) > 0 Then
                            Dziennik("Element " & CStr(linia))
                            item = Nothing
                            If InStr(CStr(linia), ":") = 0 Then
                                item = lvwSpecyfikacja.Items.Add(Trim(CStr(linia)))
                            Else


                                Dim tab As Array = Split(CStr(linia), ":", 2)
                                Dziennik(" 0 " & tab(0) & " 1 " & tab(1))

                                Dziennik("dlugosc tablicy " & UBound(tab))
                                If UBound(tab) = 1 Then
                                    item = lvwSpecyfikacja.Items.Add(Trim(tab(0).ToString))
                                    item.SubItems.Add(Trim(tab(1).ToString))
                                End If


                            End If


                            ' The counter rises before the test, so the first row gets KolorListy1
                            ' and rows alternate from there.
                            kolor = CByte(kolor + 1)
                            If (kolor / 2) = Int(kolor / 2) Then
                                item.BackColor = Ustawienia.KolorListy2
                            Else
                                item.BackColor = Ustawienia.KolorListy1
                            End If
                        End If
                    Next
                End If
            End If
        Catch
        End Try

        cmdKategoria.Visible = True
        cmdKategoria.Tag = Towar.Kategoria


        picZdjecie.Visible = False
        Try
            ' Dir returns an empty string for a missing file, so the picture stays hidden, as it
            ' does when loading fails.
            If Len(Dir(Towar.Zdjecie)) > 0 Then
                picZdjecie.Load(Towar.Zdjecie)
                picZdjecie.Visible = True
            End If
        Catch
            picZdjecie.Visible = False
        End Try

        picKarta.Visible = False
        Try
            If Len(Dir(Towar.KartaKatalogowa)) > 0 Then
                picKarta.Load(Towar.KartaKatalogowa)
                picKarta.Visible = True
            End If
        Catch
            picKarta.Visible = False
        End Try

    End Sub


    Private Sub lvwSpis_Click(sender As System.Object, e As System.EventArgs) Handles lvwSpis.Click
        WczytajOpisTowaru()
    End Sub

    Private Sub lvwSpis_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lvwSpis.DoubleClick
        ' Takes the id from the second column, as confirming with the button does.
        Towar.IdTowaru = CInt(Val(lvwSpis.SelectedItems(0).SubItems(1).Text))
        WpiszTowar()
        Me.Close()

    End Sub

    Private Sub lvwSpis_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvwSpis.KeyDown
        If e.KeyCode = Keys.Enter AndAlso lvwSpis.SelectedItems.Count > 0 Then
            Towar.IdTowaru = CInt(Val(lvwSpis.SelectedItems(0).SubItems(1).Text))
            WpiszTowar()
            Me.Close()
        End If

    End Sub

    Private Sub lvwSpis_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvwSpis.KeyUp

        ' Reloading the description on key release keeps it in step with keyboard navigation.
        WczytajOpisTowaru()

    End Sub

    ''' <summary>
    ''' One handler serves all ten sort buttons; each button's Tag holds its sort code, which is
    ''' saved to Ustawienia and then applied.
    ''' </summary>
    Private Sub cmdSortCenaRosnaco_Click(sender As System.Object, e As System.EventArgs) Handles cmdSortCenaMalejaco.Click, cmdSortCenaRosnaco.Click, cmdSortAlfabetMalejaco.Click, cmdSortAlfabetRosnaco.Click, cmdSortIdMalejaco.Click, cmdSortIdRosnaco.Click, cmdSortTrafnoscRosnaco.Click, cmdSortTrafnoscMalejaco.Click, cmdSortCenaZakupuMalejaco.Click, cmdSortCenaZakupuRosnaco.Click
        Ustawienia.SortowanieTowarow = CByte(sender.tag)
        UstawDomyslnySortTowarow(CStr(sender.tag))
    End Sub


    ''' <summary>
    ''' Resets every sort button to image 0 or 1 and then marks the active one. Even codes use image
    ''' 2 and odd codes use image 3; for example, code 4 puts image 2 on cmdSortIdMalejaco. Codes 7
    ''' and 8 use fixed images. The list is reloaded at the end.
    ''' </summary>
    Private Sub UstawDomyslnySortTowarow(ByVal Jaki As String)
        lblAktualnySort.Tag = Jaki

        cmdSortAlfabetMalejaco.Image = imgLista.Images.Item(0)
        cmdSortAlfabetRosnaco.Image = imgLista.Images.Item(1)
        cmdSortIdMalejaco.Image = imgLista.Images.Item(0)
        cmdSortIdRosnaco.Image = imgLista.Images.Item(1)
        cmdSortCenaMalejaco.Image = imgLista.Images.Item(0)
        cmdSortCenaRosnaco.Image = imgLista.Images.Item(1)
        cmdSortTrafnoscMalejaco.Image = imgLista.Images.Item(0)
        cmdSortTrafnoscRosnaco.Image = imgLista.Images.Item(1)
        cmdSortCenaZakupuMalejaco.Image = imgLista.Images.Item(0)
        cmdSortCenaZakupuRosnaco.Image = imgLista.Images.Item(1)


        Dim wypelniacz As Image
        If CDbl(Jaki) / 2 = Int(CDbl(Jaki) / 2) Then
            wypelniacz = imgLista.Images.Item(2)
        Else
            wypelniacz = imgLista.Images.Item(3)
        End If
        Select Case Jaki
            Case 6
                cmdSortAlfabetMalejaco.Image = wypelniacz
            Case 5
                cmdSortAlfabetRosnaco.Image = wypelniacz
            Case 4
                cmdSortIdMalejaco.Image = wypelniacz
            Case 3
                cmdSortIdRosnaco.Image = wypelniacz
            Case 2
                cmdSortCenaMalejaco.Image = wypelniacz
            Case 1
                cmdSortCenaRosnaco.Image = wypelniacz
            Case 7
                cmdSortTrafnoscMalejaco.Image = imgLista.Images.Item(2)
            Case 8
                cmdSortTrafnoscRosnaco.Image = imgLista.Images.Item(3)
            Case 10
                cmdSortCenaZakupuMalejaco.Image = wypelniacz
            Case 9
                cmdSortCenaZakupuRosnaco.Image = wypelniacz
        End Select

        WczytajSpis()

    End Sub

    ''' <summary>
    ''' Builds the query for products with martwy=0. A non-blank search overrides the category, and
    ''' lblAktualnySort.Tag picks the ORDER BY. Each row then shows prices and the values clsTowar
    ''' derives from them.
    ''' </summary>
    Private Sub WczytajSpis()
        Dim Z As String, X As String, Licznik As Integer, item As ListViewItem
        Dim T As New clsTowar
        Z = "SELECT * FROM towary WHERE martwy=0 "


        If Len(Trim(txtSzukaj.Text)) = 0 Then
            If Len(WybranaKategoria) > 0 Then
                If Len(WybranaKategoria) = 1 Then
                    Z = Z & "AND left(grupa,1)='" & WybranaKategoria & "'"
                End If
                If Len(WybranaKategoria) = 2 Then
                    Z = Z & "AND grupa='" & WybranaKategoria & "'"
                End If
            End If

        Else
            ' Backslashes and apostrophes are doubled so the text stays a literal inside the
            ' quotes, and % on both sides matches it anywhere in the symbol: O'Neil becomes
            ' %O''Neil%.
            X = "%" & Replace(Replace(Trim(txtSzukaj.Text), "\", "\\"), "'", "''") & "%"
            Z = Z & "AND (symbol LIKE '" & X & "') "
        End If


        Select Case lblAktualnySort.Tag
            Case 1 : Z = Z & " ORDER BY cenasprzedazynetto DESC"
            Case 2 : Z = Z & " ORDER BY cenasprzedazynetto ASC"

            Case 3 : Z = Z & " ORDER BY idtowaru DESC"
            Case 4 : Z = Z & " ORDER BY idtowaru ASC"

            Case 5 : Z = Z & " ORDER BY symbol DESC"
            Case 6 : Z = Z & " ORDER BY symbol ASC"

            Case 7 : Z = Z & " ORDER BY punkty DESC"
            Case 8 : Z = Z & " ORDER BY punkty ASC"

            Case 9 : Z = Z & " ORDER BY cenazakupunetto DESC"
            Case 10 : Z = Z & " ORDER BY cenazakupunetto ASC"

        End Select
        Licznik = 0
        lvwSpis.Items.Clear()
        OtworzRS(Z)
        Do Until RS.EOF


            item = lvwSpis.Items.Add(RS.Fields("symbol").Value.ToString)
            item.Tag = Val(RS.Fields("idtowaru").Value.ToString)
            ' For the banner's product, the banner price replaces the stored purchase price.
            If Val(RS.Fields("idtowaru").Value.ToString) = Baner.Towar Then
                T.PodajCenaZakupuNetto = Baner.Cena
            Else
                T.PodajCenaZakupuNetto = (valPR(RS.Fields("cenazakupunetto").Value.ToString))
            End If
            T.PodajCenaSprzedazyNetto = (valPR(RS.Fields("cenasprzedazynetto").Value.ToString))

            item.SubItems.Add(RS.Fields("idtowaru").Value.ToString)
            item.SubItems.Add(RS.Fields("nazwa").Value.ToString)

            ' A single clsTowar is reused for every row; the gross, profit and margin columns come
            ' from the two net prices just set on it.
            item.SubItems.Add(Formatuj(T.PodajCenaZakupuNetto))
            item.SubItems.Add(Formatuj(T.ObliczCeneZakupuBrutto))
            item.SubItems.Add(Formatuj(T.PodajCenaSprzedazyNetto))
            item.SubItems.Add(Formatuj(T.ObliczCeneSprzedazyBrutto))
            item.SubItems.Add(Formatuj(T.ObliczZyskNetto))
            item.SubItems.Add(Formatuj(T.ObliczZyskBrutto))
            item.SubItems.Add(Formatuj(T.ObliczMarze))

            RS.MoveNext()
            Licznik = Licznik + 1
            If (Licznik / 2) = Int(Licznik / 2) Then
                item.BackColor = Ustawienia.KolorListy2
            Else
                item.BackColor = Ustawienia.KolorListy1
            End If

        Loop
        Dziennik("dodano towarow " & Licznik)
        RS.Close()
        RS = Nothing
        lblIle.Text = CStr(Licznik)
    End Sub

    Private Sub frmTowary_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        ' Resize can fire before Load has captured the width fractions, and the empty Tag skips it
        ' until then.
        If lvwSpis.Tag = "" Then Exit Sub


        For i As Byte = 0 To lvwSpis.Columns.Count - 1
            ' Example: a fraction of 0.25 in a list 800 wide gives 200.
            lvwSpis.Columns(i).Width = CInt(Int(SzerokosciKolumn(i) * lvwSpis.Width))
        Next


    End Sub

    Private Sub tmrFocus_Tick(sender As System.Object, e As System.EventArgs) Handles tmrFocus.Tick
        tmrFocus.Enabled = False
        txtSzukaj.Focus()

    End Sub


    ''' <summary>
    ''' Walks the tree from each root node, setting icons recursively.
    ''' </summary>
    Private Sub DorobIkony()
        For Each poz In tvwKategorie.Nodes
            Przeszukaj(poz)
        Next

    End Sub

    Private Sub Przeszukaj(ByVal n As TreeNode)
        Dim tree As String
        tree = CStr(n.Tag)
        Dim imid As Byte

        ' A one-letter tree code maps to its offset from "a" ("c" gives 2). Other codes, including
        ' the root's empty tag, get 27.
        If Len(tree) = 1 Then
            imid = CByte(Asc(tree) - Asc("a"))
        Else
            imid = 27
        End If
        ' An error while setting the index is logged with the code and index, and the walk goes
        ' on.
        Try
            n.ImageIndex = imid
            n.SelectedImageIndex = imid

        Catch
            Dziennik("blad " & tree & " _ " & CStr(imid))
        End Try

        ' Recurses into every child so nodes at all depths get an icon.
        For Each poz As TreeNode In n.Nodes
            Przeszukaj(poz)
        Next

    End Sub

    Private Sub picKarta_Click(sender As System.Object, e As System.EventArgs) Handles picKarta.Click
        frmKarta.ShowDialog()
    End Sub

    Private Sub cmdKategoria_Click(sender As System.Object, e As System.EventArgs) Handles cmdKategoria.Click
        ' The button's Tag holds the shown product's grupa, so the list is filtered by the same
        ' length rules as a tree click.
        WybranaKategoria = CStr(cmdKategoria.Tag)
        txtSzukaj.Text = ""
        WczytajSpis()
    End Sub


End Class
