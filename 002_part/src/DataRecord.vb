''' <summary>
''' Field-only record caching one licence result together with its timestamp and expiry.
''' </summary>
Public Class DataRecord
    Public Timestamp As DateTime
    Public Count As Integer
    Public Label As String
    Public Payload As Byte()
    Public Source As String
    Public ExpiresAt As DateTime
    Public Meta As LicenseStatus
End Class
