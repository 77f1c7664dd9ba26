<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 综合设置
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents 材料属性名 As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents 自定义属性 As RadioButton
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Button_工程图模板A2 As Button
    Friend WithEvents Button_工程图模板A3 As Button
    Friend WithEvents button_工程图模板A4 As Button
    Friend WithEvents 装配体模板 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents 工程图模板框A2 As TextBox
    Friend WithEvents 工程图模板框A3 As TextBox
    Friend WithEvents 工程图模板框A4 As TextBox
    Friend WithEvents 装配体模板框 As TextBox
    Friend WithEvents 零件模板框 As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button_标准件属性卡 As Button
    Friend WithEvents Button_装配体属性卡 As Button
    Friend WithEvents Button_零件属性卡 As Button
    Friend WithEvents TextBox_标准件属性卡 As TextBox
    Friend WithEvents TextBox_装配体属性卡 As TextBox
    Friend WithEvents TextBox_零件属性卡 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button_组件标准件 As Button
    Friend WithEvents TextBox_组件标准件 As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox_属性值 As TextBox
    Friend WithEvents ComboBox_条件 As ComboBox
    Friend WithEvents TextBox_属性名 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox_缩略图高度 As TextBox
    Friend WithEvents Label_试用 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RadioButton1_界面2 As RadioButton
    Friend WithEvents RadioButton_界面1 As RadioButton
    Friend WithEvents CheckBox_公差 As CheckBox
    Friend WithEvents Button6_更新 As Button
    Friend WithEvents TextBox3_路径 As TextBox
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label10 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label11_版本 As Label
    Friend WithEvents TextBox3_更新日志 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox1_轴测图 As CheckBox
    Friend WithEvents Button6_更新按钮 As Button
    Friend WithEvents Label12_新版本 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Button4 As Button
End Class
