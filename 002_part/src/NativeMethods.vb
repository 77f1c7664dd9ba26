' Wraps user32 GetDC and ReleaseDC under longer names. Each device context obtained through
' GetDeviceContext should be passed back through ReleaseDeviceContext with the same window handle.
Partial Friend Class NativeMethods
    Public Const WindowsFlagsMask As Integer = 32

    Public Declare Function GetDeviceContext Lib "user32.dll" Alias "GetDC" (ByVal hWnd As IntPtr) As IntPtr

    Public Declare Function ReleaseDeviceContext Lib "user32.dll" Alias "ReleaseDC" (ByVal hWnd As IntPtr, ByVal hDC As IntPtr) As Integer
End Class
