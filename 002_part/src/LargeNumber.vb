''' <summary>
''' A serializable value type that stores a sign integer and an unsigned-integer magnitude array,
''' plus four shared read-only presets of its own type.
''' </summary>
<Serializable()>
Friend Structure LargeNumber
    Private ReadOnly _sign As Integer
    Private ReadOnly _magnitude As UInteger()
    Private Shared ReadOnly _preset1 As LargeNumber
    Private Shared ReadOnly _preset2 As LargeNumber
    Private Shared ReadOnly _preset3 As LargeNumber
    Private Shared ReadOnly _preset4 As LargeNumber
End Structure
