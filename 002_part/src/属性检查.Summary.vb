''' <summary>
''' Code half of the 属性检查 form; its grid and text box are in the Designer partial.
''' </summary>
Partial Public Class 属性检查

End Class
