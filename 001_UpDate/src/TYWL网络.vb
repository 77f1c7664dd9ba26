''' <summary>
''' 网络功能
''' </summary>
Module TYWL网络
    ''' <summary>
    ''' 下载 url 的内容到 path；成功返回 True，任何失败（服务器不可达、404）返回 False，原文件不变
    ''' </summary>
    Function 下载文件(url As String, path As String) As Boolean
        Try
            Using client As New Net.WebClient()
                IO.File.WriteAllBytes(path, client.DownloadData(url))
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Module
