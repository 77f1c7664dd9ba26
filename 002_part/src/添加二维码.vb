''' <summary>
''' Stores a Point, two integer values and a Boolean flag as instance state.
''' </summary>
Public Class 添加二维码
    Private _point As Point
    Private _intValue1 As Integer
    Private _intValue2 As Integer
    Private _flag As Boolean

End Class
