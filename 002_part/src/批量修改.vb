''' <summary>
''' Declares a public class that defines no members or behavior.
''' </summary>
Public Class 批量修改
End Class
