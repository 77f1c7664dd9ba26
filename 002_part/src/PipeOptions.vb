''' <summary>
''' Several names share a number: None, Reserved and First are all 16, and WriteThrough and
''' CurrentUser are both 48. Those names compare equal, and ToString may return any of them.
''' </summary>
Public Enum PipeOptions As UInteger
    PipeOptionsNone = 16UI
    PipeOptionsWriteThrough = 48UI
    PipeOptionsAsync = 64UI
    PipeOptionsDefault = 0UI
    PipeOptionsCurrentUser = 48UI
    PipeOptionsReserved = 16UI
    PipeOptionsCurrentUserAlias = 32UI
    PipeOptionsCurrentUserBuffer = 64UI
    PipeOptionsCurrentUserMode = 128UI
    PipeOptionsFirst = 16UI
End Enum
