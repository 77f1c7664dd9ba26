''' <summary>
''' Merges with its designer part, which declares the buttons, pictures and grid.
''' </summary>
Partial Public Class ceshi

End Class
