' Holds a Boolean switch and a SolidWorks application reference as class state.
Imports SolidWorks.Interop.sldworks

Public Class 综合设置
    Dim ss As Boolean
    Dim swApp As SldWorks
End Class
