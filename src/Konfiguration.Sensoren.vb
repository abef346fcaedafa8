' Turns packages received from the controller into the configuration screen, the threshold box,
' the look-up grid and a live chart, and sends edits back through SendData. Each parser takes a
' package string and reads fixed 1-based character positions with Mid and Asc, where the character
' code is the byte value. SensorNum picks which of the 16 sensors the checkbox and threshold box
' show, while SensorAktiv and Schwellwert hold the values for all 16. Because the parsers read
' SensorNum, it must be set before they run. Loading a file rebuilds packages and passes them
' through the same parsers, and saving writes the bytes back out one per line.
Partial Public Class Konfiguration
    Inherits System.Windows.Forms.Form

    'Update the table "Konfiguration", called when X in Konfiguration window appears
    Public Sub LoadConfigTable(ByVal DataPackage As String)
        Dim i As Integer

        'Total length must be 1 + 34 + 32 + 1 = 68
        If Len(DataPackage) <> 68 Then Exit Sub
        ' Code here runs only after the 68-character check, so a package of any other length
        ' changes no control. Enabling the transfer button here undoes the disable done after each
        ' transfer.
        ButtonÜbertragen.Enabled = True
        'Firmware Version
        FirmwareVer = Asc(Mid(DataPackage, 3, 1))
        FirmwareRev = Asc(Mid(DataPackage, 4, 1))
        'Bus Interface: none, usb, ps2
        RadioButtonNone.Checked = True
        ' None is set first as the default, and only a code of exactly 1 switches the choice. PS2
        ' is assigned after USB, so it is the one set last when both flags are 1.
        If Asc(Mid(DataPackage, 5, 1)) = 1 Then
            RadioButtonUSB.Checked = True
        End If
        If Asc(Mid(DataPackage, 6, 1)) = 1 Then
            RadioButtonPS2.Checked = True
        End If
        'Sensortype: single, matrix
        RadioButtonSingle.Checked = True
        ' Same default-then-override pattern: only a code of 1 selects matrix, and any other code
        ' leaves single.
        If Asc(Mid(DataPackage, 7, 1)) = 1 Then
            RadioButtonMatrix.Checked = True
        End If

        'X,Y Size
        'Anzahl der Sensoren X
        NumericUpDownX.Value = Asc(Mid(DataPackage, 8, 1))
        'Anzahl der Sensoren Y
        NumericUpDownY.Value = Asc(Mid(DataPackage, 9, 1))

        ' The checkbox is enabled again here after a transfer disabled it.
        CheckBoxAktiv.Enabled = True
        'CheckBoxAktiv einstellen
        For i = 0 To 15
            ' Positions 10 to 25 hold one flag per sensor, so sensor i is at position 10 + i. Only
            ' code 1 counts as active.
            If Asc(Mid(DataPackage, 10 + i, 1)) = 1 Then
                SensorAktiv(i) = True
            Else
                SensorAktiv(i) = False
            End If
            ' The checkbox mirrors only the selected sensor, and if SensorNum is outside 0 to 15
            ' it keeps its previous state.
            If SensorNum = i Then CheckBoxAktiv.Checked = SensorAktiv(i)
        Next i
        ' Must run after the loop so the sixteen button colours reflect the flags just read.
        ActiveSensors()


        'IO countup in Tabelle reintragen
        If Asc(Mid(DataPackage, 26, 1)) <> 255 Then SensorX1.Text = CStr(Asc(Mid(DataPackage, 26, 1)) + 1) Else SensorX1.Text = ""
        ' Positions 26 to 41 feed SensorX1 to SensorX16 and positions 42 to 49 feed SensorY1 to
        ' SensorY8. Code 255 marks an unassigned entry and shows as empty, and any other code is
        ' shown plus one, so a byte of 0 shows "1" and 14 shows "15".
        If Asc(Mid(DataPackage, 27, 1)) <> 255 Then SensorX2.Text = CStr(Asc(Mid(DataPackage, 27, 1)) + 1) Else SensorX2.Text = ""
        If Asc(Mid(DataPackage, 28, 1)) <> 255 Then SensorX3.Text = CStr(Asc(Mid(DataPackage, 28, 1)) + 1) Else SensorX3.Text = ""
        If Asc(Mid(DataPackage, 29, 1)) <> 255 Then SensorX4.Text = CStr(Asc(Mid(DataPackage, 29, 1)) + 1) Else SensorX4.Text = ""
        If Asc(Mid(DataPackage, 30, 1)) <> 255 Then SensorX5.Text = CStr(Asc(Mid(DataPackage, 30, 1)) + 1) Else SensorX5.Text = ""
        If Asc(Mid(DataPackage, 31, 1)) <> 255 Then SensorX6.Text = CStr(Asc(Mid(DataPackage, 31, 1)) + 1) Else SensorX6.Text = ""
        If Asc(Mid(DataPackage, 32, 1)) <> 255 Then SensorX7.Text = CStr(Asc(Mid(DataPackage, 32, 1)) + 1) Else SensorX7.Text = ""
        If Asc(Mid(DataPackage, 33, 1)) <> 255 Then SensorX8.Text = CStr(Asc(Mid(DataPackage, 33, 1)) + 1) Else SensorX8.Text = ""
        If Asc(Mid(DataPackage, 34, 1)) <> 255 Then SensorX9.Text = CStr(Asc(Mid(DataPackage, 34, 1)) + 1) Else SensorX9.Text = ""
        If Asc(Mid(DataPackage, 35, 1)) <> 255 Then SensorX10.Text = CStr(Asc(Mid(DataPackage, 35, 1)) + 1) Else SensorX10.Text = ""
        If Asc(Mid(DataPackage, 36, 1)) <> 255 Then SensorX11.Text = CStr(Asc(Mid(DataPackage, 36, 1)) + 1) Else SensorX11.Text = ""
        If Asc(Mid(DataPackage, 37, 1)) <> 255 Then SensorX12.Text = CStr(Asc(Mid(DataPackage, 37, 1)) + 1) Else SensorX12.Text = ""
        If Asc(Mid(DataPackage, 38, 1)) <> 255 Then SensorX13.Text = CStr(Asc(Mid(DataPackage, 38, 1)) + 1) Else SensorX13.Text = ""
        If Asc(Mid(DataPackage, 39, 1)) <> 255 Then SensorX14.Text = CStr(Asc(Mid(DataPackage, 39, 1)) + 1) Else SensorX14.Text = ""
        If Asc(Mid(DataPackage, 40, 1)) <> 255 Then SensorX15.Text = CStr(Asc(Mid(DataPackage, 40, 1)) + 1) Else SensorX15.Text = ""
        If Asc(Mid(DataPackage, 41, 1)) <> 255 Then SensorX16.Text = CStr(Asc(Mid(DataPackage, 41, 1)) + 1) Else SensorX16.Text = ""
        If Asc(Mid(DataPackage, 42, 1)) <> 255 Then SensorY1.Text = CStr(Asc(Mid(DataPackage, 42, 1)) + 1) Else SensorY1.Text = ""
        If Asc(Mid(DataPackage, 43, 1)) <> 255 Then SensorY2.Text = CStr(Asc(Mid(DataPackage, 43, 1)) + 1) Else SensorY2.Text = ""
        If Asc(Mid(DataPackage, 44, 1)) <> 255 Then SensorY3.Text = CStr(Asc(Mid(DataPackage, 44, 1)) + 1) Else SensorY3.Text = ""
        If Asc(Mid(DataPackage, 45, 1)) <> 255 Then SensorY4.Text = CStr(Asc(Mid(DataPackage, 45, 1)) + 1) Else SensorY4.Text = ""
        If Asc(Mid(DataPackage, 46, 1)) <> 255 Then SensorY5.Text = CStr(Asc(Mid(DataPackage, 46, 1)) + 1) Else SensorY5.Text = ""
        If Asc(Mid(DataPackage, 47, 1)) <> 255 Then SensorY6.Text = CStr(Asc(Mid(DataPackage, 47, 1)) + 1) Else SensorY6.Text = ""
        If Asc(Mid(DataPackage, 48, 1)) <> 255 Then SensorY7.Text = CStr(Asc(Mid(DataPackage, 48, 1)) + 1) Else SensorY7.Text = ""
        If Asc(Mid(DataPackage, 49, 1)) <> 255 Then SensorY8.Text = CStr(Asc(Mid(DataPackage, 49, 1)) + 1) Else SensorY8.Text = ""
    End Sub

    'Update the Schwellwert Datagrid Table
    Public Sub LoadSchwellwertTable(ByVal DataPackage As String)
        Dim i As Integer

        'Total length must be 18 + 2 (empty) = 20 Byte
        If Len(DataPackage) <> 20 Then Exit Sub

        'Schwellwert Numericbox enable
        If NumericUpDownSchwellwert.Enabled = False Then NumericUpDownSchwellwert.Enabled = True

        'Tabelle mit Schwellwerte füllen
        For i = 0 To 15
            ' Sensor i's threshold is at position i + 3, so sensor 0 is at 3 and sensor 15 at 18.
            ' The last two of the 20 characters are not read.
            Schwellwert(i) = Asc(Mid(DataPackage, i + 3, 1))
            ' Only the selected sensor's threshold is shown. NumericUpDown.Value throws if the
            ' byte lies outside the control's Minimum to Maximum range.
            If i = SensorNum Then NumericUpDownSchwellwert.Value = Schwellwert(i)
        Next i
    End Sub

    'Update the look-up table
    Public Sub LoadLookUpTableLSB(ByVal DataPackage As String)
        Dim x As Integer, y As Integer
        ' cnt is a running 1-based position into the stripped string, so cell (x, y) reads
        ' position y * X + x + 1.
        Dim cnt As Integer = 0

        'Strip SOH and LLL
        DataPackage = Strings.Right(DataPackage, Len(DataPackage) - 2)
        ' There is no length check here, and the grid is sized by the current X and Y boxes.
        ' LoadConfigTable sets those boxes, so it has to run first for the sizes to match the
        ' data.
        For y = 0 To NumericUpDownY.Value - 1
            For x = 0 To NumericUpDownX.Value - 1
                cnt += 1
                ' For example, with X = 4, cell (1, 2) gets cnt = 2 * 4 + 1 + 1 = 10, and a
                ' character code of 28 is written as "1C".
                DataGridView(x, y).Value = Hex(Asc(Mid(DataPackage, cnt, 1)))
            Next x
        Next y

    End Sub

    'Indicate the active Sensors
    Public Sub ActiveSensors()
        ' Green marks active sensors and coral marks inactive ones.
        Dim Active = Color.LightGreen
        Dim DeActive = Color.LightCoral

        ' Flag i colours Button_Sensor(i + 1) but enables or disables control Sensor(i), because
        ' the buttons are numbered from 1 and the Sensor controls from 0.
        If SensorAktiv(0) = True Then
            Button_Sensor1.BackColor = Active
            Sensor0.Enabled = True
        Else
            Button_Sensor1.BackColor = DeActive
            Sensor0.Enabled = False
        End If

        If SensorAktiv(1) = True Then
            Button_Sensor2.BackColor = Active
            Sensor1.Enabled = True
        Else
            Button_Sensor2.BackColor = DeActive
            Sensor1.Enabled = False
        End If

        If SensorAktiv(2) = True Then
            Button_Sensor3.BackColor = Active
            Sensor2.Enabled = True
        Else
            Button_Sensor3.BackColor = DeActive
            Sensor2.Enabled = False
        End If

        If SensorAktiv(3) = True Then
            Button_Sensor4.BackColor = Active
            Sensor3.Enabled = True
        Else
            Button_Sensor4.BackColor = DeActive
            Sensor3.Enabled = False
        End If

        If SensorAktiv(4) = True Then
            Button_Sensor5.BackColor = Active
            Sensor4.Enabled = True
        Else
            Button_Sensor5.BackColor = DeActive
            Sensor4.Enabled = False
        End If

        If SensorAktiv(5) = True Then
            Button_Sensor6.BackColor = Active
            Sensor5.Enabled = True
        Else
            Button_Sensor6.BackColor = DeActive
            Sensor5.Enabled = False
        End If

        If SensorAktiv(6) = True Then
            Button_Sensor7.BackColor = Active
            Sensor6.Enabled = True
        Else
            Button_Sensor7.BackColor = DeActive
            Sensor6.Enabled = False
        End If

        If SensorAktiv(7) = True Then
            Button_Sensor8.BackColor = Active
            Sensor7.Enabled = True
        Else
            Button_Sensor8.BackColor = DeActive
            Sensor7.Enabled = False
        End If

        If SensorAktiv(8) = True Then
            Button_Sensor9.BackColor = Active
            Sensor8.Enabled = True
        Else
            Button_Sensor9.BackColor = DeActive
            Sensor8.Enabled = False
        End If

        If SensorAktiv(9) = True Then
            Button_Sensor10.BackColor = Active
            Sensor9.Enabled = True
        Else
            Button_Sensor10.BackColor = DeActive
            Sensor9.Enabled = False
        End If

        If SensorAktiv(10) = True Then
            Button_Sensor11.BackColor = Active
            Sensor10.Enabled = True
        Else
            Button_Sensor11.BackColor = DeActive
            Sensor10.Enabled = False
        End If

        If SensorAktiv(11) = True Then
            Button_Sensor12.BackColor = Active
            Sensor11.Enabled = True
        Else
            Button_Sensor12.BackColor = DeActive
            Sensor11.Enabled = False
        End If

        If SensorAktiv(12) = True Then
            Button_Sensor13.BackColor = Active
            Sensor12.Enabled = True
        Else
            Button_Sensor13.BackColor = DeActive
            Sensor12.Enabled = False
        End If

        If SensorAktiv(13) = True Then
            Button_Sensor14.BackColor = Active
            Sensor13.Enabled = True
        Else
            Button_Sensor14.BackColor = DeActive
            Sensor13.Enabled = False
        End If

        If SensorAktiv(14) = True Then
            Button_Sensor15.BackColor = Active
            Sensor14.Enabled = True
        Else
            Button_Sensor15.BackColor = DeActive
            Sensor14.Enabled = False
        End If

        If SensorAktiv(15) = True Then
            Button_Sensor16.BackColor = Active
            Sensor15.Enabled = True
        Else
            Button_Sensor16.BackColor = DeActive
            Sensor15.Enabled = False
        End If

    End Sub

    'Get the toolstrip status
    Public Sub ToolStripMenu_Change()
        ' comOpen is the same flag the transfer button checks before it sends anything.
        If comOpen = True Then
            ToolStripStatusLabel1.Text = SerialPort.PortName & " geöffnet"
        Else
            ToolStripStatusLabel1.Text = "Port nicht geöffnet"
        End If
    End Sub

    'Request the sensor configuration table over the serial port
    Public Sub Request_Sensoreinstellungen()
        'Request the configuration table
        ' The request is command "0" framed by StartPackage and EndPackage.
        WriteDataOverSerialPort(StartPackage & "0" & EndPackage)
    End Sub

    Private Sub ButtonÜbertragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonÜbertragen.Click
        Dim SensorAkt As Integer

        'Get open serial Port else create one and return
        If comOpen = False Then
            ' If no connection can be made, the handler returns before any value is stored or
            ' sent.
            If Try_to_Connect() = False Then Exit Sub
        End If

        'Save sensoreinstellungen
        Schwellwert(SensorNum) = NumericUpDownSchwellwert.Value
        ' The active state is sent as the number 1 or 0.
        If CheckBoxAktiv.Checked = True Then SensorAkt = 1 Else SensorAkt = 0
        ' Command 33 carries three characters: the sensor index, the threshold and the active
        ' flag. The threshold is also stored in Schwellwert before sending.
        SendData(33, _
                 Chr(SensorNum) & Chr(NumericUpDownSchwellwert.Value) & Chr(SensorAkt))
        ' These stay disabled until LoadSchwellwertTable enables the threshold box again and
        ' LoadConfigTable enables the checkbox and button again.
        NumericUpDownSchwellwert.Enabled = False
        CheckBoxAktiv.Enabled = False
        ButtonÜbertragen.Enabled = False
        'Aktive Sensoren
        SensorAktiv(SensorNum) = CheckBoxAktiv.Checked
        ' The local flag is updated after sending, and the buttons are repainted so the change
        ' shows at once.
        ActiveSensors()
    End Sub

    ''' <summary>
    ''' Each of the sixteen sensor handlers sets SensorNum to its button number minus one (0 to 15)
    ''' and then sends command 32 with that index as one character.
    ''' </summary>
    Public Sub Button_Sensor1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor1.Click
        SensorNum = 0
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor2.Click
        SensorNum = 1
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor3.Click
        SensorNum = 2
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor4.Click
        SensorNum = 3
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor5.Click
        SensorNum = 4
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor6.Click
        SensorNum = 5
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor7.Click
        SensorNum = 6
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor8.Click
        SensorNum = 7
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor9.Click
        SensorNum = 8
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor10.Click
        SensorNum = 9
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor11.Click
        SensorNum = 10
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor12.Click
        SensorNum = 11
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor13.Click
        SensorNum = 12
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor14.Click
        SensorNum = 13
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor15.Click
        SensorNum = 14
        SendData(32, Chr(SensorNum))
    End Sub

    Public Sub Button_Sensor16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sensor16.Click
        SensorNum = 15
        SendData(32, Chr(SensorNum))
    End Sub

    'For a single sensor, analyse data and refresh chart
    Public Sub ChartUpdate(ByVal DataPackage As String)
        Dim Max, Min, Value As Double
        Dim Mode As Integer
        Dim i As Double

        'Total length must be 8
        If Len(DataPackage) <> 8 Then Exit Sub

        ' Position 3 overwrites SensorNum, so a chart package also changes which sensor later Load
        ' calls display.
        SensorNum = Asc(Mid(DataPackage, 3, 1))
        'Mode: 0=Normal, 1=Test (constant test wert from FW)

        Max = 10
        ' Max starts at 10, so the axis top is never below 20. Min starts at 4096, the top of the
        ' clamped range.
        Min = 4096
        'Get Value as 16 bit LSB, MSB
        If Mid(DataPackage, 4, 1) <> "" And Mid(DataPackage, 5, 1) <> "" Then
            ' The character at position 4 is taken as the high byte, so codes 1 and 44 give 1 *
            ' 256 + 44 = 300.
            Value = Asc(Mid(DataPackage, 4, 1)) * 256 + Asc(Mid(DataPackage, 5, 1))
        End If
        If Mid(DataPackage, 6, 1) <> "" Then
            Mode = Asc(Mid(DataPackage, 6, 1))
        End If

        'Maximum 4096 values
        If Value > 4096 Then Value = 4096
        ' Two bytes can reach 65535, so the value is clamped to the range 0 to 4096 before it is
        ' plotted.
        If Value < 0 Then Value = 0

        'Shift values upwars and add new value
        For i = 200 To 1 Step -1

            'Chart1 Maximum values
            If Chart.Series(0).Points(i - 1).YValues(0) > Max Then _
                Max = Chart.Series(0).Points(i - 1).YValues(0)

            'Chart2 Maximum values
            If Chart.Series(1).Points(i - 1).YValues(0) > Max Then _
                Max = Chart.Series(1).Points(i - 1).YValues(0)

            'Chart1 Minimum values
            If Chart.Series(0).Points(i - 1).YValues(0) < Min Then _
                Min = Chart.Series(0).Points(i - 1).YValues(0)

            'Shift YValues
            Chart.Series(0).Points(i).YValues(0) = Chart.Series(0).Points(i - 1).YValues(0)
            'Shift XValues
            Chart.Series(0).Points(i).XValue = i

            'Shift YValues
            Chart.Series(1).Points(i).YValues(0) = Chart.Series(1).Points(i - 1).YValues(0)
            'Shift XValues
            Chart.Series(1).Points(i).XValue = i
        Next

        'Add new values
        Chart.Series(0).Points(0).YValues(0) = Value
        ' The loop above walks i from 200 down, so each point is copied up before it is
        ' overwritten, and the value at index 200 is dropped. Each series must already hold at
        ' least 201 points. The newest sample goes to index 0, so the chart scrolls away from x =
        ' 0.
        Chart.Series(0).Points(0).XValue = 0
        Chart.Series(1).Points(0).YValues(0) = Mode
        Chart.Series(1).Points(0).XValue = 0

        'Toggle new Maximum values
        If Value > Max Then Max = Value
        ' Mode on series 1 also counts, so it stays in view. The axis top is then Max rounded up
        ' to a multiple of 20, so 305 gives 320 and the starting 10 gives 20.
        If Mode > Max Then Max = Mode

        'Scale Y Axis
        Chart.ChartAreas(0).AxisY.Maximum = Math.Ceiling(Max / 20) * 20
        Chart.ChartAreas(0).AxisY.Minimum = 0

        ' Control.Update repaints the invalidated chart at once instead of waiting for the next
        ' paint message.
        Chart.Update()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        My.Forms.Info.Show()
    End Sub

    Private Sub LadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadenToolStripMenuItem.Click
        ' Cancelling the dialog leaves every value unchanged.
        If OpenFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The file's bytes are put into packages 16 and 18 as the controller sends them: the
        ' configuration byte of address a at position a + Offset, the scan codes from address 64 on.
        Dim Konfig As String = StartPackage & Chr(16) & StrDup(64, Chr(255)) & EndPackage
        ' Scan codes are appended in the order of the file's lines, not sorted by address.
        Dim Scancodes As String = ""
        For Each Zeile As String In IO.File.ReadAllLines(OpenFileDialog.FileName)
            ' Each line has the form Adresse=Wert, and both parts go through CInt.
            Dim Paar() As String = Split(Zeile, "=")
            Dim Adresse As Integer = CInt(Paar(0))
            ' Configuration bytes overwrite the 255 filler. A configuration address missing from
            ' the file stays 255, which reads as inactive or as a blank I/O entry.
            If Adresse < 64 Then
                Mid(Konfig, Adresse + Offset, 1) = Chr(CInt(Paar(1)))
            Else
                Scancodes = Scancodes & Chr(CInt(Paar(1)))
            End If
        Next
        ' LoadConfigTable ignores Konfig unless its total length is exactly 68.
        LoadConfigTable(Konfig)
        ' This runs after LoadConfigTable, so the grid is sized by the X and Y values just loaded
        ' from the file.
        LoadLookUpTableLSB(StartPackage & Chr(18) & Scancodes & EndPackage)
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        If SaveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' What Übertragen sends, one Adresse=Wert line a byte: the 64 configuration bytes at their
        ' addresses, then the scan codes from address 64 on. An entry that is no number writes no file.
        Dim Daten As String
        ' Both strings are built before the file is opened, so a failure shows its message and the
        ' target file is never created or truncated.
        Try
            Daten = KonfigByteString() & ScancodeByteString()
        Catch ex As Exception
            MsgBox(ex.Message) : Exit Sub
        End Try
        Using Datei As New IO.StreamWriter(SaveFileDialog.FileName)
            For i As Integer = 1 To Len(Daten)
                ' The address is i - 1, so the first byte is written as address 0, and the value
                ' is the character code.
                Datei.WriteLine((i - 1) & "=" & Asc(Mid(Daten, i, 1)))
            Next
        End Using
    End Sub

    'Delegates for Chart update and serial port refresh
    Delegate Sub DelegateMethod(ByVal DataPackage As String)
    ''' <summary>
    ''' Its empty parameter list matches ToolStripMenu_Change and ActiveSensors, while
    ''' DelegateMethod matches the one-string parsers such as ChartUpdate.
    ''' </summary>
    Delegate Sub DelegateMethod2()

End Class
