<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 新建零件窗体
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TextBox1_方形长 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TextBox3_方形高 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2_方形宽 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox1_圆长度 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox2_圆直径 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBox1_多变长度 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBox2_多变对边长 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents RadioButton2_外切圆 As RadioButton
    Friend WithEvents RadioButton1_内接圆 As RadioButton
    Friend WithEvents TextBox1_边数 As TextBox
    Friend WithEvents Label8 As Label
End Class
