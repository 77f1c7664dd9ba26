''' <summary>
''' Holds two public string arrays, three public Boolean flags and a private integer counter.
''' </summary>
Public Class 显示参考引用
    Public suoyouming() As String
    Public wenjianming() As String
    Public shifou As Boolean
    Public chongming As Boolean
    Dim 计数 As Integer
    Public 是否点击确定 As Boolean
End Class
