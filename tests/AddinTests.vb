Imports System.IO
Imports Microsoft.Win32
Imports 自制工具

Public Class AddinTests
    ''' <summary>
    ''' The host's part: ConnectToSW hands the application on to SwAddin.swapp2; both calls answer True.
    ''' </summary>
    <Fact>
    Public Sub ConnectAndDisconnectThroughTheHostInterface()
        Dim addin As SolidWorks.Interop.swpublished.SwAddin = New SwAddin()
        Dim app As New SolidWorks.Interop.sldworks.SldWorks()
        Assert.True(addin.ConnectToSW(app, 7))
        Assert.Same(app, SwAddin.swapp2)
        Assert.True(addin.DisconnectFromSW())
    End Sub

    ''' <summary>
    ''' Registering through the stand-in regasm creates HKCU\CLSID\{guid}\Programmable; /u removes it.
    ''' </summary>
    <Fact>
    Public Sub RegisterCreatesProgrammableKeyAndUnregisterRemovesIt()
        Const key = "CLSID\{ede70f9c-02da-42e2-a5a9-6e7ee68d71f6}\Programmable"
        RunRegAsm("")
        Using registered = Registry.CurrentUser.OpenSubKey(key)
            Assert.NotNull(registered)
        End Using
        RunRegAsm(" /u")
        Assert.Null(Registry.CurrentUser.OpenSubKey(key))
    End Sub

    Private Shared Sub RunRegAsm(options As String)
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Using regasm = Process.Start(New ProcessStartInfo("mono", $"""{Path.Combine(folder, "RegAsm.exe")}"" ""{Path.Combine(folder, "自制工具.dll")}""{options}") With {.UseShellExecute = False})
            regasm.WaitForExit()
            Assert.Equal(0, regasm.ExitCode)
        End Using
    End Sub
End Class
