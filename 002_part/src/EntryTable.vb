''' <summary>
''' Keeps a read-only list of unsigned entries and a capacity, plus a private enum numbering 0 to 3.
''' </summary>
Public Class EntryTable
    Private ReadOnly _entries As List(Of UInteger)
    Private ReadOnly _capacity As Integer

    Private Enum OrdinalKind
        Third = 3
        First = 1
        Zero = 0
        Second = 2
    End Enum
End Class
