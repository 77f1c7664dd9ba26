''' <summary>
''' Export form code, adding no members to the quality radio buttons and button declared with it.
''' </summary>
Partial Public Class 导出Excel

End Class
