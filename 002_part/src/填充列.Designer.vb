Partial Class 填充列
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents DataGridView_项目信息 As DataGridView
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents CheckBox_填充电机数据 As CheckBox
    Friend WithEvents CheckBox2_表面处理 As CheckBox
    Friend WithEvents CheckBox_其他信息 As CheckBox
    Friend WithEvents RadioButton1_只填充空行 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents TextBox_列名1值 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox__列名5 As TextBox
    Friend WithEvents TextBox_列名4 As TextBox
    Friend WithEvents TextBox_列名3 As TextBox
    Friend WithEvents TextBox_列名2 As TextBox
    Friend WithEvents TextBox_列名1 As TextBox
    Friend WithEvents TextBox_列名5值 As TextBox
    Friend WithEvents TextBox_列名4值 As TextBox
    Friend WithEvents TextBox_列名3值 As TextBox
    Friend WithEvents TextBox_列名2值 As TextBox
End Class
