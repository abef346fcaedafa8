' Stand-in for System.Management (WMI), which is Windows' own; Mono's assembly of that name throws
' NotImplementedException. It answers only the WMI class MSSerial_PortName, with the serial ports
' that the environment variable MSSERIAL_PORTNAME lists as InstanceName=PortName pairs separated
' by ";", for example "FTDIBUS\VID_0403+PID_6001+A1\0000_0=/tmp/kapazitive-tastatur/ttyUSB0".
' Any other class throws ManagementException, as WMI does. Not built on Windows.
Namespace Global.System.Management

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly values As Dictionary(Of String, Object)

        Friend Sub New(ByVal values As Dictionary(Of String, Object))
            Me.values = values
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly queryString As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim className As String = Trim(Mid(queryString, InStr(1, queryString, " FROM ", CompareMethod.Text) + 6))
            If StrComp(className, "MSSerial_PortName", CompareMethod.Text) <> 0 Then
                Throw New ManagementException("Invalid class " & className)
            End If
            Dim found As New List(Of ManagementObject)
            For Each pair As String In Split(Environment.GetEnvironmentVariable("MSSERIAL_PORTNAME") & "", ";")
                Dim cut As Integer = InStrRev(pair, "=")
                If cut = 0 Then Continue For
                found.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                    {"InstanceName", Left(pair, cut - 1)}, {"PortName", Mid(pair, cut + 1)}}))
            Next
            Return found
        End Function
    End Class

End Namespace
