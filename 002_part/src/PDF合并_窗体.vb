' Declares the form's public fields and nested enums; the nested OrderOption and the top-level
' OrderOption are distinct types with equal values.
Imports Ookii.Dialogs
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Partial Public Class PDF合并_窗体
    Public dirs As Object
    Public pdflujing() As String
    Public Enum OrderOption
        UP = 1
        Down = -1
    End Enum
    Public Enum SortOption
        FileName = 0
        Extension = 1
        CreationTime = 2
    End Enum
End Class

Public Enum OrderOption
    UP = 1
    Down = -1
End Enum
