' Holds Graphics helpers: a Rectangle factory and an extension that sets anti-aliasing, bicubic
' interpolation and high-quality pixel offset on a Graphics.
Imports System.Drawing.Drawing2D

''' <summary>
''' 绘图辅助方法
''' </summary>
Module DrawHelper
    Public Function GetRectangle(x As Integer, y As Integer, w As Integer, h As Integer) As Rectangle
        Return New Rectangle(x, y, w, h)
    End Function

    ''' <summary>
    ''' 设置高质量绘制（抗锯齿、高质量插值）
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub SetHighQuality(g As Graphics)
        ' These settings affect only drawing done on this Graphics after the call.
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.InterpolationMode = InterpolationMode.HighQualityBicubic
        g.PixelOffsetMode = PixelOffsetMode.HighQuality
    End Sub
End Module
