' Holds state for this class: a SolidWorks application handle, processed and total counters,
' selected names, paths, and model object arrays with a count.
Imports System.Windows.Forms.AxHost
Imports NPOI.SS.UserModel
Imports QRCoder.RawData
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Public Class 批量三视图
    Private swApp As SldWorks
    Public _processedCount, _totalCount As Integer
    Public 选择的名字() As String
    Public Macropath As String
    Public 选择与项目号相同的 As Boolean
    Public 备份保存路径 As String
    Public 模型对象() As Object, 模型() As Object, 模型对象mum As Integer
    Private 进度条 As 进度条
    Public Shared child As 批量三视图
    ''' <summary>
    ''' WithEvents lets methods handle these documents' events through Handles clauses.
    ''' </summary>
    Dim WithEvents assy As AssemblyDoc, partDocument As PartDoc
    Dim 是否批量 As Boolean
    Dim jsp() As String
    Dim xm As String
    Dim 出图 As 出图
    Dim mumber As Integer
End Class
