''' <summary>
''' Form with buttons, picture boxes, shujubiao1 and a Sunny.UI tooltip.
''' </summary>
Public Class ceshi

End Class
