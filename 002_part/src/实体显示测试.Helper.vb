' Adds one private BodyHelper field to this partial class, with no initializer.
Partial Public Class 实体显示测试

    Private helper As BodyHelper

End Class
