''' <summary>
''' Code half of the 属性确认 form; its controls are in the Designer partial.
''' </summary>
Partial Public Class 属性确认

End Class
