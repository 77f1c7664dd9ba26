''' <summary>
''' Declares a class whose only state is one private Boolean flag.
''' </summary>
Public Class 装配转零件
    Private 标记 As Boolean
End Class
