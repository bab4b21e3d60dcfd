''' <summary>
''' Drives the product browser through one scripted session on the UI thread and checks the choice
''' it returns. Three helpers read the listed symbols, select a row and raise its Click, or raise a
''' left mouse click on a tree node, all without real mouse input. The test walks through the
''' category tree, node filtering, the sort buttons, text search, the specification, price columns
''' and card of a selected product, and then confirms a product three ways: Enter, double click and
''' the pick-and-close button. After each dialog it reads the shared Towar record for the chosen ID
''' and prices, and clears Okna.frmTowary before showing the window again.
''' </summary>
Public Class TestyTowarow

    Private Shared Function Symbole(ByVal f As frmTowary) As String()
        ' Returns each row's Text in display order, which is the symbol column, so the array
        ' assertions check both which products are listed and their order.
        Return f.lvwSpis.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    Private Shared Sub Wybierz(ByVal f As frmTowary, ByVal Symbol As String)
        ' First throws when no visible row has that text, so the symbol must pass the current
        ' filter; Selected is set before Click so the form's handler sees the chosen row.
        f.lvwSpis.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = Symbol).Selected = True
        Zdarzenie(f.lvwSpis, "OnClick")
    End Sub

    Private Shared Sub KliknijWezel(ByVal f As frmTowary, ByVal Wezel As TreeNode)
        ' Builds a single left click at (0,0) on the node and passes it to the protected
        ' OnNodeMouseClick, which is what a real click on the tree would run.
        Zdarzenie(f.tvwKategorie, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(Wezel, MouseButtons.Left, 1, 0, 0))
    End Sub

    <Fact>
    Public Sub PrzegladTowarowDrzewoSzukanieSortowanieSpecyfikacjaKartaIWybor()
        NaWatkuUI(Sub()
                      NowyKatalog()
                      PobierzDane()
                      WczytajSetup()
                      Dim K As New Kierowca
                      K.Gdy(Of frmTowary)(Sub(f)
                                              Dim Wszystko As TreeNode = f.tvwKategorie.Nodes("Wszystko")
                                              Assert.Equal({"Kamery", "Rejestratory", "Akcesoria"}, Wszystko.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                                              Assert.Equal({"Kamery IP", "Kamery analogowe"}, Wszystko.Nodes("Kamery").Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                                              Assert.Equal({"REJ-16", "REJ-8", "KIP-400", "KIP-200", "PRZ-100", "KAN-100", "ZAS-12"}, Symbole(f))
                                              ' Nodes(0) under Kamery is Kamery IP, so only the
                                              ' two KIP products remain.
                                              KliknijWezel(f, Wszystko.Nodes("Kamery").Nodes(0))
                                              Assert.Equal({"KIP-400", "KIP-200"}, Symbole(f))
                                              ' A parent category also lists its subcategories'
                                              ' products, so KAN-100 from Kamery analogowe joins
                                              ' the list.
                                              KliknijWezel(f, Wszystko.Nodes("Kamery"))
                                              Assert.Equal({"KIP-400", "KIP-200", "KAN-100"}, Symbole(f))
                                              Kliknij(f.cmdSortAlfabetMalejaco)
                                              Assert.Equal({"KAN-100", "KIP-200", "KIP-400"}, Symbole(f))
                                              ' Each sort button also stores its sort code in
                                              ' Ustawienia; this one stores 6.
                                              Assert.Equal(6, Ustawienia.SortowanieTowarow)
                                              Kliknij(f.cmdSortTrafnoscMalejaco)
                                              Assert.Equal({"KIP-400", "KIP-200", "KAN-100"}, Symbole(f))
                                              Kliknij(f.cmdSortCenaZakupuMalejaco)
                                              Assert.Equal({"KAN-100", "KIP-200", "KIP-400"}, Symbole(f))
                                              Kliknij(f.cmdSortIdRosnaco)
                                              Assert.Equal({"KAN-100", "KIP-400", "KIP-200"}, Symbole(f))
                                              KliknijWezel(f, Wszystko)
                                              Assert.Equal(7, Symbole(f).Length)
                                              f.txtSzukaj.Text = "RE"
                                              ' A two-letter search leaves all seven rows, while
                                              ' three letters narrow the list.
                                              Assert.Equal(7, Symbole(f).Length)
                                              f.txtSzukaj.Text = "REJ"
                                              Assert.Equal({"REJ-16", "REJ-8"}, Symbole(f))
                                              f.txtSzukaj.Text = "KIP-4"
                                              ' The search text leaves only KIP-400, so Items(0)
                                              ' in the checks that follow is that product.
                                              Wybierz(f, "KIP-400")
                                              Assert.Equal({"Rozdzielczość", "Obiektyw", "Zasilanie", "Nagrywanie", "Zasięg IR"}, f.lvwSpecyfikacja.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                              Assert.Equal({"0:00-24:00", "30 m"}, {f.lvwSpecyfikacja.Items(3).SubItems(1).Text, f.lvwSpecyfikacja.Items(4).SubItems(1).Text})
                                              Assert.True(f.picZdjecie.Visible)
                                              Assert.True(f.picKarta.Visible)
                                              Assert.Equal(Formatuj(380), f.lvwSpis.Items(0).SubItems(3).Text)
                                              ' Column 6 is the net retail price with 23% added:
                                              ' 499 × 1.23 = 613.77.
                                              Assert.Equal(Formatuj(499 * 1.23), f.lvwSpis.Items(0).SubItems(6).Text)
                                              Assert.Equal(Formatuj(31.32), f.lvwSpis.Items(0).SubItems(9).Text)
                                              ' The next step expects this click to open frmKarta
                                              ' with the card image.
                                              Zdarzenie(f.picKarta, "OnClick")
                                          End Sub)
                      K.Gdy(Of frmKarta)(Sub(f)
                                             Assert.True(f.picKarta.Visible)
                                             Kliknij(f.cmdZamknij)
                                         End Sub)
                      K.Gdy(Of frmTowary)(Sub(f)
                                              ' After the card closes, this button lists the same
                                              ' products as the Kamery IP subcategory earlier.
                                              Kliknij(f.cmdKategoria)
                                              Assert.Equal({"KIP-400", "KIP-200"}, Symbole(f))
                                              Wybierz(f, "KIP-200")
                                              ' Enter confirms KIP-200 and closes the dialog, and
                                              ' Towar then holds ID 101 with prices 240 and 320.
                                              Zdarzenie(f.lvwSpis, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                          End Sub)
                      Okna.frmTowary.ShowDialog()
                      K.BezBledow()
                      Assert.Equal({101, 240, 320}, {Towar.IdTowaru, CInt(Towar.CenaHurtNetto), CInt(Towar.CenaDetalNetto)})
                      Assert.Equal({"KIP-200", "Kamera IP 2 Mpx"}, {Towar.Symbol, Towar.Nazwa})
                      Okna.frmTowary = Nothing
                      K.Gdy(Of frmTowary)(Sub(f)
                                              Wybierz(f, "ZAS-12")
                                              ' A double click confirms the choice just as Enter
                                              ' does: ZAS-12 gives ID 107.
                                              Zdarzenie(f.lvwSpis, "OnDoubleClick")
                                          End Sub)
                      Okna.frmTowary.ShowDialog()
                      Assert.Equal(107, Towar.IdTowaru)
                      Okna.frmTowary = Nothing
                      K.Gdy(Of frmTowary)(Sub(f)
                                              Wybierz(f, "REJ-8")
                                              Kliknij(f.cmdWybierziZamknij)
                                          End Sub)
                      Okna.frmTowary.ShowDialog()
                      K.Zatrzymaj()
                      Assert.Equal({105, 520, 699}, {Towar.IdTowaru, CInt(Towar.CenaHurtNetto), CInt(Towar.CenaDetalNetto)})
                      ' The gross retail price is rounded to two places: 699 × 1.23 = 859.77.
                      Assert.Equal(Math.Round(699 * 1.23, 2), Towar.CenaDetalBrutto)
                  End Sub)
    End Sub

End Class
