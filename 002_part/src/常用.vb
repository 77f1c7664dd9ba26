' Keeps a private Integer, starting at 0, and a private Form1 reference, starting as Nothing.
Partial Public Class 常用

    Private 计数 As Integer
    Private 主窗体 As Form1

End Class
