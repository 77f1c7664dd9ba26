''' <summary>
''' Declares a class holding two private Integer fields, both starting at zero.
''' </summary>
Public Class 设置三视图
    Private 当前视图 As Integer
    Private 上一视图 As Integer
End Class
