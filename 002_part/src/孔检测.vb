Imports DSTools.Core.SolidWorks.PropertyManagerPage
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

''' <summary>
''' Holds the state of the hole check form, whose designer half supplies text boxes for a diameter
''' range and a distance, and a grid with diameter, count, display and isolate columns. Its fields
''' keep the SolidWorks model, an assembly flag and assembly, hole faces, callouts and dictionaries
''' keyed by diameter text and by face.
''' </summary>
Public Class 孔检测
    Inherits Form

    Dim holeDiamCount As Integer

    Dim myMathUtility As MathUtility

    Dim holeDiameter As Double

    Dim swConst As Object

    'Dictionary to temporarily store the holes with specific diameter
    Dim alikeHoleAmount As Dictionary(Of String, Integer)

    Dim swModelDoc As ModelDoc2

    Dim swModelDocExt As Object

    Dim swcallout() As Callout

    Dim swHoleDiamCallout As HoleDiamCalloutHandler

    Dim show_arr(,) As Boolean

    Dim iso_arr(,) As Boolean

    'For User specifies the min diameter the program will show
    Dim minDiameter As Integer

    'For User specifies the max diameter the program will show
    Dim maxDiameter As Integer

    'Specifies the maximum distance that the holes with the same diameter can locate
    Dim validDistance As Integer

    Dim faceHole() As Face2

    Dim bIsAssembly As Boolean

    Dim swAssembly As AssemblyDoc

    Dim bIsolate As Boolean

    '记录所有孔位置
    Dim all_Face_Position As Dictionary(Of Face2, String)

    Dim face_Position As Dictionary(Of Face2, String)

End Class
