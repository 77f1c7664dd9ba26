''' <summary>
''' Merges with its designer part, which holds the 不在明细表 grid and context menu.
''' </summary>
Partial Public Class 不在材料明细表的零件

End Class
