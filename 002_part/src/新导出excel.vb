' Holds a grid control, file, template and file-type strings, and a SolidWorks application
' reference.
Imports System.Runtime.CompilerServices.RuntimeHelpers

Public Class 新导出excel
    Private DataGridView1 As DataGridView
    Dim 文件路径 As String
    Dim 模板路径 As String
    Dim 文件类型 As String
    Private swApp As SolidWorks.Interop.sldworks.SldWorks
End Class
