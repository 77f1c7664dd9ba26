''' <summary>
''' Joins the designer partial: a UserControl holding one DataGridView, 数据表1.
''' </summary>
Partial Public Class UserControl2

End Class
