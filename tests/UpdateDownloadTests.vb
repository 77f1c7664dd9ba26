' Tests 下载文件 end to end. It writes 4096 seeded random bytes to a fresh temp folder and starts the
' UpdateServer process on a free loopback port. It then routes WebClient through that server as
' the default proxy, so the updates.example URL reaches it.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Class UpdateDownloadTests
    ''' <summary>
    ''' 下载文件 through the stand-in update server (plain http), reached through http_proxy:
    ''' a file the server holds arrives byte for byte; a name it lacks gives False.
    ''' </summary>
    <Fact>
    Public Sub DownloadGetsServedFileAndFailsOnMissingOne()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim bytes(4095) As Byte
        Call New Random(1).NextBytes(bytes)
        File.WriteAllBytes(Path.Combine(folder, "自制工具.dll"), bytes)
        ' Port 0 lets the system pick a free port. The listener is stopped at once so the server
        ' process can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server = Process.Start(New ProcessStartInfo("mono", $"""{Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateServer.exe")}"" ""{folder}"" {port}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading the server's "listening" line makes sure no request is sent before the server
        ' accepts connections.
        server.StandardOutput.ReadLine()
        ' The default proxy is process-wide, so it is saved here and restored in Finally even when
        ' an assertion fails.
        Dim savedProxy = WebRequest.DefaultWebProxy
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        Try
            Dim target = Path.Combine(folder, "got.dll")
            Assert.True(UpDate.TYWL网络.下载文件("http://updates.example/download?filename=自制工具.dll", target))
            Assert.Equal(bytes, File.ReadAllBytes(target))
            Assert.False(UpDate.TYWL网络.下载文件("http://updates.example/download?filename=missing.dll", target))
        Finally
            WebRequest.DefaultWebProxy = savedProxy
            server.Kill()
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
