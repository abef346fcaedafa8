' Stand-in for System.IO.Ports.SerialPort. Mono's class cannot open a pseudo-terminal (it fails
' when it sets DTR) and never raises DataReceived. This one works on the device file that PortName
' names, through the C library: line settings are left to the device (socat sets its
' pseudo-terminals raw), the device is locked while open, as a Windows port is opened by one
' program at a time, received bytes wait in a queue, and DataReceived is raised on a worker
' thread, one handler at a time, while bytes wait to be read. Not built on Windows.

Namespace Global.System.IO.Ports

    Public Class SerialPort
        Inherits ComponentModel.Component

        Private Structure PollFd
            Public Fd As Integer
            Public Events As Short
            Public REvents As Short
        End Structure

        Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer) As Integer
        Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
        Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer
        Private Declare Function poll Lib "libc" (ByRef fds As PollFd, ByVal count As UIntPtr, ByVal timeout As Integer) As Integer
        Private Declare Function tcflush Lib "libc" (ByVal fd As Integer, ByVal queue As Integer) As Integer
        Private Declare Function flock Lib "libc" (ByVal fd As Integer, ByVal operation As Integer) As Integer

        Private Const O_RDWR_NOCTTY As Integer = &H102
        Private Const ENOENT As Integer = 2
        Private Const LOCK_EX_NB As Integer = 6

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity
        Public Property DataBits As Integer = 8
        Public Property StopBits As StopBits = StopBits.One
        Public Property Handshake As Handshake
        Public Property RtsEnable As Boolean
        Public Property ReadBufferSize As Integer = 4096
        Public Property ReadTimeout As Integer = Threading.Timeout.Infinite

        Private fd As Integer = -1
        ' Each Open makes a new queue; the threads of an earlier Open end when theirs is replaced.
        Private received As Queue(Of Byte)
        Private changed As Boolean
        Private reader As Threading.Thread

        Public Sub New(ByVal container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return received IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            Dim device As Integer = open(PortName, O_RDWR_NOCTTY)
            If device < 0 Then
                If Runtime.InteropServices.Marshal.GetLastWin32Error() = ENOENT Then Throw New IOException("The port '" & PortName & "' does not exist.")
                Throw New IOException("The port '" & PortName & "' cannot be opened.")
            End If
            If flock(device, LOCK_EX_NB) <> 0 Then
                close(device)
                Throw New UnauthorizedAccessException("Access to the port '" & PortName & "' is denied.")
            End If
            Dim queue As New Queue(Of Byte)
            fd = device
            received = queue
            reader = New Threading.Thread(Sub() Receive(queue, device)) With {.IsBackground = True}
            reader.Start()
            Dim raiser As New Threading.Thread(Sub() RaiseDataReceived(queue)) With {.IsBackground = True}
            raiser.Start()
        End Sub

        Public Sub Close()
            If Not IsOpen Then Return
            Dim queue As Queue(Of Byte) = received
            SyncLock queue
                received = Nothing
                Threading.Monitor.PulseAll(queue)
            End SyncLock
            reader.Join()
            close(fd)
            fd = -1
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Function ReadByte() As Integer
            Dim queue As Queue(Of Byte) = Opened()
            Dim deadline As Date = Now.AddMilliseconds(ReadTimeout)
            SyncLock queue
                While queue.Count = 0
                    If received IsNot queue Then Throw New InvalidOperationException("The port is closed.")
                    Dim left As Integer = If(ReadTimeout = Threading.Timeout.Infinite, Threading.Timeout.Infinite, CInt(Math.Max(0, (deadline - Now).TotalMilliseconds)))
                    If left = 0 Then Throw New TimeoutException("The operation has timed out.")
                    Threading.Monitor.Wait(queue, left)
                End While
                changed = True
                Return queue.Dequeue()
            End SyncLock
        End Function

        Public Sub Write(ByVal buffer As Byte(), ByVal offset As Integer, ByVal count As Integer)
            Opened()
            Dim part(count - 1) As Byte
            Array.Copy(buffer, offset, part, 0, count)
            If write(fd, part, New IntPtr(count)).ToInt32() <> count Then Throw New IOException("Writing to '" & PortName & "' failed.")
        End Sub

        Public Sub DiscardInBuffer()
            Dim queue As Queue(Of Byte) = Opened()
            SyncLock queue
                queue.Clear()
            End SyncLock
        End Sub

        Public Sub DiscardOutBuffer()
            Opened()
            tcflush(fd, 1)
        End Sub

        Private Function Opened() As Queue(Of Byte)
            Dim queue As Queue(Of Byte) = received
            If queue Is Nothing Then Throw New InvalidOperationException("The port is closed.")
            Return queue
        End Function

        ' Moves what the device delivers into the queue until the port is closed.
        Private Sub Receive(ByVal queue As Queue(Of Byte), ByVal device As Integer)
            Dim buffer(255) As Byte
            While received Is queue
                Dim watch As New PollFd With {.Fd = device, .Events = 1}
                If poll(watch, New UIntPtr(1), 100) <= 0 Then Continue While
                Dim count As Integer = read(device, buffer, New IntPtr(buffer.Length)).ToInt32()
                If count <= 0 Then Threading.Thread.Sleep(100) : Continue While
                SyncLock queue
                    For i As Integer = 0 To count - 1
                        queue.Enqueue(buffer(i))
                    Next
                    changed = True
                    Threading.Monitor.PulseAll(queue)
                End SyncLock
            End While
        End Sub

        ' Raises DataReceived while bytes wait; after a handler that read nothing it waits for more.
        Private Sub RaiseDataReceived(ByVal queue As Queue(Of Byte))
            Do
                SyncLock queue
                    While received Is queue AndAlso (queue.Count = 0 OrElse Not changed)
                        Threading.Monitor.Wait(queue)
                    End While
                    If received IsNot queue Then Return
                    changed = False
                End SyncLock
                RaiseEvent DataReceived(Me, Nothing)
            Loop
        End Sub
    End Class

End Namespace
