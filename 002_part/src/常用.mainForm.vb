''' <summary>
''' Keeps a counter and a Form1 reference for the common-commands form.
''' </summary>
Partial Public Class 常用

    Dim n As Integer

    Dim mainForm As Form1

End Class
