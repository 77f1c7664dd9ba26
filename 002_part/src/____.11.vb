''' <summary>
''' Every field is Public and per instance, so each object holds its own document and component.
''' </summary>
Public Class 删除颜色


    Public swApp As Object
    Public ValueOne, ValueTwo, ValueThree As Double
    Public ColorNames() As String
    Public RGB_Color() As String
    Public ModelDoc As SolidWorks.Interop.sldworks.ModelDoc2
    Public htPart As SolidWorks.Interop.sldworks.ModelDoc2
    Public htcomponent As SolidWorks.Interop.sldworks.Component2
End Class
