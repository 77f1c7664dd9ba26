' Keeps the SolidWorks application, the active document with its path, name and type strings, a
' result string, a worker thread and UI state.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports SolidWorks.Interop.swcommands
Imports System.Math
Imports System
Public Class 装配体内改名20下_窗体
    ''全局变量
    Public swApp As SldWorks
    Public Assem As ModelDoc2
    Public strFilePath As String
    Public _result As String
    Public strFileType As String
    Public strFileName As String
    Public _workerThread As Threading.Thread
    ''' <summary>
    ''' WithEvents lets members handle events raised by the assembly document and the part document
    ''' through Handles clauses.
    ''' </summary>
    Private WithEvents assy As AssemblyDoc
    Private WithEvents docpart As PartDoc
    Private My_UI对话框 As Sunny.UI.UIPage
    Private u_寻找同名失败停止程序 As Boolean
End Class
