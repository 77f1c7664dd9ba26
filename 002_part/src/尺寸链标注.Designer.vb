Partial Class 尺寸链标注
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents Radio_左上 As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents Radio_左下 As RadioButton
    Friend WithEvents Radio_右上 As RadioButton
    Friend WithEvents Radio_右下 As RadioButton
    Friend WithEvents CheckBox_插入中心符号线 As CheckBox
    Friend WithEvents Button2 As Button
End Class
