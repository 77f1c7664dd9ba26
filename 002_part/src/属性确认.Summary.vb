''' <summary>
''' Property confirmation form code, adding no members to its labels, text boxes and button.
''' </summary>
Partial Public Class 属性确认

End Class
