Imports SolidWorks.Interop.sldworks

''' <summary>
''' Public state for restoring material colours: an application object, three Double dimensions, two
''' string arrays, and model and component references.
''' </summary>
Partial Public Class 恢复材料颜色
    Public swApp As Object

    Public Dimension1, Dimension2, Dimension3 As Double

    Public ColorNames, RGB_Color As String()

    Public ModelDoc As ModelDoc2

    Public htPart As ModelDoc2

    Public htcomponent As Component2

End Class
