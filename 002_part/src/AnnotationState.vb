' Holds one shape being drawn and paints it. Draw turns the two points into a bounding rectangle
' for rectangle and ellipse shapes, draws arrows and lines between the points as given, and places
' text at StartPoint; any other Style draws nothing.
Imports System.Drawing.Drawing2D

''' <summary>
''' 正在绘制的图形：样式、起点、终点、颜色与文本
''' </summary>
Public Class AnnotationState
    Public Style As DrawStyle
    Public StartPoint As Point
    Public EndPoint As Point
    Public Color As Color = Color.Red
    Public Text As String

    ''' <summary>
    ''' 按样式绘制自身
    ''' </summary>
    Public Sub Draw(g As Graphics)
        ' Taking the min and max of each coordinate keeps the rectangle valid whichever way the
        ' drag went: start (50,40) and end (10,20) give X=10, Y=20, width 40, height 20.
        Dim rect As Rectangle = Rectangle.FromLTRB(Math.Min(StartPoint.X, EndPoint.X), Math.Min(StartPoint.Y, EndPoint.Y),
                                                   Math.Max(StartPoint.X, EndPoint.X), Math.Max(StartPoint.Y, EndPoint.Y))
        Using pen As New Pen(Color, 2)
            Select Case Style
                Case DrawStyle.Rectangle
                    g.DrawRectangle(pen, rect)
                Case DrawStyle.Ellipse
                    g.DrawEllipse(pen, rect)
                Case DrawStyle.Arrow
                    pen.CustomEndCap = New AdjustableArrowCap(4, 4)
                    g.DrawLine(pen, StartPoint, EndPoint)
                Case DrawStyle.Line
                    g.DrawLine(pen, StartPoint, EndPoint)
                Case DrawStyle.Text
                    Using brush As New SolidBrush(Color)
                        g.DrawString(Text, SystemFonts.DefaultFont, brush, StartPoint)
                    End Using
            End Select
        End Using
    End Sub
End Class
