''' <summary>
''' With its designer partial this is a Form owning ColorDialog1.
''' </summary>
Partial Public Class xiaokongyanse

End Class
