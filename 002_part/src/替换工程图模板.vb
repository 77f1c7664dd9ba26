''' <summary>
''' This declaration of the class adds no members of its own.
''' </summary>
Public Class 替换工程图模板

End Class
