''' <summary>
''' Code half of the 删除压缩零件 form; the grid and menus are in its Designer partial.
''' </summary>
Partial Public Class 删除压缩零件

End Class
