' Tracks whether a selection is in progress and the object picked.
Partial Public Class 公差标注
    Private isSelecting As Boolean
    Private selectedObject As Object
End Class
