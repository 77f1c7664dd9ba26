<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 批量转格式
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3_合并pdf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2_多线程 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox6_dwg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5_pdf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4_step As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_重建 As System.Windows.Forms.CheckBox
    Friend WithEvents 转格式表格 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents 类 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents 图 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 零件名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lujing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox_关闭零件 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_选择有图的 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_全选零件 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_全部选择 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_igs As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_XT As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_分离工程图 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_dxf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3d_png As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12d_png As System.Windows.Forms.CheckBox
End Class
