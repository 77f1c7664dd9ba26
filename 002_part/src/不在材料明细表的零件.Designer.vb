Partial Class 不在材料明细表的零件
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 不在明细表 As DataGridView
    Friend WithEvents 类别 As DataGridViewImageColumn
    Friend WithEvents 图纸 As DataGridViewTextBoxColumn
    Friend WithEvents 缩略图 As DataGridViewImageColumn
    Friend WithEvents 零部件状态 As DataGridViewTextBoxColumn
    Friend WithEvents 零件名称 As DataGridViewTextBoxColumn
    Friend WithEvents 数量 As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents KlToolStripMenuItem As ToolStripMenuItem
End Class
