''' <summary>
''' Keeps a word buffer, a count, a UInteger-keyed map and a timestamp, all read-only after
''' construction.
''' </summary>
Public Class KeyTable
    Private ReadOnly _wordBuffer As WordBuffer
    Private ReadOnly _count As UInteger
    Private ReadOnly _table As Dictionary(Of UInteger, UInteger)
    Private ReadOnly _timestamp As Long
End Class
