Partial Class 导出Excel
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton_高质量 As RadioButton
    Friend WithEvents RadioButton_中质量 As RadioButton
    Friend WithEvents RadioButton_低质量 As RadioButton
    Friend WithEvents RadioButton_不导出图片 As RadioButton
    Friend WithEvents Button1 As Button
End Class
