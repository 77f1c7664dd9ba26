<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 批量转格式新
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton_根据属性选择 As RadioButton
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents RadioButton2_手动选择 As RadioButton
    Friend WithEvents RadioButton3_选择有图纸的 As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents RadioButton1_批量改名 As RadioButton
    Friend WithEvents RadioButton3_批量转格式 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents RadioButton1_全选零件 As RadioButton
    Friend WithEvents RadioButton1_全选装配体 As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents RadioButton1_全选 As RadioButton
    Friend WithEvents Panel_转格式 As Panel
    Friend WithEvents TextBox_路径 As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents 转格式表格 As DataGridView
    Friend WithEvents 改名右键 As ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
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
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CheckBox6_dwg As CheckBox
    Friend WithEvents CheckBox_分离工程图 As CheckBox
    Friend WithEvents CheckBox12d_png As CheckBox
    Friend WithEvents CheckBox1_dxf As CheckBox
    Friend WithEvents CheckBox5_pdf As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents CheckBox3d_png As CheckBox
    Friend WithEvents CheckBox_igs As CheckBox
    Friend WithEvents CheckBox_XT As CheckBox
    Friend WithEvents CheckBox4_step As CheckBox
    Friend WithEvents CheckBox_关闭零件 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents CheckBox1_重建 As CheckBox
    Friend WithEvents CheckBox3_合并pdf As CheckBox
    Friend WithEvents CheckBox2_多线程 As CheckBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents 选择文件ToolStripMenuItem As ToolStripMenuItem
End Class
