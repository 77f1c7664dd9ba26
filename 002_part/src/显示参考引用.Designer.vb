<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 显示参考引用
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiButton1 As Sunny.UI.UIButton
    Friend WithEvents UiDataGridView1 As Sunny.UI.UIDataGridView
    Friend WithEvents RadioButton1_前缀 As RadioButton
    Friend WithEvents TextBox1_前缀 As TextBox
    Friend WithEvents RadioButton2_后缀 As RadioButton
    Friend WithEvents TextBox2_后缀 As TextBox
    Friend WithEvents CheckBox1_标准件 As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents 路径名 As DataGridViewTextBoxColumn
    Friend WithEvents 老名字 As DataGridViewTextBoxColumn
    Friend WithEvents 名称 As DataGridViewTextBoxColumn
    Friend WithEvents 扩展名 As DataGridViewTextBoxColumn
    Friend WithEvents 是否标准件 As DataGridViewTextBoxColumn
    Friend WithEvents TextBox_新字符串 As TextBox
    Friend WithEvents TextBox_原字符串 As TextBox
    Friend WithEvents RadioButton_替换字符串 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
