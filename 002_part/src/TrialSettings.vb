''' <summary>
''' Fixes a registry path under HKEY_CURRENT_USER, the names of the values stored there and a 90-day
''' trial length, and exposes a shared trial counter and first launch date as public module fields.
''' </summary>
Friend Module TrialSettings
    Private Const LastUsedDateValueName As String = "LastUsedDate"
    Private Const UsedTrialDaysValueName As String = "UsedTrialDays"
    Private Const TrialDays As Integer = 90
    Private Const RegistryKeyPath As String = "HKEY_CURRENT_USER\Software\MyPlugin"
    Private Const TrialStartDateValueName As String = "TrialStartDate"
    Private Const EncryptedTimestampValueName As String = "EncryptedTimestamp"

    Public TrialCounter As Integer
    Public FirstLaunchDate As DateTime
End Module
