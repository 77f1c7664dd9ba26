''' <summary>
''' A separate form from 属性确认; its Designer partial adds the _num text boxes.
''' </summary>
Partial Public Class 属性确认2

End Class
