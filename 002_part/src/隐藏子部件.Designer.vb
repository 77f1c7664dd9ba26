<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 隐藏子部件
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiButton1 As Button
    Friend WithEvents UiButton2 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 删除选择ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox_子部件不显示 As CheckBox
    Friend WithEvents CheckBox_不在材料明细表 As CheckBox
End Class
