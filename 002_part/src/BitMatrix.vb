''' <summary>
''' Keeps bits in a growable list of 32-bit words with a fixed width, plus four private modes
''' numbered 0 to 3.
''' </summary>
Public Class BitMatrix
    Private ReadOnly _bits As List(Of UInteger)
    Private ReadOnly _width As Integer

    Private Enum Mode As Integer
        Standard = 1
        Empty = 0
        Extended = 2
        Reserved = 3
    End Enum
End Class
