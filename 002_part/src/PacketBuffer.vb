''' <summary>
''' Holds an id, a status, a timestamp, a length and data bytes, alongside a read-only capacity,
''' header and _syncRoot object; nested ConfigNode stores a name and a value, and ExtendedConfig
''' adds one extra string.
''' </summary>
Public Class PacketBuffer
    Private _id As UInteger
    Private _status As LicenseStatus
    Private _timestamp As Long
    Private _length As Integer
    Private _data As Byte()
    Private ReadOnly _syncRoot As Object
    Private ReadOnly _capacity As Integer
    Private ReadOnly _header As Byte()

    Public Class ExtendedConfig
        Inherits ConfigNode

        Private _extra As String
    End Class

    Public Class ConfigNode
        Private _name As String
        Private _value As String
    End Class
End Class
