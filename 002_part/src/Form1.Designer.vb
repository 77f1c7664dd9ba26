<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    Friend WithEvents 属性文件BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 属性文件DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 文件路径TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 按钮名称TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 图片路径TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 类型TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Private WithEvents UiComboBox1 As Sunny.UI.UIComboBox
    Private WithEvents UiTabControl1 As Sunny.UI.UITabControl
    Friend WithEvents 选型软件 As System.Windows.Forms.TabPage
    Friend WithEvents 设置 As System.Windows.Forms.TabPage
    Private WithEvents Button1 As Button
    Private WithEvents 选型软件目录 As Sunny.UI.UIFlowLayoutPanel
    Private WithEvents Button2 As Button
    Private WithEvents Button3 As Button
    Private WithEvents 文件夹 As TabPage
    Private WithEvents 文件 As TabPage
    Private WithEvents 宏文件 As TabPage
    Private WithEvents 网址 As TabPage
    Private WithEvents 文件夹目录 As Sunny.UI.UIFlowLayoutPanel
    Private WithEvents 文件目录 As Sunny.UI.UIFlowLayoutPanel
    Private WithEvents 宏文件目录 As Sunny.UI.UIFlowLayoutPanel
    Private WithEvents 网址目录 As Sunny.UI.UIFlowLayoutPanel
End Class
