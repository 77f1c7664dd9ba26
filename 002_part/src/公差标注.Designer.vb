Partial Class 公差标注
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_公差1 As Button
    Friend WithEvents Button_公差2 As Button
    Friend WithEvents Button_公差3 As Button
    Friend WithEvents Button_公差4 As Button
    Friend WithEvents Button_公差5 As Button
    Friend WithEvents Button_公差6 As Button
    Friend WithEvents Button_公差7 As Button
    Friend WithEvents Button_公差8 As Button
    Friend WithEvents Button_公差9 As Button
    Friend WithEvents Button_公差10 As Button
    Friend WithEvents Button_公差11 As Button
    Friend WithEvents Button_公差12 As Button
    Friend WithEvents Button_公差13 As Button
    Friend WithEvents Button_公差14 As Button
    Friend WithEvents Button_公差15 As Button
    Friend WithEvents Button基_1 As Button
    Friend WithEvents Button基_2 As Button
    Friend WithEvents Button基_3 As Button
    Friend WithEvents Button基_4 As Button
    Friend WithEvents Button基_5 As Button
    Friend WithEvents TextBox_前缀1 As Button
    Friend WithEvents TextBox_前缀2 As Button
    Friend WithEvents TextBox_前缀3 As Button
    Friend WithEvents TextBox_后缀1 As Button
    Friend WithEvents TextBox_后缀2 As Button
    Friend WithEvents TextBox_后缀3 As Button
    Friend WithEvents Button清空 As Button
    Friend WithEvents TextBox_前缀4 As Button
    Friend WithEvents TextBox_前缀5 As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Button基_6 As Button
    Friend WithEvents Button基_7 As Button
    Friend WithEvents Button基_9 As Button
    Friend WithEvents Button基_8 As Button
    Friend WithEvents Button基_10 As Button
    Friend WithEvents TextBox_后缀4 As Button
    Friend WithEvents tooltip_公差提示 As ToolTip
    Friend WithEvents timer As System.Windows.Forms.Timer
End Class
