''' <summary>
''' Holds a product's net purchase and sale prices, set through the two properties, and derives
''' gross prices and gross profit by multiplying by the shared VATmnoznik value. Each Oblicz method
''' stores its result in a field before returning it, but the Formatuj methods read only those
''' stored fields, so they format 0 until the matching Oblicz call has run. ObliczZyskBrutto
''' likewise uses ZyskNetto as last stored by ObliczZyskNetto, so it must be called after that
''' method. ObliczMarze returns the markup over purchase price as a percentage rounded to two
''' places: buying at 80 and selling at 100 gives 25. It returns 0 when the purchase price is 0.
''' </summary>
Public Class clsTowar

    Private CenaZakupuNetto As Double
    Private CenaSprzedazyNetto As Double

    Private CenaZakupuBrutto As Double
    Private CenaSprzedazyBrutto As Double

    Private ZyskNetto As Double
    Private ZyskBrutto As Double

    Public Function ObliczCeneZakupuBrutto() As Double
        CenaZakupuBrutto = CenaZakupuNetto * VATmnoznik
        Return CenaZakupuNetto * VATmnoznik
    End Function

    Public Function ObliczMarze() As Double
        If CenaZakupuNetto = 0 Then
            Return 0
        Else
            Return Math.Round((CenaSprzedazyNetto - CenaZakupuNetto) / CenaZakupuNetto * 100, 2)
        End If
    End Function

    Public Function ObliczCeneSprzedazyBrutto() As Double
        CenaSprzedazyBrutto = CenaSprzedazyNetto * VATmnoznik
        Return CenaSprzedazyNetto * VATmnoznik
    End Function

    Public Function FormatujCeneZakupuBrutto() As String
        Return Formatuj(CenaZakupuBrutto)
    End Function
    Public Function FormatujCeneSprzedazyBrutto() As String
        Return Formatuj(CenaSprzedazyBrutto)

    End Function
    Public Function ObliczZyskNetto() As Double
        ZyskNetto = CenaSprzedazyNetto - CenaZakupuNetto
        Return ZyskNetto
    End Function
    Public Function ObliczZyskBrutto() As Double
        ZyskBrutto = ZyskNetto * VATmnoznik
        Return ZyskBrutto
    End Function

    Public Sub New()
   

    End Sub
    Public Property PodajCenaZakupuNetto() As Double
        Get
            Return CenaZakupuNetto

        End Get
        Set(ByVal value As Double)
            CenaZakupuNetto = value
        End Set
    End Property
    Public Property PodajCenaSprzedazyNetto() As Double
        Get
            Return CenaSprzedazyNetto

        End Get
        Set(ByVal value As Double)
            CenaSprzedazyNetto = value
        End Set
    End Property


    Private Function Formatuj(ByVal Liczba) As String
        Return Format(Liczba, "f")
    End Function

End Class
