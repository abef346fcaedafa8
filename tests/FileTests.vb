' Datei -> Speichern and Laden, with the file dialogs answered by the test.
Public Class FileTests

    ''' <summary>
    ''' Builds each packet as text, one character per byte: "U", the command, the data, then CR LF.
    ''' LoadConfigTable and LoadLookUpTableLSB then get input in the shape that arrives over the
    ''' serial line.
    ''' </summary>
    Private Shared Function Package(ByVal command As Integer, ByVal data As Byte()) As String
        Return "U" & Chr(command) & String.Concat(data.Select(Function(b) Chr(b))) & vbCrLf
    End Function

    ' USB, matrix, X 2, Y 2, sensors 0 and 3 active, SensorX1-2 on inputs 1 and 0, SensorY1 on 2;
    ' the grid holds 1C, 5, 2A and FF.
    Private Shared Function Arranged() As Konfiguration
        Dim form As Konfiguration = StartForm()
        form.TabControl.SelectedTab = form.TabPageBelegung
        ' The arguments are address/value pairs. Addresses 5 and 6 give X and Y 2. Addresses 7 and
        ' 10 mark sensors 0 and 3 active, since sensor n's flag sits at 7 + n. Addresses 23 and 24
        ' hold the inputs of SensorX1 and SensorX2, and 39 holds SensorY1's input.
        form.LoadConfigTable(Package(16, Peer.Config(2, 1, 4, 1, 5, 2, 6, 2, 7, 1, 10, 1, 23, 1, 24, 0, 39, 2)))
        form.LoadLookUpTableLSB(Package(18, {&H1C, &H5, &H2A, &HFF}))
        Return form
    End Function

    ' A path for a file that does not exist yet.
    Private Shared Function NewIniFile() As String
        ' A fresh GUID name gives each test its own file, and nothing creates it here, so a test
        ' can check afterwards whether saving wrote it.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
    End Function

    <Fact>
    Public Sub Save_WritesTheAssignmentAsAddressValueLines()
        Dim form As Konfiguration = Arranged()
        Dim file As String = NewIniFile()
        ' Saving writes 128 "address=value" lines in decimal: the 64 configuration addresses
        ' first, then the grid from address 64.
        AnswerFileDialog(form.SaveFileDialog, file, Sub() form.SpeichernToolStripMenuItem.PerformClick())
        Dim lines As String() = IO.File.ReadAllLines(file)
        Assert.Equal(128, lines.Length)
        Assert.Equal({"0=0", "1=0", "2=1", "3=0", "4=1", "5=2", "6=2", "7=1", "8=0", "10=1"}, lines.Take(11).Where(Function(line) line <> "9=0"))
        ' Sensor input addresses that were never set keep 255, for example 25 and 40, while 24
        ' holds input 0.
        Assert.Equal({"23=1", "24=0", "25=255", "39=2", "40=255", "63=255"}, {lines(23), lines(24), lines(25), lines(39), lines(40), lines(63)})
        ' Grid cells are written row by row in decimal: 1C becomes 28, 2A becomes 42, FF becomes
        ' 255, and cells past the four loaded ones are 0.
        Assert.Equal({"64=28", "65=5", "66=42", "67=255", "68=0", "127=0"}, {lines(64), lines(65), lines(66), lines(67), lines(68), lines(127)})
        form.Close()
    End Sub

    <Fact>
    Public Sub Save_AnEntryThatIsNoNumberIsShownAndNoFileIsWritten()
        Dim form As Konfiguration = Arranged()
        form.DataGridView(0, 0).Value = "ZZ"
        Dim file As String = NewIniFile()
        ' The invalid cell stops the save before the file exists, and the answered message box's
        ' text names the entry.
        Assert.Contains("ZZ", MessageOf(Sub() AnswerFileDialog(form.SaveFileDialog, file, Sub() form.SpeichernToolStripMenuItem.PerformClick())))
        Assert.False(IO.File.Exists(file))
        form.Close()
    End Sub

    <Fact>
    Public Sub Load_PutsASavedAssignmentBack()
        Dim form As Konfiguration = Arranged()
        Dim file As String = NewIniFile()
        AnswerFileDialog(form.SaveFileDialog, file, Sub() form.SpeichernToolStripMenuItem.PerformClick())
        ' Everything the file holds is overwritten here: the default configuration, mode None, X
        ' 3, two sensor boxes and a grid cell. The load must then restore each one.
        form.LoadConfigTable(Package(16, Peer.Config()))
        form.RadioButtonNone.Checked = True
        form.NumericUpDownX.Value = 3
        form.SensorX1.Text = "9"
        form.SensorY1.Text = ""
        form.DataGridView(0, 0).Value = "7"

        AnswerFileDialog(form.OpenFileDialog, file, Sub() form.LadenToolStripMenuItem.PerformClick())
        Assert.True(form.RadioButtonUSB.Checked And form.RadioButtonMatrix.Checked)
        Assert.Equal({2D, 2D}, {form.NumericUpDownX.Value, form.NumericUpDownY.Value})
        ' Inputs are shown one higher than stored: input 1 at address 23 reads "2", input 0 reads
        ' "1", and SensorY1's input 2 reads "3".
        Assert.Equal({"2", "1", "3", ""}, {form.SensorX1.Text, form.SensorX2.Text, form.SensorY1.Text, form.SensorY2.Text})
        ' Active sensors 0 and 3 colour Button_Sensor1 and Button_Sensor4 green, while inactive
        ' sensor 1 leaves Button_Sensor2 coral.
        Assert.Equal({Color.LightGreen, Color.LightCoral, Color.LightGreen},
                     {form.Button_Sensor1.BackColor, form.Button_Sensor2.BackColor, form.Button_Sensor4.BackColor})
        ' Cells are read row by row: i Mod 2 is the column and i \ 2 the row, so i = 2 is column 0
        ' of row 1, which holds "2A".
        Assert.Equal({"1C", "5", "2A", "FF"}, Enumerable.Range(0, 4).Select(Function(i) CStr(form.DataGridView(i Mod 2, i \ 2).Value)))
        form.Close()
    End Sub

    <Fact>
    Public Sub Load_CancelledLeavesTheForm()
        Dim form As Konfiguration = Arranged()
        form.SensorX1.Text = "9"
        ' With Nothing as the file name, AnswerFileDialog clicks Cancel, so neither the sensor box
        ' nor the grid may change.
        AnswerFileDialog(form.OpenFileDialog, Nothing, Sub() form.LadenToolStripMenuItem.PerformClick())
        Assert.Equal("9", form.SensorX1.Text)
        Assert.Equal("1C", form.DataGridView(0, 0).Value)
        form.Close()
    End Sub

End Class
