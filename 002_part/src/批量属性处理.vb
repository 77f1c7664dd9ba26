Partial Public Class 批量属性处理
    ''' <summary>
    ''' 当前标签页
    ''' </summary>
    Dim NowUiPage As Sunny.UI.UIPage

End Class
