<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 属性确认2
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox_属性名称 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox2_num As TextBox
    Friend WithEvents TextBox3_num As TextBox
    Friend WithEvents TextBox4_num As TextBox
    Friend WithEvents TextBox5_num As TextBox
    Friend WithEvents TextBox6_num As TextBox
    Friend WithEvents TextBox7_num As TextBox
    Friend WithEvents TextBox8_num As TextBox
    Friend WithEvents TextBox9_num As TextBox
    Friend WithEvents TextBox10_num As TextBox
    Friend WithEvents TextBox11_num As TextBox
End Class
