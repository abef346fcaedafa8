' What the program does on the serial line, with the test playing the controller through a Peer.
Public Class SerialTests

    ''' <summary>
    ''' Reset and Save are the same command 2 packet and differ only in the data byte, 1 or 0. The
    ''' tests expect Reset first after a connect and Save last when the port is closed or the
    ''' program quits.
    ''' </summary>
    Private Shared ReadOnly Reset As Byte() = {85, 2, 1, 13, 10}
    Private Shared ReadOnly Save As Byte() = {85, 2, 0, 13, 10}

    ' Thresholds of sensors 0 to 15: 10, 11, ... 25, with the given one at the given sensor.
    Private Shared Function Thresholds(ByVal sensor As Integer, ByVal value As Byte) As Byte()
        ' Range(10, 16) gives 10 to 25, one distinct value for each sensor 0 to 15, so a test can
        ' tell which sensor's threshold a control shows.
        Dim bytes As Byte() = Enumerable.Range(10, 16).Select(Function(i) CByte(i)).ToArray()
        bytes(sensor) = value
        Return bytes
    End Function

    ' The controller's threshold (17) and configuration (16) replies, waited for until they
    ' enable Übertragen again.
    Private Shared Sub Replied(ByVal peer As Peer, ByVal form As Konfiguration, ByVal thresholds As Byte(), ByVal config As Byte())
        peer.Send(17, thresholds)
        peer.Send(16, config)
        ' WaitFor returns False after ten seconds, so a missing reply fails the assert instead of
        ' hanging the test.
        Assert.True(WaitFor(Function() form.ButtonÜbertragen.Enabled))
    End Sub

    Private Shared Function Connected(ByVal peer As Peer) As Konfiguration
        Dim form As Konfiguration = StartForm()
        form.ÖffnenToolStripMenuItem.PerformClick()
        ' Take waits for these five bytes and removes them, so the next Take in a test starts at
        ' the following packet.
        Assert.Equal(Reset, peer.Take(5))
        Return form
    End Function

    <Fact>
    Public Sub OpenPort_FindsTheFtdiPortAndSendsTheReset()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            Assert.Equal(peer.PortName & " geöffnet", form.ToolStripStatusLabel1.Text)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub OpenPort_WithoutPortOrWithABusyOneShowsTheErrorAndKeepsTheStatus()
        Dim form As Konfiguration = StartForm()
        ' Without a Peer no FTDI port is listed, and the error message names COM3.
        Dim message As String = MessageOf(Sub() form.ÖffnenToolStripMenuItem.PerformClick())
        Assert.Contains("COM3", message)
        Assert.Equal("Port nicht geöffnet", form.ToolStripStatusLabel1.Text)
        form.Close()

        Using peer As New Peer()
            ' Another instance of the program holds the port.
            Dim other As New Konfiguration()
            ' The other instance opens the port first, so this form's attempt fails with an
            ' access-denied message.
            Assert.True(other.Try_to_Connect())
            form = StartForm()
            message = MessageOf(Sub() form.ÖffnenToolStripMenuItem.PerformClick())
            Assert.Contains("denied", message)
            Assert.Equal("Port nicht geöffnet", form.ToolStripStatusLabel1.Text)
            form.Dispose()
            other.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ClosePort_SendsPendingSettingsAndSaveThenCloses()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            ' Sensor 0's threshold 200 and its active flag at address 7 are the settings that
            ' closing must send.
            Replied(peer, form, Thresholds(0, 200), Peer.Config(7, 1))
            form.SchließenToolStripMenuItem.PerformClick()
            ' Closing sends command 33 with sensor 0, threshold 200 and active 1, then Save.
            Assert.Equal(New Byte() {85, 33, 0, 200, 1, 13, 10}, peer.Take(7))
            Assert.Equal(Save, peer.Take(5))
            Assert.False(form.SerialPort.IsOpen)
            Assert.Equal("Port nicht geöffnet", form.ToolStripStatusLabel1.Text)
            form.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SelectSensor_ConnectsSendsTheSensorAndTheRepliesFillTheControls()
        Using peer As New Peer()
            Dim form As Konfiguration = StartForm()
            ' With the port closed, clicking a sensor connects first (Reset) and then sends
            ' command 32 with the sensor index, 2 for Button_Sensor3.
            form.Button_Sensor3.PerformClick()
            Assert.Equal(Reset, peer.Take(5))
            Assert.Equal(New Byte() {85, 32, 2, 13, 10}, peer.Take(5))
            ' The reply sets threshold 77 at sensor 2 and the active flag at address 7 + 2, which
            ' the controls and button colours then show. Sensor 0 stays inactive, so
            ' Button_Sensor1 is coral.
            Replied(peer, form, Thresholds(2, 77), Peer.Config(7 + 2, 1))
            Assert.True(form.NumericUpDownSchwellwert.Enabled And form.CheckBoxAktiv.Enabled)
            Assert.Equal(77, form.NumericUpDownSchwellwert.Value)
            Assert.True(form.CheckBoxAktiv.Checked)
            Assert.Equal(Color.LightGreen, form.Button_Sensor3.BackColor)
            Assert.Equal(Color.LightCoral, form.Button_Sensor1.BackColor)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub LiveSignal_ShiftsTheSeriesAddsTheReadingAndScalesTheAxis()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            ' Each signal packet carries four data bytes. The second and third form a big-endian
            ' reading, &H03E8 = 1000 and &H04D2 = 1234, and the fourth goes to series 1.
            peer.Send(32, 5, &H3, &HE8, 0)
            peer.Send(32, 5, &H4, &HD2, 1)
            Dim signal = form.Chart.Series(0).Points
            ' The newest reading lands at point 0 and the one before it shifts to point 1.
            Assert.True(WaitFor(Function() signal(0).YValues(0) = 1234))
            Assert.Equal(1000, signal(1).YValues(0))
            Assert.Equal(1, form.Chart.Series(1).Points(0).YValues(0))
            ' The Y axis maximum becomes 1240, just above the largest reading of 1234.
            Assert.Equal(1240, form.Chart.ChartAreas(0).AxisY.Maximum)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub PacketsOfTheWrongLength_ChangeNothing()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            ' Each packet is one byte short of the length the other tests use: 63 configuration
            ' bytes, 15 thresholds and 2 signal bytes.
            peer.Send(16, Peer.Config(4, 1, 5, 3).Take(63).ToArray())
            peer.Send(17, Thresholds(0, 99).Take(15).ToArray())
            peer.Send(32, 0, 1)
            peer.Send(32, 0, 0, 50, 0)
            Dim signal = form.Chart.Series(0).Points
            ' The valid 4-byte reading 50 gives something to wait for. Point 1 still at 0 shows
            ' the 2-byte packet added no point, and X still at 1 shows the short configuration was
            ' dropped.
            Assert.True(WaitFor(Function() signal(0).YValues(0) = 50))
            Assert.Equal(0, signal(1).YValues(0))
            Assert.Equal(1, form.NumericUpDownX.Value)
            Assert.False(form.NumericUpDownSchwellwert.Enabled Or form.ButtonÜbertragen.Enabled)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub SensorSettings_SendsThresholdAndActiveAndLocksUntilTheReplies()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            Replied(peer, form, Thresholds(0, 0), Peer.Config(7, 1))
            form.NumericUpDownSchwellwert.Value = 180
            form.CheckBoxAktiv.Checked = False
            form.ButtonÜbertragen.PerformClick()
            ' Übertragen sends command 33 with sensor 0, the new threshold 180 and active 0. It
            ' then locks the three controls until the controller replies.
            Assert.Equal(New Byte() {85, 33, 0, 180, 0, 13, 10}, peer.Take(7))
            Assert.False(form.NumericUpDownSchwellwert.Enabled Or form.CheckBoxAktiv.Enabled Or form.ButtonÜbertragen.Enabled)
            ' Button_Sensor1 turns coral from the unchecked box at once, before any reply arrives.
            Assert.Equal(Color.LightCoral, form.Button_Sensor1.BackColor)
            Replied(peer, form, Thresholds(0, 180), Peer.Config())
            Assert.True(form.NumericUpDownSchwellwert.Enabled And form.CheckBoxAktiv.Enabled)
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ReadAssignment_FillsTheTabFromConfigurationAndScanCodes()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            form.TabControl.SelectedTab = form.TabPageBelegung
            form.ButtonKonfigAuslesen.PerformClick()
            ' Reading the assignment sends command 255 with no data.
            Assert.Equal(New Byte() {85, 255, 13, 10}, peer.Take(4))
            ' PS/2, matrix, X 3, Y 2, sensors 1 and 4 active; SensorX1-3 on inputs 0-2, SensorY1-2 on 5-6.
            peer.Send(16, Peer.Config(0, 1, 1, 0, 2, 0, 3, 1, 4, 1, 5, 3, 6, 2, 8, 1, 11, 1, 23, 0, 24, 1, 25, 2, 39, 5, 40, 6))
            peer.Send(18, &H1C, &H32, &H21, &H5, &HFF, &H0)
            ' The wait targets column 2 of row 1, the sixth scan code, so both packets have been
            ' applied before the checks.
            Assert.True(WaitFor(Function() form.DataGridView.RowCount = 2 AndAlso "0".Equals(form.DataGridView(2, 1).Value)))
            Assert.True(form.RadioButtonPS2.Checked And form.RadioButtonMatrix.Checked)
            Assert.Equal({3D, 2D}, {form.NumericUpDownX.Value, form.NumericUpDownY.Value})
            ' Inputs are shown one higher than stored: addresses 23 to 25 hold 0 to 2 and read "1"
            ' to "3", and 39 and 40 hold 5 and 6 and read "6" and "7". Unused boxes stay empty.
            Assert.Equal({"1", "2", "3", ""}, {form.SensorX1.Text, form.SensorX2.Text, form.SensorX3.Text, form.SensorX4.Text})
            Assert.Equal({"6", "7", ""}, {form.SensorY1.Text, form.SensorY2.Text, form.SensorY3.Text})
            ' The flags at 8 and 11 make sensors 1 and 4 active, so Button_Sensor2 and
            ' Button_Sensor5 turn green.
            Assert.Equal({Color.LightCoral, Color.LightGreen, Color.LightCoral, Color.LightGreen},
                         {form.Button_Sensor1.BackColor, form.Button_Sensor2.BackColor, form.Button_Sensor4.BackColor, form.Button_Sensor5.BackColor})
            ' Scan codes appear row by row over three columns, in hex without a leading zero: &H5
            ' reads "5" and &H0 reads "0".
            Assert.Equal({"1C", "32", "21", "5", "FF", "0"},
                         Enumerable.Range(0, 6).Select(Function(i) CStr(form.DataGridView(i Mod 3, i \ 3).Value)))
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub WriteAssignment_SendsConfigurationAndScanCodesAsBuilt()
        Using peer As New Peer()
            ' No Connected here, so the click must open the port itself, and Reset comes first.
            Dim form As Konfiguration = StartForm()
            form.TabControl.SelectedTab = form.TabPageBelegung
            form.RadioButtonUSB.Checked = True
            form.RadioButtonMatrix.Checked = True
            form.NumericUpDownX.Value = 3
            form.NumericUpDownY.Value = 2
            form.SensorX1.Text = "1"
            form.SensorX3.Text = "5"
            form.SensorY1.Text = "3"
            form.SensorY2.Text = "16"
            ' SensorX3 is hidden again, so its entry is not sent.
            form.NumericUpDownX.Value = 2
            ' Two characters are data alone, three and four carry an index first; an empty cell is 0.
            form.DataGridView(0, 0).Value = "1C"
            form.DataGridView(0, 1).Value = "1A3"
            form.DataGridView(1, 1).Value = "0204"
            form.ButtonKonfigÜbertragen.PerformClick()
            Assert.Equal(Reset, peer.Take(5))
            ' X and Y 2 sit at 5 and 6. SensorX1 "1" becomes input 0 at 23, SensorY1 "3" becomes 2
            ' at 39, and "16" becomes 15 at 40. The empty SensorX2 and the hidden SensorX3 leave
            ' 24 and 25 at 255.
            Dim config As Byte() = Peer.Config(2, 1, 4, 1, 5, 2, 6, 2, 23, 0, 39, 2, 40, 15)
            Assert.Equal(New Byte() {85, 16}.Concat(config).Concat({13, 10}), peer.Take(68))
            ' Cells go row by row, and the empty cell (1,0) gives 0. "1A3" gives &HA3 and "0204"
            ' gives &H04, so only the last two hex digits reach the byte; the remaining 60 bytes
            ' are zero.
            Dim scanCodes As Byte() = New Byte() {&H1C, 0, &HA3, &H4}.Concat(New Byte(59) {}).ToArray()
            Assert.Equal(New Byte() {85, 18}.Concat(scanCodes).Concat({13, 10}), peer.Take(68))
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub WriteAssignment_AnEntryThatIsNoNumberIsShownAndNothingIsSent()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            form.TabControl.SelectedTab = form.TabPageBelegung
            form.SensorX1.Text = "1"
            form.DataGridView(0, 0).Value = "ZZ"
            Assert.Contains("ZZ", MessageOf(Sub() form.ButtonKonfigÜbertragen.PerformClick()))
            form.DataGridView(0, 0).Value = "1001C"
            ' The five-character "1001C" is refused, while "0001C" below passes.
            Assert.NotNull(MessageOf(Sub() form.ButtonKonfigÜbertragen.PerformClick()))
            form.DataGridView(0, 0).Value = "0001C"
            form.SensorX1.Text = "x"
            Assert.NotNull(MessageOf(Sub() form.ButtonKonfigÜbertragen.PerformClick()))
            form.SensorX1.Text = "1"
            form.ButtonKonfigÜbertragen.PerformClick()
            ' The first packet after the three refused clicks is the configuration, which shows
            ' they sent nothing. Take(68) consumes the whole packet, and its first bytes show mode
            ' bytes 0 and X and Y 1.
            Assert.Equal(New Byte() {85, 16, 0, 0, 0, 0, 0, 1, 1}, peer.Take(68).Take(9))
            ' "0001C" becomes &H1C as the first scan code.
            Assert.Equal(New Byte() {85, 18, &H1C}, peer.Take(3))
            form.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub Quit_WithOpenPortSendsSettingsAndSaveThenCloses()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            form.BeendenToolStripMenuItem.PerformClick()
            ' Without any reply, quitting sends sensor 0 with threshold 0 and inactive, then Save,
            ' and disposes the form.
            Assert.Equal(New Byte() {85, 33, 0, 0, 0, 13, 10}, peer.Take(7))
            Assert.Equal(Save, peer.Take(5))
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub RequestSensorSettings_SendsCommand0AndTakesTheReplies()
        Using peer As New Peer()
            Dim form As Konfiguration = Connected(peer)
            form.Request_Sensoreinstellungen()
            ' Request_Sensoreinstellungen sends command 48 with no data. Only a threshold reply
            ' follows, and the box picks up sensor 0's value 42.
            Assert.Equal(New Byte() {85, 48, 13, 10}, peer.Take(4))
            peer.Send(17, Thresholds(0, 42))
            Assert.True(WaitFor(Function() form.NumericUpDownSchwellwert.Value = 42))
            form.Dispose()
        End Using
    End Sub

End Class
