<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 添加二维码
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox_像素大小 As TextBox
    Friend WithEvents TextBox_二维码大小 As TextBox
    Friend WithEvents TextBox_Y坐标 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox_X坐标 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents DataGridView_属性 As DataGridView
    Friend WithEvents CheckBox_自动更新 As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents 属性名称 As DataGridViewTextBoxColumn
    Friend WithEvents 属性值 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_目录表 As DataGridView
    Friend WithEvents 图 As DataGridViewImageColumn
    Friend WithEvents 类型 As DataGridViewTextBoxColumn
    Friend WithEvents 零件名称 As DataGridViewTextBoxColumn
    Friend WithEvents 路径 As DataGridViewTextBoxColumn
End Class
