' Holds constant names for a log folder and three log text files.
Namespace TY
Public Module LogWrite
    Private Const LogPartName As String = "AppLog"
    Private Const logErrName As String = "LogErr.txt"
    Private Const logName As String = "Log.txt"
    Private Const LogInfoName As String = "INFO.txt"
End Module
End Namespace
