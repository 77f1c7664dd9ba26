''' <summary>
''' Joins the designer partial, so it is a UserControl with datagridview1.
''' </summary>
Partial Public Class UserControl1

End Class
