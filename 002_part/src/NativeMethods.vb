Friend Class NativeMethods
    Public Const WindowsFlagsMask As Integer = 32

    ''' <summary>
    ''' The rectangle is in screen coordinates; the cursor stays confined to it until another
    ''' ClipCursor call changes the limit.
    ''' </summary>
    Public Declare Function ClipCursor Lib "user32.dll" (ByRef trk As NativeRect) As Boolean

    Public Declare Function GetDesktopWindow Lib "user32.dll" () As IntPtr

    ''' <summary>
    ''' Each device context obtained here must go back through ReleaseDeviceContext with the same
    ''' window handle, or it leaks.
    ''' </summary>
    Public Declare Function GetDeviceContext Lib "user32.dll" Alias "GetDC" (ByVal hWnd As IntPtr) As IntPtr

    Public Declare Function ReleaseDeviceContext Lib "user32.dll" Alias "ReleaseDC" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer

    Public Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal xDest As Integer, ByVal yDest As Integer, ByVal width As Integer, ByVal height As Integer, ByVal hdcSrc As IntPtr, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal rop As RasterOperation) As Boolean

    Public Declare Auto Function LoadLibrary Lib "kernel32.dll" (ByVal fileName As String) As IntPtr

    Public Enum RasterOperation As Integer
        Blackness = 13369376
        NotSrcErase = 15597702
        NotSrcCopy = 8913094
        SrcErase = 6684742
        DstInvert = 4457256
        Pattern = 3342344
        NotSrcInvert = 1114278
        SrcCopy = 12583114
        SrcPaint = 12255782
        PatPaint = 15728673
        SrcAnd = 16452105
        SrcInvert = 5898313
        SrcNotAnd = 5570569
        CaptureBlt = 66
        Whiteness = 16711778
    End Enum

    ''' <summary>
    ''' Field order must match the Win32 RECT layout of four 32-bit integers.
    ''' </summary>
    Public Structure NativeRect
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure
End Class
