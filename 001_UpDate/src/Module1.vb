' Starts Form1 and supplies the update routine it calls when shown. updatesw ends every SldWorks
' process, reads the folder under key 更新/更新路径 from 配置信息.ini through getpeizhi, and copies 自制工具.dll
' from there over the one beside the executing assembly. It then passes a fixed address and that
' same local path to TYWL网络.下载文件, whose result alone decides success. setpeizhi and getpeizhi
' build the same ini path from the assembly's CodeBase.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Module Module1

    Sub main()
        Application.Run(New Form1())
    End Sub

    '配置信息
    Private Declare Unicode Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringW" _
        (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Function setpeizhi(mokuai As String, mingzi As String, jieguo As String) As Boolean
        On Error Resume Next
        Dim pathall As String = IO.Path.GetDirectoryName(New System.Uri(System.Reflection.Assembly.GetExecutingAssembly.CodeBase).LocalPath)
        ' WritePrivateProfileString returns zero on failure, so any nonzero result maps to True.
        Return WritePrivateProfileString(mokuai, mingzi, jieguo, pathall + "\配置信息.ini") <> 0 '写入失败返回 False
    End Function

    Private Declare Unicode Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringW" _
        (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Function getpeizhi(mokuai As String, mingzi As String) As String
        Dim pathall As String = IO.Path.GetDirectoryName(New System.Uri(System.Reflection.Assembly.GetExecutingAssembly.CodeBase).LocalPath)
        ' The API fills this 100-character buffer and null-terminates it; longer values are cut to
        ' fit, and a missing key yields the empty default.
        Dim value As String = New String(" "c, 100)
        Dim defaultvalue As String = ""
        Dim size As Integer = Len(value)
        GetPrivateProfileString(mokuai, mingzi, defaultvalue, value, size, pathall + "\配置信息.ini")
        ' Keeps the text before the first null, e.g. "C:\new" gives InStr 7, so Left takes 6
        ' characters.
        value = Left(value, InStr(value, vbNullChar) - 1) '清除空白的部分
        Return value
    End Function

    '结束更新程序；更新成功返回 True
    Function updatesw() As Boolean
        Try
            Dim myProcess() As Process
            myProcess = Process.GetProcessesByName("SldWorks") '获取所有进程
            Dim pathall As String = IO.Path.GetDirectoryName(New System.Uri(System.Reflection.Assembly.GetExecutingAssembly.CodeBase).LocalPath)

            Dim proc As Process
            ' Each matched process gets a close request and is then killed without waiting for it.
            For Each proc In myProcess
                proc.CloseMainWindow()
                proc.Kill()
                proc.Close()
                proc.Dispose()

            Next

            '从配置文件读取更新后的文件的位置
            Dim 更新路径 As String = getpeizhi("更新", "更新路径")
            System.Threading.Thread.Sleep(2000)

            ' An empty result, from a missing key or ini file, skips the copy.
            If 更新路径 <> "" Then
                '把新位置的dll复制到老位置
                If File.Exists(更新路径 & "\自制工具.dll") Then
                    File.Copy(更新路径 & "\自制工具.dll", pathall & "\自制工具.dll", True)
                    My.Computer.FileSystem.CopyFile(更新路径 & "\自制工具.dll", pathall & "\自制工具.dll", True)
                End If


            End If


            ' Runs whether or not the copy happened and targets the same local dll path; only True
            ' here makes updatesw return True.
            If TYWL网络.下载文件("https://updates.example/download?filename=自制工具.dll", pathall & "\自制工具.dll") Then
                MsgBox("更新完成")
                Return True
            Else    '下载失败
                MsgBox("更新失败")
            End If


        Catch ex As Exception
            MsgBox("更新失败")
        End Try
        Return False
    End Function
End Module
