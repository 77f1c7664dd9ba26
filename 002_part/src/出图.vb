Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

''' <summary>
''' Holds one class-level Point, MF, as its only state.
''' </summary>
Partial Public Class 出图
    Dim MF As Point

End Class
