<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 批量属性处理
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl_分类 As Sunny.UI.UITabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Data_属性名替换 As Sunny.UI.UIDataGridView
    Friend WithEvents 原属性名称 As DataGridViewTextBoxColumn
    Friend WithEvents 新属性名称 As DataGridViewTextBoxColumn
    Friend WithEvents Data_批量属性值 As Sunny.UI.UIDataGridView
    Friend WithEvents UiGroupBox3 As Sunny.UI.UIGroupBox
    Friend WithEvents RadioButton_仅列出的属性 As Sunny.UI.UIRadioButton
    Friend WithEvents RadioButton_列出的属性除外 As Sunny.UI.UIRadioButton
    Friend WithEvents RadioButton_所有属性 As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox2 As Sunny.UI.UIGroupBox
    Friend WithEvents CheckBox_保留旧属性 As Sunny.UI.UICheckBox
    Friend WithEvents RadioButton_配置到自定义 As Sunny.UI.UIRadioButton
    Friend WithEvents RadioButton_自定义到配置 As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents RadioButton_跳过 As Sunny.UI.UIRadioButton
    Friend WithEvents RadioButton_覆盖 As Sunny.UI.UIRadioButton
    Friend WithEvents Data_属性转移 As Sunny.UI.UIDataGridView
    Friend WithEvents 要操作的属性列表 As DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_全删配置特定 As Sunny.UI.UICheckBox
    Friend WithEvents CheckBox_全删自定义 As Sunny.UI.UICheckBox
    Friend WithEvents Button_组件标准件 As Sunny.UI.UIButton
    Friend WithEvents TextBox_组件标准件 As Sunny.UI.UITextBox
    Friend WithEvents Button_零件标准件 As Sunny.UI.UIButton
    Friend WithEvents TextBox_零件标准件 As Sunny.UI.UITextBox
    Friend WithEvents Button_组件属性卡 As Sunny.UI.UIButton
    Friend WithEvents TextBox_组件属性卡 As Sunny.UI.UITextBox
    Friend WithEvents Button_零件属性卡 As Sunny.UI.UIButton
    Friend WithEvents TextBox_零件属性卡 As Sunny.UI.UITextBox
    Friend WithEvents Button_开始 As Sunny.UI.UIButton
    Friend WithEvents CheckBox_配置特定 As Sunny.UI.UICheckBox
    Friend WithEvents CheckBox_自定义 As Sunny.UI.UICheckBox
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents 属性名称 As DataGridViewTextBoxColumn
    Friend WithEvents 默认属性值 As DataGridViewTextBoxColumn
    Friend WithEvents 属性存在时是否覆盖 As DataGridViewCheckBoxColumn
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
End Class
