' Keeps four private SldWorks application references at module level, shared by every member of
' this module.
Imports SolidWorks.Interop.sldworks

Module ModuleSolidWorksCache
    Private _swApp1 As SldWorks
    Private _swApp2 As SldWorks
    Private _swApp3 As SldWorks
    Private _swApp4 As SldWorks
End Module
