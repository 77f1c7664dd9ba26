''' <summary>
''' Holds a byte buffer with its position, fixed length, key, cipher, offset and read-only seed,
''' plus a lock object. The nested RecordBase stores a name and value string pair, and DerivedRecord
''' adds one more string.
''' </summary>
Public Class EncryptedBuffer
    Private ReadOnly _syncRoot As Object
    Private _buffer As Byte()
    Private _position As Integer
    Private _key As UInteger
    Private ReadOnly _length As Integer
    Private _cipher As BufferCipher
    Private _offset As Long
    Private ReadOnly _seed As Byte()

    Public Class DerivedRecord
        Inherits EncryptedBuffer.RecordBase

        Private _extra As String
    End Class

    Public Class RecordBase
        Private _name As String
        Private _value As String
    End Class
End Class
