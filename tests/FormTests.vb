<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the program does without the controller: start, edit layout, quit with the port closed, info.
Public Class FormTests

    <Fact>
    Public Sub Start_ShowsBothTabsTheLoadedChartAndAClosedPort()
        Dim form As Konfiguration = StartForm()
        Assert.Equal({"Sensoreinstellung", "Tastenbelegung"}, form.TabControl.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
        ' The chart starts with 201 points in each of its first two series; point 200 sits at X
        ' 200 and point 1 reads 0.
        Assert.Equal(201, form.Chart.Series(0).Points.Count)
        Assert.Equal(201, form.Chart.Series(1).Points.Count)
        Assert.Equal(200, form.Chart.Series(0).Points(200).XValue)
        Assert.Equal(0, form.Chart.Series(0).Points(1).YValues(0))
        Assert.Equal("Port nicht geöffnet", form.ToolStripStatusLabel1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub EditLayout_GridAndSensorBoxesFollowModeXAndY()
        Dim form As Konfiguration = StartForm()
        form.TabControl.SelectedTab = form.TabPageBelegung
        ' In matrix mode X sets the grid's columns and Y its rows.
        form.RadioButtonMatrix.Checked = True
        form.NumericUpDownX.Value = 4
        form.NumericUpDownY.Value = 3
        Assert.Equal(4, form.DataGridView.ColumnCount)
        Assert.Equal(3, form.DataGridView.RowCount)
        ' A sensor box is visible for each column and row in use, so X4 and Y1 to Y3 show while X5
        ' and Y4 stay hidden.
        Assert.True(form.SensorX4.Visible And form.SensorY1.Visible And form.SensorY3.Visible)
        Assert.False(form.SensorX5.Visible Or form.SensorY4.Visible)

        ' Switching to single keys forces Y back to 1, which leaves one grid row and hides the
        ' SensorY boxes checked here.
        form.RadioButtonSingle.Checked = True
        Assert.Equal(1, form.NumericUpDownY.Value)
        Assert.Equal(1, form.DataGridView.RowCount)
        Assert.False(form.SensorY1.Visible Or form.SensorY2.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub EditLayout_MoreThan16InputsAreRefusedAndStepBack()
        Dim form As Konfiguration = StartForm()
        form.RadioButtonMatrix.Checked = True
        ' 12 columns plus 4 rows use exactly the 16 inputs, so both values are still accepted.
        form.NumericUpDownX.Value = 12
        form.NumericUpDownY.Value = 4
        ' Y 5 would need 17 inputs, so the message appears and Y steps back to 4, leaving the grid
        ' at 4 rows.
        Assert.Equal("Sie haben nur 16 Eingänge zur Verfügung", MessageOf(Sub() form.NumericUpDownY.Value = 5))
        Assert.Equal(4, form.NumericUpDownY.Value)
        Assert.Equal(4, form.DataGridView.RowCount)
        ' X 13 would need 17 inputs and X 16 would need 20 with Y at 4; both are refused and X
        ' stays 12.
        Assert.Equal("Sie haben nur 16 Eingänge zur Verfügung", MessageOf(Sub() form.NumericUpDownX.Value = 13))
        Assert.Equal(12, form.NumericUpDownX.Value)
        Assert.Equal(12, form.DataGridView.ColumnCount)
        Assert.Equal("Sie haben nur 16 Eingänge zur Verfügung", MessageOf(Sub() form.NumericUpDownX.Value = 16))
        Assert.Equal(12, form.NumericUpDownX.Value)
        ' Single keys may use all 16 inputs.
        form.RadioButtonSingle.Checked = True
        ' In single mode only X counts, so 16 columns pass; MessageOf returns Nothing because no
        ' box opens.
        Assert.Null(MessageOf(Sub() form.NumericUpDownX.Value = 16))
        Assert.Equal(16, form.DataGridView.ColumnCount)
        form.Close()
    End Sub

    <Fact>
    Public Sub Quit_ClosesTheWindow()
        Dim form As Konfiguration = StartForm()
        ' With no port open, Beenden alone disposes the form.
        form.BeendenToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Info_ShowsTitleAndVersion()
        Dim form As Konfiguration = StartForm()
        form.InfoToolStripMenuItem.PerformClick()
        ' Single fails unless exactly one Info window is open after the click.
        Dim info As Info = Application.OpenForms.OfType(Of Info)().Single()
        ' My.Application.Info describes the program that runs; in a test that is the test runner.
        Dim program As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        Assert.Equal(program.GetCustomAttributes(GetType(Reflection.AssemblyTitleAttribute), False).Cast(Of Reflection.AssemblyTitleAttribute).Single().Title, info.LabelTitel.Text)
        Assert.Equal("Version " & program.GetName().Version.ToString(), info.LabelVersion.Text)
        ' OK closes the Info window and disposes it.
        info.ButtonOK.PerformClick()
        Assert.True(info.IsDisposed)
        form.Close()
    End Sub

End Class
