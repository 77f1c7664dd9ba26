''' <summary>
''' Declares an empty public class with no fields or methods.
''' </summary>
Public Class 孔检查

End Class
