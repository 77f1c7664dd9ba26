<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BOM_窗体
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 打开零件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BOM_表格 As DataGridView
    Friend WithEvents ComboBox1 As Sunny.UI.UIComboBox
    Friend WithEvents 设置为不在明细表ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents Button_确定 As Button
    Friend WithEvents Button_取消 As Button
    Friend WithEvents CheckBox_自动筛选 As CheckBox
    Friend WithEvents Button7_取消筛选 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToButton_获取数据 As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents TooComboBox_模板 As ToolStripComboBox
    Friend WithEvents ToButton_保存模板 As ToolStripButton
    Friend WithEvents ToLabel_材料明细表 As ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToLabel_筛选 As ToolStripLabel
    Friend WithEvents ToComboBox_筛选 As ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToButton_填充列 As ToolStripButton
    Friend WithEvents ToButton_插入列 As ToolStripButton
    Friend WithEvents ToButton_3D预览 As ToolStripButton
    Friend WithEvents ToButton_查找替换 As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToButton_不在明细表 As ToolStripButton
    Friend WithEvents ToButton_保存EXCEL As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToButton_设置 As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToButton_保存 As ToolStripButton
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents ToLabel1 As ToolStripLabel
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToLabel2 As ToolStripLabel
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents 删除选择列ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 选择ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 选择有图纸的ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 选择零件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 选择装配体ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 全选ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 将数量写入属性ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Label_材料 As ToolStripLabel
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents 属性检测ToolStripMenuItem As ToolStripMenuItem
End Class
