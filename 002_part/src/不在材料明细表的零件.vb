''' <summary>
''' Form with one DataGridView of image and text columns, plus ContextMenuStrip1.
''' </summary>
Partial Public Class 不在材料明细表的零件

End Class
