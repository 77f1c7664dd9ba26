' Declares native entry points: GetActiveObject from oleaut32 looks up a running COM object by
' class ID and returns an HRESULT, CreateBindCtx from ole32 makes a bind context, and ShowWindow
' from user32 sets a window's show state.
Imports SolidWorks.Interop.sldworks
Imports SolidWorks.Interop.swconst

Public Class PStandAlone
    Private Declare Function GetActiveObject Lib "oleaut32.dll" (ByRef rclsid As System.Guid, ByVal pvReserved As IntPtr, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)> ByRef punk As Object) As Integer
    Private Declare Function CreateBindCtx Lib "ole32.dll" (ByVal reserved As Integer, <System.Runtime.InteropServices.Out()> ByRef ppbc As Runtime.InteropServices.ComTypes.IBindCtx) As Integer
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Function ShowWindow(ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean
    End Function
End Class
