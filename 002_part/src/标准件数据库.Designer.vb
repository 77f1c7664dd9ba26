<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 标准件数据库
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 打开零件ToolStripMenuItem As ToolStripMenuItem
End Class
