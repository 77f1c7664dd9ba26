''' <summary>
''' Lists ten item states numbered 0 to 9, from Idle through Completed, Failed and Cancelled.
''' </summary>
Friend Enum ItemState As Integer
    Idle = 0
    Pending = 1
    Queued = 2
    Running = 3
    Paused = 4
    Resuming = 5
    Waiting = 6
    Completed = 7
    Failed = 8
    Cancelled = 9
End Enum
