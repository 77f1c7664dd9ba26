' Keeps an Integer field and an assembly document declared WithEvents, so this class can handle
' its events.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing

Imports TY.Drawing
Imports TY.SolidWorks

Public Class 隐藏子部件
    Private m_nSortOrder As Integer
    Friend WithEvents assemdoc As AssemblyDoc
End Class
