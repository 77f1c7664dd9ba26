Imports DSTools.Core
Imports DSTools.Core.SolidWorks.PropertyManagerPage
Imports ExtendFunction.SolidWorks.Extend
Imports ExtendFunction.VBExtend
Imports Microsoft.Win32
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swcommands
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swpublished

''' <summary>
''' Property window form code: it keeps a Form1 reference, four Boolean flags, a loosely typed
''' state, a string list and a path string beside its combo boxes, panel and text box.
''' </summary>
Partial Public Class 属性窗口

    Dim mainForm As Form1

    Dim flag1 As Boolean

    Dim flag2 As Boolean

    Dim flag3 As Boolean

    Dim flag4 As Boolean

    Dim state As Object

    Dim list_xl As List(Of String)

    Dim MYPATH As String

End Class
