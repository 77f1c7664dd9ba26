''' <summary>
''' Tracks a single private Boolean flag, which is False until it is assigned.
''' </summary>
Public Class 新建零件窗体
    Dim 是否点击 As Boolean
End Class
