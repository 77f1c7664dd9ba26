''' <summary>
''' Maps strings to unsigned indexes, alongside a word buffer and a timestamp.
''' </summary>
Public Class NameIndex
    Private ReadOnly _indexes As Dictionary(Of String, UInteger)
    Private _wordBuffer As WordBuffer
    Private _timestamp As Long
End Class
