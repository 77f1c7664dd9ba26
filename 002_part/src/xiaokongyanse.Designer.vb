Partial Class xiaokongyanse
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorDialog1 As ColorDialog
End Class
