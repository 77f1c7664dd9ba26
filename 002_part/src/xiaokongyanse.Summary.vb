''' <summary>
''' The designer part uses this class name and declares ColorDialog1.
''' </summary>
Partial Public Class xiaokongyanse

End Class
