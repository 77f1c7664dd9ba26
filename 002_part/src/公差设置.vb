''' <summary>
''' Form with two combo boxes, two text boxes and many buttons.
''' </summary>
Partial Public Class 公差设置

End Class
