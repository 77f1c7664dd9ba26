' Holds form-level state for a BOM form whose partial class spans other files: the SolidWorks
' application, an assembly document with events, a BOM table annotation, and flags.
Imports DuEDrawingControl
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports QRCoder
Imports SolidWorks.Interop.sldworks
Imports SunnyUI.Common
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports SolidWorks.Interop.swconst


Partial Public Class BOM_窗体
    ' #### 全局/模块/窗体级 变量 ####
    Private ljian As String
    Public swApp As SldWorks
    Private TTiggerY As Integer
    Private TTiggerX As Integer
    Public lie_大类 As Integer
    Public 初始化 As Boolean

    Public tuzhi As DataGridViewImageCell

    Public Macropath As String

    Private arrfileName() As String
    Private IsOK As Boolean
    Private slLjian As String
    Private slgonghao As String
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to this assembly's events, and assigning
    ''' a new document to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents assy As AssemblyDoc
    Private tab As BomTableAnnotation
    Private row_foot As Integer
    Private 合并数量 As Boolean
    Private 忽略比较 As Boolean
End Class
