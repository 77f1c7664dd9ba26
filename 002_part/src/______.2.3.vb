''' <summary>
''' Declares the same public fields as 删除颜色, with the same names and types.
''' </summary>
Public Class 恢复材料颜色


    Public swApp As Object
    Public ValueOne, ValueTwo, ValueThree As Double
    Public ColorNames() As String
    Public RGB_Color() As String
    Public ModelDoc As SolidWorks.Interop.sldworks.ModelDoc2
    Public htPart As SolidWorks.Interop.sldworks.ModelDoc2
    Public htcomponent As SolidWorks.Interop.sldworks.Component2
End Class
