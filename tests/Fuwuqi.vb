' Starts the server stand-in (stubs/server) on the port that http_proxy names, for the tests that
' talk to the web services; the program reaches it through that proxy setting.
Public Class Fuwuqi
    Implements IDisposable

    Public jincheng As Process

    Public Sub New()
        Dim daili As String = Environment.GetEnvironmentVariable("http_proxy")
        If daili Is Nothing Then Throw New InvalidOperationException("set http_proxy=http://127.0.0.1:PORT as the README's test command does")
        Dim duankou As Integer = New Uri(daili).Port
        Dim mulu As String = IO.Path.Combine(IO.Path.GetTempPath(), "wa68-fuwuqi-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(mulu)
        Dim qidong As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fuwuqi.exe") & """ " & duankou) With {.WorkingDirectory = mulu, .UseShellExecute = False, .RedirectStandardOutput = True}
        jincheng = Process.Start(qidong)
        ' its log is read and dropped, so that it holds no pipe of the test run
        jincheng.BeginOutputReadLine()
        For i As Integer = 1 To 100
            Try
                Using lianjie As New Net.Sockets.TcpClient("127.0.0.1", duankou)
                    Exit Sub
                End Using
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException("the server stand-in did not start")
    End Sub

    '注册一个会员，经程序自己的 lobdotcn
    Shared Sub zhuce(ByVal ming As String, ByVal mima As String)
        WindowsApplication68.Module1.lobdotcn("http://www.vendor.example/cgrj/denglv/lianjie.asp?user=" & ming & "&password=" & mima & "&mac=x&qqhao=12345")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not jincheng.HasExited Then jincheng.Kill()
    End Sub
End Class
