''' <summary>
''' Groups an encrypted buffer, record table, record cache and bit matrix, and exposes a shared
''' read-only Instance field.
''' </summary>
Public Class dfb
    Private _buffer As EncryptedBuffer
    Private _table As RecordTable
    Private _cache As RecordCache
    Private _matrix As BitMatrix
    Public Shared ReadOnly Instance As dfb
End Class
