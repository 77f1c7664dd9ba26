<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 转换当前三种格式
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents CheckBox6_dwg As CheckBox
    Friend WithEvents CheckBox5_pdf As CheckBox
    Friend WithEvents CheckBox4_step As CheckBox
    Friend WithEvents Button2 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents GroupBox1_3D As GroupBox
    Friend WithEvents GroupBox2_2D As GroupBox
    Friend WithEvents CheckBox2_IGS As CheckBox
    Friend WithEvents CheckBox1_XT As CheckBox
    Friend WithEvents CheckBox1_DXF As CheckBox
    Friend WithEvents CheckBox1_分离的工程图 As CheckBox
End Class
