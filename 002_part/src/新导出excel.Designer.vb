<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 新导出excel
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents DataGridView_数据表 As DataGridView
    Friend WithEvents 名称 As DataGridViewTextBoxColumn
    Friend WithEvents 默认值 As DataGridViewTextBoxColumn
    Friend WithEvents ComboBox_模板 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents RadioButton_全部 As RadioButton
    Friend WithEvents RadioButton_非标件 As RadioButton
    Friend WithEvents RadioButton_标准件 As RadioButton
    Friend WithEvents CheckBox1 As CheckBox
End Class
