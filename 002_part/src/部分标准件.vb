' Declares a class holding a single private SolidWorks application reference.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing

Imports TY.Drawing
Imports TY.SolidWorks

Imports Sunny.UI

Public Class 部分标准件
    Private cza As SldWorks
End Class
