''' <summary>
''' This declaration of the class adds no members, fields or methods.
''' </summary>
Public Class 改名预览
End Class
