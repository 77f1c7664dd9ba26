''' <summary>
''' Form with buttons, picture boxes, shujubiao1 and a Sunny.UI tooltip.
''' </summary>
Partial Public Class ceshi

End Class
