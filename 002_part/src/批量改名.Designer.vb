<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 批量改名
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
    Friend WithEvents CheckBox1_跳过相同项目号 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5_开始 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4_跳过标准件 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1_全选零件 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_全选装配体 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2_数字 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1_前缀 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_后缀 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_前缀 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_新字符串 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_原字符串 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadioButton1_全选 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_转格式 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_路径 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6_dwg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_重建 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3_合并pdf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2_多线程 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5_pdf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4_step As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2_改名结束自动保存 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_改名时删除旧图纸 As System.Windows.Forms.CheckBox
    Friend WithEvents 改名表格 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents 改名右键 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开零件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 清空ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox_慢速 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents 尾部插入原文件名ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 前端插入原文件名ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox3_后缀 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1_包含指定字符串 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1_指定字符串 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_删除旧图纸 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_自动保存 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_自动备份 As System.Windows.Forms.CheckBox
    Friend WithEvents 类 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents 图 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 缩略图 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents 原名字 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 新名字 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 改名结果 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 文件路径 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
