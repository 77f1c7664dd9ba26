Partial Class 删除压缩零件
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridView_压缩零件 As DataGridView
    Friend WithEvents 类 As DataGridViewImageColumn
    Friend WithEvents 图 As DataGridViewTextBoxColumn
    Friend WithEvents 缩略图 As DataGridViewImageColumn
    Friend WithEvents 零件名 As DataGridViewTextBoxColumn
    Friend WithEvents 路径 As DataGridViewTextBoxColumn
    Friend WithEvents IDstring As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents 删除选中ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button3 As Button
End Class
