<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 装配体内改名20下_窗体
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents RadioButton_仅替换当前 As RadioButton
    Friend WithEvents RadioButton_替换所有 As RadioButton
    Friend WithEvents Label_是否存在同名 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
End Class
