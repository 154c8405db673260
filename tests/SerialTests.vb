Imports System.Threading
Imports ZylSoft.Serial

Public Class SerialTests
    ' A linked pseudo-terminal pair from socat: the port opens one end, the test plays the device on the other.
    <Fact>
    Public Sub PtyPortSendsAndRaisesReceived()
        ' Including the process id keeps the folder apart from other test runs.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "serialtest" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(dir)
        Dim a As String = Path.Combine(dir, "a"), b As String = Path.Combine(dir, "b")
        ' Raw mode with echo off passes bytes between the two links unchanged and does not send
        ' them back.
        Dim socat As Process = Process.Start(New ProcessStartInfo("socat", "PTY,link=" & a & ",raw,echo=0 PTY,link=" & b & ",raw,echo=0") With {.UseShellExecute = False})
        Try
            ' Waits up to 50 × 100 ms = 5 s for socat to create both links.
            For i As Integer = 1 To 50
                If File.Exists(a) AndAlso File.Exists(b) Then Exit For
                Thread.Sleep(100)
            Next
            Dim got As New List(Of Byte), arrived As New ManualResetEvent(False)
            ' A buffer size of 1 keeps each FileStream from holding bytes back; one stream on b
            ' reads and the other writes.
            Using sp As New SerialPort(), peer As New FileStream(b, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
                  peerOut As New FileStream(b, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
                AddHandler sp.Received, Sub(s, e)
                                            ' The handler and the test thread share got, so both
                                            ' lock it; the event is set once byte 10 has arrived.
                                            SyncLock got
                                                got.AddRange(e.Buffer)
                                                If got.Contains(10) Then arrived.Set()
                                            End SyncLock
                                        End Sub
                sp.Port = a
                sp.Open()
                Assert.True(sp.IsConnected)

                sp.SendAsciiString("VER")
                Dim buf(15) As Byte, n As Integer
                ' Read may return fewer bytes than requested, so it loops until exactly three have
                ' come in.
                Do While n < 3
                    n += peer.Read(buf, n, 3 - n)
                Loop
                Assert.Equal("VER", SerialPort.AsciiByteArrayToString(buf.Take(n).ToArray()))

                Dim line As Byte() = {49, 44, 50, 13, 10}
                peerOut.Write(line, 0, line.Length)
                peerOut.Flush()
                Assert.True(arrived.WaitOne(5000))
                SyncLock got
                    ' All five bytes must arrive in order, with nothing extra.
                    Assert.Equal(line, got.ToArray())
                End SyncLock
                sp.Close()
                Assert.False(sp.IsConnected)
            End Using
        Finally
            ' socat is killed and waited for before its link folder is deleted.
            socat.Kill()
            socat.WaitForExit()
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
