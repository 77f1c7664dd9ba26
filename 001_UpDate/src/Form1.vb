''' <summary>
''' Window that, once shown, runs updatesw from Module1 and sets Label1 to a completion or failure
''' text from its Boolean result, after turning off cross-thread control checks on load.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckForIllegalCrossThreadCalls = False '_跨线程调用非法访问_
    End Sub

    Private Sub Form1_Leave(sender As Object, e As EventArgs) Handles Me.Leave
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        '显示窗体之后执行
        If updatesw() Then
            Label1.Text = "更新完成"
        Else
            Label1.Text = "更新失败"
        End If
    End Sub
End Class
