' Holds the state of a form tied to SolidWorks: the application, a model document, several
' strings, a counter, a thread and four Boolean options.
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports NPOI.POIFS.FileSystem
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing
Imports Sunny.UI
Imports SolidWorks.Interop.swcommands
Imports NPOI.SS.Formula.Functions

Public Class 装配体内改名_窗体
    Private swApp As SldWorks
    Private ModelDoc As ModelDoc2
    Private eName As String
    Private cName As String
    Private BaocunName As String
    Private RenZao As String
    Private yuanQu As String
    Private jishuSL As Integer
    Private cname_ As String
    Private Thread As System.Threading.Thread
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class receive the assembly's events, and assigning a
    ''' new document moves those handlers to it.
    ''' </summary>
    Friend WithEvents assy As AssemblyDoc
    Friend WithEvents docpart As PartDoc
    Private upg As UIPage
    Private 根目录全选 As Boolean
    Private 特定范围内 As Boolean
    Private 包含下一级 As Boolean
    Private 包含隐藏组件 As Boolean
End Class
