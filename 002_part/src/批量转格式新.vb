' Holds batch-job state for SolidWorks: the application reference, selected and processed
' counters, name and model arrays, paths, and event-bound part and assembly documents; a second
' class pairs an object with red, green and blue values.
Imports System.Drawing.Text
Imports System.Reflection.Emit
Imports System.Runtime.InteropServices.Marshal
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports NPOI.OpenXmlFormats
Imports NPOI.SS.Util
Imports SolidWorks.Interop.sldworks
Imports Sunny.UI

Public Class 批量转格式新
    Private swApp As SldWorks

    Public _selectedCount As Integer

    Public _processedCount As Integer

    Public 选择的名字() As String

    Public Macropath As String

    Public 选择与项目号相同的 As Boolean '选择所有与项目号相同的

    Public 备份保存路径 As String

    Public 模型对象() As Object
    Public 模型() As Object
    Public 模型对象mum As Integer
    ''' <summary>
    ''' Shared, so one instance can be reached through the class name.
    ''' </summary>
    Public Shared child As 批量转格式新

    ''' <summary>
    ''' WithEvents routes this assembly's events to Handles clauses; reassigning it moves them.
    ''' </summary>
    Private WithEvents assy As SolidWorks.Interop.sldworks.AssemblyDoc

    Private WithEvents partdoc As SolidWorks.Interop.sldworks.PartDoc
    Private stop模型线程 As Boolean
    Private 文件表() As String
    Private 桌面存储路径 As String
    Private 出图实例 As 出图
    Public _progressForm As 进度条
    Private 程序集 As Integer

    Private obj As Sunny.UI.UIPage
End Class
Public Class 指定颜色
    Public swApp As Object
    Public Red As Single
    Public Green As Single
    Public Blue As Single
End Class
