#Region "imports"

Imports System.Text
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Management

Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Security.Permissions
#End Region

Partial Public Class Konfiguration
    Inherits System.Windows.Forms.Form

#Region "Serial Port Event"
    ' Der EventHandler SerialPort_DataReceived bekommt alle Daten der Seriellen Schnittstelle
    ' hintereinander. Es sind keine Zeilen, sondern Daten Pakete.
    ' Datenformat "durchgehender Datenstrom": StartPackage + Befehl + Daten + EndPackage
    Private Sub SerialPort_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort.DataReceived

        Dim Result As String
        Dim Data As Byte
        Dim startfound As Boolean
        Dim endfound As Boolean

        ' Data arriving while the port is marked closed is left unread.
        If comOpen = False Then Return

        SerialPort.ReadTimeout = 500

        Try
            'warten bist auf diese Antwort
            startfound = False
            ' Bytes are dropped until the start byte 85 ("U") arrives. Because ReadTimeout is 500
            ' ms, a silent port makes ReadByte throw, and that lands in the Catch below.
            While startfound = False
                Data = SerialPort.ReadByte()
                If Data = 85 Then
                    startfound = True
                Else
                    startfound = False
                End If
            End While

            Result = Chr(Data)
            endfound = False
            'alles einsammeln bis zum Abschluss
            While endfound = False
                Data = SerialPort.ReadByte()
                Result = Result & Chr(Data)
                If Strings.Right(Result, 2) = vbCrLf Then
                    endfound = True
                Else
                    endfound = False
                End If
            End While

            If (String.IsNullOrEmpty(Result) = False And comOpen = True) Then
                If (Strings.Left(Result, 1) = "U") And (Strings.Right(Result, 2) = vbCrLf) Then

                    'Tastentreiber, Baudrate, Sensoren Anzahl
                    If Asc(Mid(Result, 2, 1)) = 32 Then
                        ' This handler runs on a serial port worker thread. Invoke runs the loader
                        ' on the UI thread and waits until it finishes.
                        Invoke(New DelegateMethod(AddressOf ChartUpdate), Result)
                    End If
                    'Sensor Letztesignal Werte
                    If Asc(Mid(Result, 2, 1)) = 18 Then
                        Invoke(New DelegateMethod(AddressOf LoadLookUpTableLSB), Result)
                    End If
                    'Sensor Schwellwerte
                    If Asc(Mid(Result, 2, 1)) = 17 Then
                        Invoke(New DelegateMethod(AddressOf LoadSchwellwertTable), Result)
                    End If
                    'Sensor Konfigurationswerte (Aktiv/Inaktiv)
                    If Asc(Mid(Result, 2, 1)) = 16 Then
                        Invoke(New DelegateMethod(AddressOf LoadConfigTable), Result)
                    End If
                    If Asc(Mid(Result, 2, 1)) = 0 Then
                        Acknowledge = True
                    End If
                End If
            End If
        Catch
            MsgBox("Der Port ist schon geschlosssen")
        End Try
    End Sub

#End Region

#Region "Seriellen Port schreiben"
    Public Sub WriteDataOverSerialPort(ByVal DataPackage As String)
        Dim Data As Byte() = System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetBytes(DataPackage)

        'es gibt einen Bug in mscomm unter XP sowohl unter Vista als auch unter Win7
        'darum mussen die byton seriell geschickt werden
        For i As Integer = 0 To Data.Length - 1
            ' Bytes go out one at a time, with 150 ms after the second byte, 1 ms after each other
            ' byte and 150 ms after the package. A 5-byte package therefore blocks the calling
            ' thread for about 1+150+1+1+1+150 = 304 ms.
            SerialPort.Write(Data, i, 1)
            If i = 1 Then
                Thread.Sleep(150)
            Else
                Thread.Sleep(1)
            End If
        Next
        Thread.Sleep(150)
    End Sub

    ''' <summary>
    ''' Opens the port on demand. If connecting fails, the data is dropped without notice.
    ''' </summary>
    Public Sub SendData(ByVal Type As Integer, ByVal Data As String)

        'Try connect if Port is closed
        If comOpen = False Then If Try_to_Connect() = False Then Exit Sub

        'send it
        WriteDataOverSerialPort(StartPackage & Chr(Type) & Data & EndPackage)
    End Sub
#End Region

#Region "Seriell Port Open"
    ' die Keyboad finden, Serial port configurieren und öffnen
    Public Function Try_to_Connect() As Boolean

        Try

            Dim searcher As New ManagementObjectSearcher( _
                "root\WMI", "SELECT * FROM MSSerial_PortName")

            ' If several FTDIBUS entries exist, the last one wins. If there are none, PortName
            ' keeps its previous value.
            For Each queryObj As ManagementObject In searcher.Get()
                If Strings.Left(queryObj("InstanceName"), 7) = "FTDIBUS" Then
                    SerialPort.PortName = queryObj("PortName")
                End If
            Next

        Catch err As ManagementException
            MessageBox.Show("An error occurred while querying for WMI data: " & err.Message)
        End Try

        'Configure and Open Port
        With SerialPort
            ' These settings must match the controller's UART, or the bytes arrive garbled.
            .BaudRate = 115200                      ' MCU Uart = 115200
            .Parity = Parity.None                   ' MCU Uart = none
            .DataBits = 8                           ' MCU Uart = 8
            .StopBits = StopBits.One                ' MCU Uart = One
            .Handshake = Handshake.None             ' MCU Uart = none
            .RtsEnable = False
        End With

        Try
            ' A missing port (IOException) and one that another program holds
            ' (UnauthorizedAccessException) are handled here; any other exception from Open passes
            ' to the caller.
            SerialPort.Open()
            comOpen = SerialPort.IsOpen
        Catch ex As Exception When TypeOf ex Is IOException Or TypeOf ex Is UnauthorizedAccessException
            comOpen = False
            MsgBox(ex.Message)
        End Try

        ' First Communication with uC
        If comOpen = True Then
            ' Gives the controller one second before the first command is sent.
            Thread.Sleep(1000)
            ' The receive handler sets this to True when a packet with command code 0 arrives.
            Acknowledge = False
            ' Schreibe Reset-Data Befehl an MCU um Baudrate, Sensoren Anzahl und Kontrollerwert zu bekommen
            WriteDataOverSerialPort(StartPackage & Chr(2) & Chr(1) & EndPackage)

            ' update tool strip
            ToolStripMenu_Change()
        End If

        Return comOpen
    End Function
#End Region

#Region "Serial Port close"

    ''' <summary>
    ''' Command 33 sends the shown sensor's pending threshold and active state before the save
    ''' command. This keeps unsent edits from being lost when the settings are stored.
    ''' </summary>
    Public Sub PortsSchließen()
        If comOpen = False Then Exit Sub

        Schwellwert(SensorNum) = NumericUpDownSchwellwert.Value

        Dim SensorActive As Integer
        If CheckBoxAktiv.Checked = True Then
            SensorActive = 1
        Else
            SensorActive = 0
        End If
        ' Each field is built with Chr, so SensorNum, the threshold and the active flag are meant
        ' to stay within 0 to 255, one byte each.
        SendData(33, Chr(SensorNum) & Chr(NumericUpDownSchwellwert.Value) & Chr(SensorActive))
        NumericUpDownSchwellwert.Enabled = False
        CheckBoxAktiv.Enabled = False
        ButtonÜbertragen.Enabled = False
        SensorAktiv(SensorNum) = CheckBoxAktiv.Checked
        ActiveSensors()

        'Sende Save im uC, dann schließen wird MCU resettet und die Daten sind im EEProm
        SendData(2, Chr(0))

        ' Gives the controller time to take the save command before the buffers are cleared.
        Thread.Sleep(500)

        ' Daten löschen
        SerialPort.DiscardInBuffer()
        SerialPort.DiscardOutBuffer()
        SerialPort.Close()
        comOpen = SerialPort.IsOpen

        'update ToolStrip
        ToolStripMenu_Change()
    End Sub
#End Region

    Private Sub Konfiguration_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Update form
        Refresh()
    End Sub

    Private Sub Konfiguration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim x As Double

        ' initialise Chart
        For x = 1 To 200
            ' 2x Null-punkt eintragen damit eine liniewerden kann
            Chart.Series.Item(0).Points(x).YValues(0) = 0
            Chart.Series.Item(0).Points(x).XValue = x

            Chart.Series.Item(1).Points(x).YValues(0) = 0
            Chart.Series.Item(1).Points(x).XValue = x
        Next

        'die Sensoren Konfiguration festgelegt
        NumericUpDownSchwellwert.Value = 0
        DataGridView.ColumnCount = 1
        DataGridView.RowCount = 1
    End Sub

    Private Sub Konfiguration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PortsSchließen()

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' form is closed
        Close()
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        ' This checks the port itself, while PortsSchließen checks comOpen, so both must agree
        ' before anything is sent.
        If SerialPort.IsOpen = False Then Return
        PortsSchließen()

    End Sub

    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click

        If comOpen = True Then
            PortsSchließen()

        End If
        If comOpen = False Then
            If Try_to_Connect() = False Then

                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Command 255 has no data bytes. Replies arrive through SerialPort_DataReceived.
    ''' </summary>
    Private Sub ButtonKonfigAuslesen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonKonfigAuslesen.Click
        'Try connect if Port is closed
        If comOpen = False Then If Try_to_Connect() = False Then Exit Sub

        'send it
        WriteDataOverSerialPort(StartPackage & Chr(255) & EndPackage)

    End Sub


End Class
