''' <summary>
''' Property check form code, declaring no members beyond its label, text box and grid.
''' </summary>
Partial Public Class 属性检查

End Class
