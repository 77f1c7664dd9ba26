''' <summary>
''' 弹簧特征（PropMgrCmd 的 mySpring）
''' </summary>
Public Class Spring
End Class
