''' <summary>
''' Holds a fixed 2 in _value; Value returns it doubled, so always 4.
''' </summary>
Public Class clsMySQL
    Private _value As Integer = 2

    Public Function Value() As Integer
        Return _value * 2
    End Function
End Class
