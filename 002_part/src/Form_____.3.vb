Partial Public Class form_属性更新

End Class
