''' <summary>
''' With its designer partial this is a Form owning ColorDialog1.
''' </summary>
Public Class yansechuangti

End Class
