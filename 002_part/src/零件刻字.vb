' Holds SolidWorks math utility, point and transform objects plus array and Object values.
Imports SolidWorks.Interop.sldworks

Public Class 零件刻字
    ''' <summary>
    ''' Nothing until sized or assigned.
    ''' </summary>
    Private nPt() As Double
    Private swMathUtil As MathUtility
    Private swMathPt As MathPoint
    Private vPt As Object
    Private swXform As MathTransform
    Private vXform As Object
End Class
