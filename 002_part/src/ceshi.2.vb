''' <summary>
''' Merges with its designer part, which declares the buttons, pictures and grid.
''' </summary>
Public Class ceshi

End Class
