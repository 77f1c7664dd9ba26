''' <summary>
''' 孔径标注处理（孔检测的 swHoleDiamCallout）
''' </summary>
Public Class HoleDiamCalloutHandler
End Class
