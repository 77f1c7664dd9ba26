' Holds two private Boolean flags and three private Doubles, which start as False and 0.
Partial Public Class 打哨口

    Private 标记1 As Boolean
    Private 标记2 As Boolean
    Private 尺寸1 As Double
    Private 尺寸2 As Double
    Private 尺寸3 As Double

End Class
