<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 改名预览
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
End Class
