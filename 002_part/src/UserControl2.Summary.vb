''' <summary>
''' Merges with its designer part, which declares the grid 数据表1.
''' </summary>
Partial Public Class UserControl2

End Class
