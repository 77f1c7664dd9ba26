' Covers the primary screen with a borderless topmost form that shows a snapshot of that screen,
' then crops a chosen rectangle of the snapshot into a new bitmap. The constructor creates the
' color table and runs Init, which takes the snapshot and creates the hot-point dictionary and pen
' track list; it then picks the cross and size-all cursors. GetSaveImage reads _selectRectangle
' against the untouched SaveAsImage copy and paints the current annotation, if there is one, over
' the crop.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Partial Public Class CaptureImageTool
    Inherits Form

#Region "私有字段"
    Private Shared ReadOnly _font As Font
    Private Shared _solidBrush As SolidBrush
    ''' <summary>
    ''' 容器
    ''' </summary>
    Private Shadows BackgroundImage As Image
    ''' <summary>
    ''' 复制容器
    ''' </summary>
    Private SaveAsImage As Image
    Private _colorTable As CaptureImageToolColorTable
    Private _rectCursor As Cursor
    Private _dragCursor As Cursor
    Private _mouseDownPoint As Point
    Private _moveStartPoint As Point
    Private _mouseDown As Boolean
    ''' <summary>
    ''' 获取最终选择范围
    ''' </summary>
    Private _selectRectangle As Rectangle
    ''' <summary>
    ''' 获取拉伸后的Rectangle
    ''' </summary>
    Private _controlRectangle As Rectangle
    Private _isResizing As Boolean
    Private _resizingHotPoint As ItemState
    ''' <summary>
    ''' 控制点集合
    ''' </summary>
    Private _hotPointRectDictionary As Dictionary(Of ItemState, Rectangle)
    ''' <summary>
    ''' 正在绘制的图形
    ''' </summary>
    Private _drawObject As AnnotationState
    ''' <summary>
    ''' 画笔轨迹列表
    ''' </summary>
    Private _penTrackList As List(Of Point)
    ''' <summary>
    ''' 是否保存至剪切板
    ''' </summary>
    Private _isSavaToClipboard As Boolean
#End Region

#Region "构造方法"
    ''' <summary>
    ''' 实例化一个新的对象
    ''' </summary>
    Public Sub New()
        _colorTable = New CaptureImageToolColorTable()
        ' Init creates SaveAsImage, the hot-point dictionary and the pen track list, so nothing
        ' that uses them may run before it.
        Init()
        _rectCursor = Cursors.Cross
        _dragCursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' 初始化：窗体无边框置顶覆盖主屏幕，截取屏幕作为背景
    ''' </summary>
    Private Sub Init()
        Dim screenBounds As Rectangle = Screen.PrimaryScreen.Bounds
        FormBorderStyle = FormBorderStyle.None
        ' A manual start position keeps the form where Bounds puts it; otherwise Windows may move
        ' it by its default placement rule and leave part of the screen uncovered.
        StartPosition = FormStartPosition.Manual
        Bounds = screenBounds
        TopMost = True
        SaveAsImage = New Bitmap(screenBounds.Width, screenBounds.Height)
        Using g As Graphics = Graphics.FromImage(SaveAsImage)
            ' Copies the screen area that starts at the screen's top-left into the bitmap at
            ' (0,0), so bitmap pixels line up with form coordinates; a 1920x1080 screen gives a
            ' 1920x1080 snapshot.
            g.CopyFromScreen(screenBounds.Location, Point.Empty, screenBounds.Size)
        End Using
        ' A second bitmap is shown as the background, which leaves SaveAsImage as the source for
        ' cropping; the shadowing field hides Form.BackgroundImage, so the next line sets the base
        ' property to actually display it.
        BackgroundImage = New Bitmap(SaveAsImage)
        MyBase.BackgroundImage = BackgroundImage
        _hotPointRectDictionary = New Dictionary(Of ItemState, Rectangle)()
        _penTrackList = New List(Of Point)()
    End Sub

#End Region


#Region "保存图片"
    ''' <summary>
    ''' 保存图片
    ''' </summary>
    ''' <returns></returns>
    Private Function GetSaveImage() As Image
        Dim x, y, w, h As Integer
        x = _selectRectangle.X
        y = _selectRectangle.Y
        w = _selectRectangle.Width
        h = _selectRectangle.Height

        Dim path As GraphicsPath = New GraphicsPath()

        path.AddRectangle(DrawHelper.GetRectangle(x, y, w, h))
        path.AddEllipse(_selectRectangle)
        path.Dispose()
        ' The crop is exactly the selection size; a zero width or height makes the Bitmap
        ' constructor throw.
        Dim bmp As Bitmap = New Bitmap(w, h)
        Dim g As Graphics
        g = Graphics.FromImage(bmp)
        Using g
            g.SetHighQuality()
            ' Copies _selectRectangle from the snapshot to the bitmap origin; for example, a
            ' selection at (100,50) sized 200x80 fills the whole 200x80 bitmap.
            g.DrawImage(SaveAsImage, New Rectangle(0, 0, w, h), _selectRectangle, GraphicsUnit.Pixel)
            If _drawObject IsNot Nothing Then
                ' The annotation is drawn with no translation applied to this Graphics.
                _drawObject.Draw(g)
            End If
        End Using

        ' The caller owns the returned bitmap and must dispose it.
        Return bmp
    End Function

#End Region

End Class

#Region "定义绘制工具"

''' <summary>
''' 绘制工具
''' </summary>
Public Enum DrawStyle
    ''' <summary>
    '''无
    ''' </summary>
    None = 0
    ''' <summary>
    ''' 矩形
    ''' </summary>
    Rectangle = 1
    ''' <summary>
    ''' 圆形
    ''' </summary>
    Ellipse = 2
    ''' <summary>
    ''' 箭头
    ''' </summary>
    Arrow = 3
    ''' <summary>
    ''' 文本
    ''' </summary>
    Text = 4
    ''' <summary>
    ''' 直线
    ''' </summary>
    Line = 5
End Enum

#End Region
