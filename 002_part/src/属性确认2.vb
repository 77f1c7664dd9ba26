''' <summary>
''' Second property confirmation form code, adding no members to its paired text boxes.
''' </summary>
Partial Public Class 属性确认2

End Class
