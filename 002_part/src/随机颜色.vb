' Exposes public fields for SolidWorks objects, three Double color values and two String arrays.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
Imports Ookii.Dialogs

Public Class 随机颜色
    Public swApp As Object
    Public htPart As ModelDoc2
    Public htcomponent As Component2
    Public ModelDoc As ModelDoc2
    Public _redValue, _greenValue, _blueValue As Double
    ''' <summary>
    ''' Both arrays are Nothing until assigned.
    ''' </summary>
    Public _colorList(), RGB_Color() As String

End Class
