' Declares a class holding two Boolean flags and two lists of string arrays.
Namespace TY
Public Class FTP目录
    Dim IsOK As Boolean
    Dim IsFinshed As Boolean
    Dim FilePathArr As List(Of String())
    Dim FolderPathArr As List(Of String())
End Class
End Namespace
