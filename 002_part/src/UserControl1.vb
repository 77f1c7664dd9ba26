''' <summary>
''' Joins the designer partial, so it is a UserControl with datagridview1.
''' </summary>
Public Class UserControl1

End Class
