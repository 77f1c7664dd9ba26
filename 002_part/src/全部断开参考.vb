''' <summary>
''' Form with three radio buttons, Button_确定 and ProgressBar1.
''' </summary>
Public Class 全部断开参考

End Class
