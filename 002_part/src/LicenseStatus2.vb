''' <summary>
''' Result codes for a licence check, where zero alone means success.
''' </summary>
Public Enum LicenseStatus2 As Integer
    Ok = 0
    NoConnection = 1
    BadReply = 2
    Banned = 3
    Corrupted = 4
    BadCode = 5
    AlreadyUsed = 6
    SerialUnknown = 7
    Expired = 8
    NotAvailable = 9
End Enum
