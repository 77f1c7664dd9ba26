' Holds a public Boolean flag and a parameterless private delegate type.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing
Imports Sunny.UI

Public Class 进度条
    Private delegate Sub myDelegate()
    Public 停止 As Boolean
End Class
