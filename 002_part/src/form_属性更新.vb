''' <summary>
''' Form with several checkboxes, ComboBox1_单位 and Button1.
''' </summary>
Partial Public Class form_属性更新

End Class
