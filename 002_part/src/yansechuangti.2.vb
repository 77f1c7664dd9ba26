''' <summary>
''' Merges with its designer part, which declares ColorDialog1.
''' </summary>
Public Class yansechuangti

End Class
