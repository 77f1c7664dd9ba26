Partial Class form_属性更新
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CheckBox1_外形尺寸 As CheckBox
    Friend WithEvents CheckBox1_更新重量 As CheckBox
    Friend WithEvents CheckBox1_钣金写入厚度 As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ComboBox1_单位 As ComboBox
    Friend WithEvents CheckBox_钣金展开尺寸 As CheckBox
    Friend WithEvents CheckBox_长宽高分开 As CheckBox
End Class
