' Declares an empty class that imports the SolidWorks interop namespaces.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst


Public Class 转换当前三种格式
End Class
