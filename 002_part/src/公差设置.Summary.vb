''' <summary>
''' Merges with its designer part, which holds the type and tolerance-band combo boxes.
''' </summary>
Partial Public Class 公差设置

End Class
