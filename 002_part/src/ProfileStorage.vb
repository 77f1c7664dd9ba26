Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices
Imports Sunny.UI
Imports System.Security.Cryptography
Imports System.Text.Encoding
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data.SQLite
Imports System.Net.Mail
Imports System.IO
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf

''' <summary>
''' Global state for the tool, plus read and write access to INI profile files. The public fields
''' are module-level, so every form and routine sees the same Section, KeyName, file path, status
''' flags and progress-bar reference. 写值 and 取值 are the only routines here. They pass their
''' arguments straight to the Windows profile-string functions and suppress any error; 写值 returns
''' whether the write succeeded.
''' </summary>
Module ProfileStorage
    Public SharedState As Object
    Public Section As String
    Public KeyName As String
    Public DefaultValue As String
    Public ResultText As String
    Public FileName As String
    Public Label As String
    Public Tag As String
    Public Prefix As String
    Public Suffix As String
    Public Caption As String
    Public Title As String
    Public Hint As String
    Public Note As String
    Public SourceName As String
    Public RetryLimit As Integer
    Public Buffer As String
    Public Output As String
    Public Entries() As String
    Public IsBusy As Boolean
    Public IsLoaded As Boolean
    Public IsSaved As Boolean
    Public IsEnabled As Boolean
    Public Progress As 自制工具.进度条
    Public Message As String
    Public HasError As Boolean
    Public Payload As Object
    Public IsCanceled As Boolean
    Public StatusText As String
    Private startCallback As StartHandler
    Private stopCallback As StopHandler
    Private closeCallback As CloseHandler
    Private resetCallback As ResetHandler
    Public Path As String

    ''' <summary>
    ''' The Unicode entry point copies the value into the 返回数据 buffer, writing at most 数据最大长度
    ''' characters, and returns the count it copied.
    ''' </summary>
    Private Declare Unicode Function 读取INI Lib "kernel32" Alias "GetPrivateProfileStringW" (ByVal 块名 As String, ByVal 项名 As String, ByVal 默认内容 As String, ByVal 返回数据 As String, ByVal 数据最大长度 As Integer, ByVal 文件名 As String) As Integer
    ''' <summary>
    ''' The Unicode entry point, as 读取INI reads. It creates the section or key if needed and writes
    ''' the value as given.
    ''' </summary>
    Private Declare Unicode Function 写入INI Lib "kernel32" Alias "WritePrivateProfileStringW" (ByVal sSection As String, ByVal sKey As String, ByVal sValue As String, ByVal sFile As String) As Integer

    Public Delegate Sub StopHandler()
    Public Delegate Sub StartHandler()
    Public Delegate Sub ResetHandler()
    Public Delegate Sub CloseHandler()

    ''' <summary>
    ''' On Error Resume Next swallows exceptions; a failed write, or one that raised, returns False.
    ''' </summary>
    Public Function 写值(节点名称 As String, 欲写入之项目名 As String, 写入值 As String, 档名 As String) As Boolean
        On Error Resume Next
        Return 写入INI(节点名称, 欲写入之项目名, 写入值, 档名) <> 0
    End Function

    ''' <summary>
    ''' The caller must supply 传回值 as a string with room for 值的长度 characters. The character count
    ''' returned by the API is discarded, so any leftover buffer content after the value is the
    ''' caller's to trim.
    ''' </summary>
    Public Sub 取值(节点名称 As String, 欲取得之项目名 As String, 预设值 As String, ByRef 传回值 As String, 值的长度 As Integer, 档名 As String)
        On Error Resume Next
        读取INI(节点名称, 欲取得之项目名, 预设值, 传回值, 值的长度, 档名)
    End Sub
End Module
