''' <summary>
''' Merges with its designer part, which declares ColorDialog1.
''' </summary>
Partial Public Class yansechuangti

End Class
