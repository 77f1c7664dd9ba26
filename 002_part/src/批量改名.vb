' Declares a Windows Forms class holding a SolidWorks application, assembly and part documents,
' counters, name and object arrays, paths and a progress form.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swpublished

Public Class 批量改名
    Inherits System.Windows.Forms.Form
    Public Shared child As 批量改名
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class react to events raised by whichever document
    ''' is assigned here.
    ''' </summary>
    Friend WithEvents assy As AssemblyDoc
    Friend WithEvents partdoc As PartDoc
    Private swApp As SldWorks
    Public TotalCount, CurrentIndex As Integer
    Public 选择的名字 As String()
    Public Macropath As String
    Public 选择与项目号相同的 As Boolean
    Public 备份保存路径 As String
    Public 模型对象 As Object()
    Public 模型 As Object()
    Public 模型对象mum As Integer
    Dim 单个 As Boolean
    Dim 单个列表 As String()
    Dim 单个初始 As String
    Private 进度条 As 进度条

End Class
