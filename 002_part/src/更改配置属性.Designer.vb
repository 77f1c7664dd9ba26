<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 更改配置属性
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgv属性名称 As DataGridView
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents TextBox_数据卡 As ToolStripTextBox
    Friend WithEvents 类 As DataGridViewImageColumn
    Friend WithEvents 文件名 As DataGridViewTextBoxColumn
    Friend WithEvents 配置名 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As ToolStripButton
End Class
