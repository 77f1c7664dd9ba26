<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 注册窗口
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiTabControl1 As Sunny.UI.UITabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents UiAvatar1 As Sunny.UI.UIAvatar
    Friend WithEvents UiSymbolButton1 As Sunny.UI.UISymbolButton
    Friend WithEvents TextBox2_登录密码 As Sunny.UI.UITextBox
    Friend WithEvents TextBox1_登录用户名 As Sunny.UI.UITextBox
    Friend WithEvents UiLine1 As Sunny.UI.UILine
    Friend WithEvents UiSymbolButton2 As Sunny.UI.UISymbolButton
    Friend WithEvents TextBox3_验证码 As Sunny.UI.UITextBox
    Friend WithEvents TextBox1_验证密码 As Sunny.UI.UITextBox
    Friend WithEvents TextBox2_密码 As Sunny.UI.UITextBox
    Friend WithEvents TextBox1_用户名 As Sunny.UI.UITextBox
    Friend WithEvents textbox_youxiang As Sunny.UI.UITextBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents UiButton1 As Sunny.UI.UIButton
    Friend WithEvents Label5 As Sunny.UI.UILabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents UiLine2 As Sunny.UI.UILine
    Friend WithEvents UiSymbolButton3 As Sunny.UI.UISymbolButton
    Friend WithEvents UiTextBox1_注销密码 As Sunny.UI.UITextBox
    Friend WithEvents UiTextBox2_账号注销 As Sunny.UI.UITextBox
    Friend WithEvents UiButton2 As Sunny.UI.UIButton

End Class
