<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 孔检测
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents MaxDiameterTextBox As TextBox
    Friend WithEvents MinDiameterTextBox As TextBox
    Friend WithEvents ValidDistanceTextBox As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Diameter As DataGridViewTextBoxColumn
    Friend WithEvents Count As DataGridViewTextBoxColumn
    Friend WithEvents Display As DataGridViewButtonColumn
    Friend WithEvents Isolate As DataGridViewButtonColumn
End Class
