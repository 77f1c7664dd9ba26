''' <summary>
''' Code half of the form whose quality radio buttons are in the Designer partial.
''' </summary>
Partial Public Class 导出Excel
End Class
