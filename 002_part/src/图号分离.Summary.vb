''' <summary>
''' Code half of the 图号分离 form; 进度条 and the separator box are in the Designer partial.
''' </summary>
Partial Public Class 图号分离

End Class
