Partial Public Class 公差标注
    ''' <summary>
    ''' isActive starts False and lastSender starts Nothing until assigned.
    ''' </summary>
    Private isActive As Boolean
    Private lastSender As Object

End Class
