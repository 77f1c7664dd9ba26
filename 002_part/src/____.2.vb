''' <summary>
''' Form with two combo boxes, two text boxes and many buttons.
''' </summary>
Public Class 公差设置

End Class
