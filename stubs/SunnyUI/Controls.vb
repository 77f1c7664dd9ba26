' Stand-in for the Sunny.UI control library (SunnyUI is not served here): each control that
' 自制工具's screens declare, as the WinForms control that its name names, with nothing of its own.
Namespace Sunny.UI
    Public Class UILabel
        Inherits System.Windows.Forms.Label
    End Class
    Public Class UIComboBox
        Inherits System.Windows.Forms.ComboBox
    End Class
    Public Class UIButton
        Inherits System.Windows.Forms.Button
    End Class
    Public Class UITextBox
        Inherits System.Windows.Forms.TextBox
    End Class
    Public Class UIRadioButton
        Inherits System.Windows.Forms.RadioButton
    End Class
    Public Class UIFlowLayoutPanel
        Inherits System.Windows.Forms.FlowLayoutPanel
    End Class
    Public Class UICheckBox
        Inherits System.Windows.Forms.CheckBox
    End Class
    Public Class UITabControl
        Inherits System.Windows.Forms.TabControl
    End Class
    Public Class UIPage
        Inherits System.Windows.Forms.Form
    End Class
    Public Class UIGroupBox
        Inherits System.Windows.Forms.GroupBox
    End Class
    Public Class UIDataGridView
        Inherits System.Windows.Forms.DataGridView
    End Class
    Public Class UISymbolButton
        Inherits System.Windows.Forms.Button
    End Class
    Public Class UILine
        Inherits System.Windows.Forms.Label
    End Class
    Public Class UIToolTip
        Inherits System.Windows.Forms.ToolTip
    End Class
    Public Class UIAvatar
        Inherits System.Windows.Forms.PictureBox
    End Class
End Namespace
