<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 批量三视图
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton_根据属性选择 As System.Windows.Forms.RadioButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents RadioButton2_手动选择 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3_选择有图纸的 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents RadioButton1_批量改名 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3_批量转格式 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2_装配体选中零件 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5_开始 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4_跳过标准件 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1_全选零件 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_全选装配体 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadioButton1_全选 As System.Windows.Forms.RadioButton

    Friend WithEvents Panel_转格式 As Panel
    Friend WithEvents TextBox_路径 As TextBox
    Friend WithEvents CheckBox6_dwg As CheckBox
    Friend WithEvents CheckBox1_重建 As CheckBox
    Friend WithEvents Button5 As Button
    Friend WithEvents CheckBox3_合并pdf As CheckBox
    Friend WithEvents CheckBox2_多线程 As CheckBox
    Friend WithEvents CheckBox5_pdf As CheckBox
    Friend WithEvents CheckBox4_step As CheckBox
    Friend WithEvents CheckBox2_改名结束自动保存 As CheckBox
    Friend WithEvents CheckBox1_改名时删除旧图纸 As CheckBox
    Friend WithEvents 改名表格 As DataGridView
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents 改名右键 As ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 打开零件ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 清空ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox_慢速 As CheckBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents 尾部插入原文件名ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 前端插入原文件名ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RadioButton1_包含指定字符串 As RadioButton
    Friend WithEvents TextBox1_指定字符串 As TextBox
    Friend WithEvents 类 As DataGridViewImageColumn
    Friend WithEvents 图 As DataGridViewTextBoxColumn
    Friend WithEvents 缩略图 As DataGridViewImageColumn
    Friend WithEvents 原名字 As DataGridViewTextBoxColumn
    Friend WithEvents 新名字 As DataGridViewTextBoxColumn
    Friend WithEvents 改名结果 As DataGridViewTextBoxColumn
    Friend WithEvents 文件路径 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1_跳过 As RadioButton
    Friend WithEvents CheckBox1_轴测图 As CheckBox
    Friend WithEvents GroupBox5_互动式操作 As GroupBox
    Friend WithEvents Button3_下一个 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBox1 As CheckBox
End Class
