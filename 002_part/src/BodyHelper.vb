Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes
Imports System.Net.Mail
Imports System.IO


''' <summary> Class to help working with Stream class that wrapps IStream body </summary>
Public Class BodyHelper
    ''' <summary> Create IStream from global memory block </summary>
    <DllImport("ole32")>
    Private Shared Function CreateStreamOnHGlobal(ByVal hGlobal As IntPtr, ByVal fDeleteOnRelease As Boolean, ByRef ppstm As IStream) As Long
    End Function
End Class
