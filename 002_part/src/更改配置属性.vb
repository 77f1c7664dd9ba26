''' <summary>
''' Keeps one private Boolean flag, explicitly set to False for each instance.
''' </summary>
Public Class 更改配置属性
    Dim 是否点击 As Boolean = False
End Class
