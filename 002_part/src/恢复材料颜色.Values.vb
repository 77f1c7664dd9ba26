' Exposes three public Double fields, ValueOne through ValueThree, declared in one statement and
' starting at 0.
Partial Public Class 恢复材料颜色


    Public ValueOne, ValueTwo, ValueThree As Double
End Class
