''' <summary>
''' Keeps an integer counter and a ResponseHolder value as class-level state.
''' </summary>
Public Class 注册窗口
    Dim _count As Integer
    Dim ascWord As ResponseHolder
End Class
