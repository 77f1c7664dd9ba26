''' <summary>
''' Merges with its designer part, which holds the grid and its two columns.
''' </summary>
Partial Public Class UserControl1

End Class
