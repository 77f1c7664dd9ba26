' Public Double fields ValueOne to ValueThree start at 0, and the ColorNames array starts as
' Nothing.
Partial Public Class 删除颜色


    Public ValueOne, ValueTwo, ValueThree As Double
    Public ColorNames() As String
End Class
