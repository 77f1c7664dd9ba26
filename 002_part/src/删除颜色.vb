Imports System.Windows.Forms
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst
''' <summary>
''' Keeps all its working state in public fields, so any holder of an instance can read or replace
''' it.
''' </summary>
Partial Public Class 删除颜色
    ''' <summary>
    ''' With no As clause this field is Object, so calls on it bind late.
    ''' </summary>
    Public swApp
    Public _channel1 As Double, _channel2 As Double, _channel3 As Double
    Public ModelDoc As ModelDoc2, htPart As ModelDoc2
    Public htcomponent As Component2
    Public RGB_Color() As String, _colorNames() As String
End Class
