' The test's end of a socat pseudo-terminal pair, playing the controller: it takes the bytes that
' the program sends and answers with packets. The WMI stand-in lists the program's end as an FTDI
' port while it lives.
Friend Class Peer
    Implements IDisposable

    Public ReadOnly PortName As String
    Private ReadOnly socat As Process
    Private ReadOnly line As FileStream
    Private ReadOnly received As New List(Of Byte)

    Public Sub New()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "kt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        PortName = Path.Combine(folder, "ttyUSB0")
        socat = Process.Start("socat", "pty,raw,echo=0,link=" & folder & "/peer pty,raw,echo=0,link=" & PortName)
        WaitFor(Function() File.Exists(PortName) AndAlso File.Exists(folder & "/peer"))
        line = New FileStream(folder & "/peer", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Dim reader As New Threading.Thread(
            Sub()
                Dim buffer(255) As Byte
                Try
                    Do
                        Dim count As Integer = line.Read(buffer, 0, buffer.Length)
                        If count <= 0 Then Return
                        SyncLock received
                            received.AddRange(buffer.Take(count))
                        End SyncLock
                    Loop
                Catch ex As IOException
                End Try
            End Sub) With {.IsBackground = True}
        reader.Start()
        Environment.SetEnvironmentVariable("MSSERIAL_PORTNAME", "FTDIBUS\VID_0403+PID_6001+A1\0000=" & PortName)
    End Sub

    ' The next count bytes that the program sent, waiting for them while the form runs.
    Public Function Take(ByVal count As Integer) As Byte()
        WaitFor(Function() received.Count >= count)
        SyncLock received
            Dim taken As Byte() = received.Take(count).ToArray()
            received.RemoveRange(0, taken.Length)
            Return taken
        End SyncLock
    End Function

    ' Sends U, the command, the data and CR LF.
    Public Sub Send(ByVal command As Byte, ByVal ParamArray data As Byte())
        Dim packet As Byte() = New Byte() {85, command}.Concat(data).Concat({13, 10}).ToArray()
        line.Write(packet, 0, packet.Length)
        line.Flush()
    End Sub

    ' The configuration package's 64 bytes with the given values at their addresses; elsewhere
    ' X 1, Y 1, zeros before the sensor tables and 255 from them on.
    Public Shared Function Config(ByVal ParamArray addressValue As Integer()) As Byte()
        Dim bytes As Byte() = Enumerable.Repeat(CByte(0), 23).Concat(Enumerable.Repeat(CByte(255), 41)).ToArray()
        bytes(5) = 1
        bytes(6) = 1
        For i As Integer = 0 To addressValue.Length - 1 Step 2
            bytes(addressValue(i)) = CByte(addressValue(i + 1))
        Next
        Return bytes
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("MSSERIAL_PORTNAME", Nothing)
        socat.Kill()
        socat.WaitForExit()
        line.Dispose()
    End Sub

End Class
