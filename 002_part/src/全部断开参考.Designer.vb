<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 全部断开参考
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_确定 As Button
    Friend WithEvents RadioButton_全部锁定 As RadioButton
    Friend WithEvents RadioButton_全部断开 As RadioButton
    Friend WithEvents RadioButton_恢复 As RadioButton
    Friend WithEvents ProgressBar1 As ProgressBar
End Class
