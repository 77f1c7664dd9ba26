Imports System.Runtime.InteropServices
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swpublished
Imports SolidWorksTools
Imports SolidWorksTools.File
Imports Microsoft.VisualBasic.Logging

<Guid("ede70f9c-02da-42e2-a5a9-6e7ee68d71f6"), ComVisible(True)>
Partial Public Class SwAddin
    Implements SolidWorks.Interop.swpublished.SwAddin
    ''' <summary>
    ''' WithEvents lets Handles clauses receive this application's events, and assigning a new
    ''' object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents iSwApp As SldWorks
    Friend WithEvents assy As AssemblyDoc
    Friend WithEvents swdraw As DrawingDoc
    ''' <summary>
    ''' Shared, so every SwAddin instance and every other class reaches the same handler object.
    ''' </summary>
    Public Shared _propMgrHandler As PropMgrHdlr
    Friend WithEvents mouse As Mouse
    Private iCmdMgr As ICommandManager
    Private addinID As Integer
    Private openDocs As Hashtable
    '这是用于固定菜单指令的ID集合
    Private commandIds As Hashtable
    Private swEventPtr As SldWorks

    Private eventAssembly As AssemblyDoc
    Private eventCount As Integer
    Private isConnected As Boolean

    Private mainFrame As IFrame


    Public _currentMode As Integer


    '*******************
    '* SOLIDWORKS 加载项
    '*******************
    Public Shared thisAssembly As System.Reflection.Assembly
    Public Shared iBmp As BitmapHandler


    ''' <summary>
    ''' mainItemID1 and mainItemID2 are 0 and 1, distinct item IDs inside command group 0.
    ''' </summary>
    Public Const mainCmdGroupID As Integer = 0
    Public Const mainItemID1 As Integer = 0
    Public Const mainItemID2 As Integer = 1

    ''' <summary>
    ''' The three flyout group IDs are consecutive and differ from each other and from
    ''' mainCmdGroupID.
    ''' </summary>
    Public Const flyoutGroupID As Integer = 1369
    Public Const flyoutGroupID2 As Integer = 1370
    Public Const flyoutGroupIDPackAndGo As Integer = 1371

    ''' <summary>
    ''' These Shared form references last for the whole process and stay set until reassigned, even
    ''' after the form closes.
    ''' </summary>
    Public Shared BOM_新窗体 As BOM_窗体
    Public Shared 来来来 As BOM设置
    Public Shared swapp2 As SldWorks
    Public Shared 常用软件窗体 As Form1
    Public Shared 批量改名窗体 As 批量改名
    Public Shared 属性确认窗体 As 属性确认
    Public Shared 改名预览窗体 As 改名预览
    Public Shared 批量转格式窗体 As 批量转格式新
    Private Shared 图号分离 As 图号分离
    Private Shared 整理设计数 As 整理设计数
    Private Shared 综合设置 As 综合设置
    ''' <summary>
    ''' zhuangeshi1 is a second, independent slot of the same type as 批量转格式窗体.
    ''' </summary>
    Public Shared zhuangeshi1 As 批量转格式新
    Private Shared 尺寸链标注 As 尺寸链标注
    Public Shared 公差 As 公差标注
    ''' <summary>
    ''' A single Shared DisplayDimension, Nothing until assigned.
    ''' </summary>
    Public Shared 选择对象 As DisplayDimension
    Public Shared 是否替换零件路径 As String
    Public Shared 属性确认窗体2 As 属性确认2
    ''' <summary>
    ''' These Shared strings start as Nothing, not an empty string, until assigned.
    ''' </summary>
    Public Shared 沉头孔 As String
    Public Shared 沉头孔按下 As String
    Public Shared 间隙孔 As String
    Public Shared 螺纹孔 As String
    Public Shared 长槽孔 As String
    Public Shared 长槽柱形沉头孔 As String
    Public Shared 长槽锥沉头孔 As String
    Public Shared 锥形沉头孔 As String

    ''' <summary>
    ''' Per-instance fields that stay Nothing until assigned.
    ''' </summary>
    Private pathList As String()
    Private lastPath As String

    ''' <summary>
    ''' A parameterless Sub delegate, so it can wrap any method that has no parameters and returns
    ''' nothing.
    ''' </summary>
    Public Delegate Sub ThreadDelegate() '多线程 委托

End Class
