<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	Friend WithEvents Button1 As Button
	Friend WithEvents ColorCheckBox As CheckBox
	Friend WithEvents MinDiameterTextBox As TextBox
	Friend WithEvents MaxDiameterTextBox As TextBox
	Friend WithEvents ValidDistanceTextBox As TextBox
	Friend WithEvents ToplevelOnlyCheckBox As CheckBox
	Friend WithEvents toolStripStatusLabel1 As Label
	Friend WithEvents OnlyBodyCheckBox As CheckBox
	Friend WithEvents ExtraOptionCheckBox As CheckBox
	Friend WithEvents IgnoreTextBox As TextBox
	Friend WithEvents CheckNoMatchHoleCheckBox As CheckBox
End Class
