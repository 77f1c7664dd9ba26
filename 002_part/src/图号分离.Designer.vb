<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 图号分离
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As Button
    Friend WithEvents 进度条 As ProgressBar
    Friend WithEvents TextBox1_分隔符 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox2_属性名称 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
