' Declares an empty class importing the SolidWorks interop and TYDrawing namespaces.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports TYDrawing

Public Class 预览零件
End Class
