<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class yansechuangti
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

End Class
