Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The main window's own jobs, without a simulator or a card.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub LoadFillsGridsFromSettingFiles()
        Dim window As MainClass = Program.StartMainWindow()
        ' StartMainWindow's default AnnunOption text enables row 3 on port 2 and has no Row4
        ' section, so row 4 shows as disabled on port 1.
        Assert.Equal(269, window.DataGridViewMain_Annun.Rows.Count)
        Assert.Equal("Irs GPS Annunciator", window.DataGridViewMain_Annun.Rows(3).Cells(2).Value)
        Assert.Equal(448, window.DataGridViewSwitches.Rows.Count)
        Assert.Equal(True, window.DataGridViewMain_Annun.Rows(3).Cells(1).Value)
        Assert.Equal(2, window.DataGridViewMain_Annun.Rows(3).Cells(5).Value)
        Assert.Equal(False, window.DataGridViewMain_Annun.Rows(4).Cells(1).Value)
        Assert.Equal(1, window.DataGridViewMain_Annun.Rows(4).Cells(5).Value)
    End Sub

    <Fact>
    Public Sub SaveThenLoadBringsBackGridSettings()
        Dim window As MainClass = Program.StartMainWindow()
        window.DataGridViewMain_Annun.Rows(10).Cells(1).Value = True
        window.DataGridViewMain_Annun.Rows(10).Cells(5).Value = 4
        window.SaveToolStripMenuItem.PerformClick()
        ' Save writes each row as a section holding Enable as 1 and Port as the card number, with
        ' lines joined by Environment.NewLine.
        Assert.Contains("[Row10]" & Environment.NewLine & "Enable=1" & Environment.NewLine & "Port=4", File.ReadAllText(Path.Combine(Program.Directory, "AnnunOption.ini")))

        window.DataGridViewMain_Annun.Rows(10).Cells(1).Value = False
        window.DataGridViewMain_Annun.Rows(10).Cells(5).Value = 12
        ' Load replaces the edited cells with what Save wrote.
        window.LoadToolStripMenuItem.PerformClick()
        Assert.Equal(True, window.DataGridViewMain_Annun.Rows(10).Cells(1).Value)
        Assert.Equal(4, window.DataGridViewMain_Annun.Rows(10).Cells(5).Value)

        ' A card that is not a number stops the save of its grid and the hand-over, each with a
        ' message.
        window.DataGridViewGauges.Rows(5).Cells(5).Value = "abc"
        ' The message boxes are modal and block PerformClick, so the answering timer must be armed
        ' before the click. Answered counts each click the timer makes, and two are expected.
        Dim answered As Integer = Program.Answered
        Program.AnswerDialog("OK", 2)
        window.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(answered + 2, Program.Answered)
    End Sub

    <Fact>
    Public Sub EnableAndClearMenusChangeTheGrids()
        Dim window As MainClass = Program.StartMainWindow()
        window.EnableAllIOToolStripMenuItem.PerformClick()
        ' Enable all IO sets every grid's enable cell to True and, as row 44 of the segment grid
        ' shows, its port to 1.
        Assert.Equal(True, window.DataGridViewGauges.Rows(24).Cells(1).Value)
        Assert.Equal(1, window.DataGridViewSegmentDisp.Rows(44).Cells(5).Value)

        window.ClearAllToolStripMenuItem.PerformClick()
        ' Clear sets the enable cells to the integer 0, not to False.
        Assert.Equal(0, window.DataGridViewMain_Annun.Rows(268).Cells(1).Value)
        Assert.Equal(0, window.DataGridViewGauges.Rows(24).Cells(1).Value)

        ' Each per-grid menu enables only its own grid: after the annunciator menu the segment
        ' grid stays at 0, and after the segment menu the gauges grid does.
        window.AnnunciatorToolStripMenuItem2.PerformClick()
        Assert.Equal(True, window.DataGridViewMain_Annun.Rows(268).Cells(1).Value)
        Assert.Equal(0, window.DataGridViewSegmentDisp.Rows(44).Cells(1).Value)
        window.SegmentToolStripMenuItem1.PerformClick()
        Assert.Equal(True, window.DataGridViewSegmentDisp.Rows(44).Cells(1).Value)
        Assert.Equal(0, window.DataGridViewGauges.Rows(24).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub TimersMenuStartsAndStopsThePollers()
        Dim window As MainClass = Program.StartMainWindow()
        window.StartAllTimerToolStripMenuItem.PerformClick()
        ' Start and stop switch all three pollers together.
        Assert.True(window.TimerAnnun.Enabled AndAlso window.TimerSegOne.Enabled AndAlso window.TimerGauges.Enabled)
        window.StopAllTimerToolStripMenuItem.PerformClick()
        Assert.False(window.TimerAnnun.Enabled OrElse window.TimerSegOne.Enabled OrElse window.TimerGauges.Enabled)
    End Sub

    <Fact>
    Public Sub MonitorStopSilencesItAndStartBringsItBack()
        Dim window As MainClass = Program.StartMainWindow()
        window.StopToolStripMenuItem3.PerformClick()
        ' dataSending takes the card number and the code line; while the monitor is stopped,
        ' nothing is written.
        window.dataSending(3, "AC1")
        Assert.Equal("", window.TextBoxMonitor.Text)
        window.StartToolStripMenuItem4.PerformClick()
        window.dataSending(3, "AC1")
        ' The line splits AC1 into the code AC and the value 1 and lays them out in fixed-width
        ' columns.
        Assert.Contains("AC        Value: 1       Visualizing Outputs...", window.TextBoxMonitor.Text)
        ' The monitor is cleared once it reaches 100 characters and still shows the newest line.
        For value As Integer = 2 To 5
            window.dataSending(3, "AC" & value)
        Next
        Assert.Contains("AC        Value: 5", window.TextBoxMonitor.Text)
        Assert.DoesNotContain("AC        Value: 1", window.TextBoxMonitor.Text)

        window.MonitorToolStripMenuItem.PerformClick()
        window.SelectAllToolStripMenuItem.PerformClick()
        ' Select all selects the whole monitor text.
        Assert.Equal(window.TextBoxMonitor.Text, window.TextBoxMonitor.SelectedText)
        window.ClearToolStripMenuItem.PerformClick()
        Assert.Equal("", window.TextBoxMonitor.Text)
    End Sub

    <Fact>
    Public Sub SaveLogFileWritesTheMonitorText()
        Dim window As MainClass = Program.StartMainWindow()
        Dim log As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        window.dataSending(5, "ZZ7")
        window.SaveFileDialogSerialMonotor.FileName = log
        ' The save dialog is modal, so its Save button is clicked by a timer armed before the menu
        ' click, and the file name set beforehand is the one accepted.
        Program.AnswerDialog("Save")
        window.SaveLogFileToolStripMenuItem.PerformClick()
        ' The log holds exactly the monitor text, with nothing added.
        Assert.Equal(window.TextBoxMonitor.Text, File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub MiscBoxesKeepStateAndPortForTheNextStart()
        Dim window As MainClass = Program.StartMainWindow()
        ' The port is typed while the box is off; then the box is turned on and the port field is
        ' emptied.
        window.CheckBox_Engine_Starte2.Checked = False
        window.TB_MSC_Port_Engine_Starter_2.Text = "6"
        window.CheckBox_Engine_Starte2.Checked = True
        window.TB_MSC_Port_Engine_Starter_2.Text = ""

        ' The next start still shows 6, so the emptied field was not stored.
        window = Program.StartMainWindow()
        Assert.True(window.CheckBox_Engine_Starte2.Checked)
        Assert.Equal("6", window.TB_MSC_Port_Engine_Starter_2.Text)
        ' The port setting holds the number 6, and the state setting is stored as 0 or 1, as
        ' unchecking shows.
        Assert.Equal(6, My.MySettings.Default.SET_MSC_Engine_Starter_2_Port)
        window.CheckBox_Engine_Starte2.Checked = False
        Assert.Equal(0, My.MySettings.Default.SET_MSC_Engine_Starter_2)
    End Sub

    <Fact>
    Public Sub StationWindowConnectsOnceASimulatorRuns()
        ' With the startup flag at 1, the main window's load shows the station window, and
        ' clearing the default instance makes that window a fresh QuickLoad.
        My.MySettings.Default.FORM_STATION_STARTUP = 1
        My.MyProject.Forms.QuickLoad = Nothing
        Dim window As MainClass = Program.StartMainWindow()
        Dim station As QuickLoad = My.MyProject.Forms.QuickLoad
        Assert.True(station.Visible)
        station.CheckBox_Startup.Checked = False
        ' Unchecking the station's startup box stores 0 at once.
        Assert.Equal(0, My.MySettings.Default.FORM_STATION_STARTUP)
        station.Close()

        window.StationToolStripMenuItem.PerformClick()
        station = My.MyProject.Forms.QuickLoad
        ' Opening the station from the menu hides the main window until the station closes.
        Assert.False(window.Visible)
        station.Btn_Connect.PerformClick()
        ' WaitFor serves here as a 1.5 s pause that keeps pumping messages, so the station's
        ' connect attempts run while no memory file exists and the link stays down.
        Dim secondTick As Date = Now.AddSeconds(1.5)
        Program.WaitFor(Function() Now > secondTick)
        Assert.False(window.SimConnnectState)
        Dim memory As String = Program.StartSimulator()
        ' Once StartSimulator names a memory file, a later attempt succeeds without another click.
        Assert.True(Program.WaitFor(Function() station.ToolStripStatusLabelStatus.Text = "Connected to FSX."))
        Assert.True(window.SimConnnectState AndAlso window.TimerAnnun.Enabled)

        ' Start runs the simulator from its path, connects and then loads the flight.
        window.DisconnectToolStripMenuItem.PerformClick()
        ' /bin/true exits at once, so Start goes on to connect. The path is reset right after the
        ' click so that later tests start with it empty.
        My.MySettings.Default.CoptX_Path = "/bin/true"
        station.BtnStart.PerformClick()
        My.MySettings.Default.CoptX_Path = ""
        ' The wait ends when the eight bytes at &H3110 read &H8BB2C, with zero in the upper four.
        Assert.True(Program.WaitFor(Function() Program.Peek(memory, &H3110) = &H8BB2C))
        Assert.True(window.SimConnnectState)
        station.Close()
        ' Closing the station brings the main window back.
        Assert.True(window.Visible)
    End Sub
End Class
