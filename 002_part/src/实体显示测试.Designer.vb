<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 实体显示测试
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
