''' <summary>
''' Value-type cursor whose copies keep separate positions but share one word array.
''' </summary>
Friend Structure BitCursor
    Private _position As Integer
    Private _current As UInteger
    Private _words As UInteger()
    Private _done As Boolean
End Structure
