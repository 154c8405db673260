Imports System.Net
Imports System.Threading

''' <summary>
''' A local HTTP server for the tests: serves named files on 127.0.0.1, optionally slowly, so a
''' job can be cancelled while it downloads.
''' </summary>
Public Class FileServer
    Implements IDisposable

    Private ReadOnly Listener As New HttpListener
    Public ReadOnly Files As New Dictionary(Of String, Byte())
    Public ReadOnly Url As String
    ''' <summary>
    ''' The pause in milliseconds after each 1000-byte chunk. At 0 the whole body is written with no
    ''' waiting.
    ''' </summary>
    Public ChunkDelayMs As Integer = 0

    Public Sub New()
        ' Binding to port 0 makes the OS choose a free loopback port. The port is read back and
        ' the probe is released so that HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Url = "http://127.0.0.1:" & port & "/"
        Listener.Prefixes.Add(Url)
        Listener.Start()
        ' Serving runs on a background thread, so it does not keep the test process alive.
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        While Listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ' GetContext blocks until a request arrives. It throws once Dispose closes the
                ' listener, and that ends the loop.
                ctx = Listener.GetContext()
            Catch
                Return
            End Try
            Dim data As Byte() = Nothing
            Try
                ' The request path without its leading slash is the key into Files, so "/a.bin"
                ' looks up "a.bin".
                If Files.TryGetValue(ctx.Request.Url.AbsolutePath.TrimStart("/"c), data) Then
                    ' The length is set before any bytes are written, and keep-alive is off, so
                    ' each response closes its connection.
                    ctx.Response.KeepAlive = False
                    ctx.Response.ContentLength64 = data.Length
                    ' A 2500-byte file goes out as 1000, 1000 and 500 bytes. Each chunk is
                    ' flushed, so a client sees partial data during a slow download.
                    For i = 0 To data.Length - 1 Step 1000
                        ctx.Response.OutputStream.Write(data, i, Math.Min(1000, data.Length - i))
                        ctx.Response.OutputStream.Flush()
                        If ChunkDelayMs > 0 Then Thread.Sleep(ChunkDelayMs)
                    Next
                Else
                    ' An unknown name gets a 404 with an empty body.
                    ctx.Response.StatusCode = 404
                End If
                ctx.Response.Close()
            Catch
            End Try
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Close()
    End Sub
End Class
