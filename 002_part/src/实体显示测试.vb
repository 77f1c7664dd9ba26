''' <summary>
''' Form code that keeps a BodyHelper beside its three buttons.
''' </summary>
Partial Public Class 实体显示测试
    Dim body As BodyHelper
End Class
