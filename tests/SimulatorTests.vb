Imports System.IO

''' <summary>
''' Jobs that run against the simulator stand-in, from the FSX menu and the program's timers.
''' </summary>
Public Class SimulatorTests

    <Fact>
    Public Sub ConnectSwitchesOverAndDisconnectUndoesIt()
        Dim window As MainClass = Program.StartMainWindow()
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.False(window.SimConnnectState)
        Assert.False(window.DataGridViewMain_Annun.ReadOnly)
        Assert.False(window.TimerAnnun.Enabled)

        Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.True(window.SimConnnectState)
        Assert.True(window.DataGridViewMain_Annun.ReadOnly AndAlso window.DataGridViewSwitches.ReadOnly)
        Assert.True(window.TimerAnnun.Enabled AndAlso window.TimerGauges.Enabled)
        Assert.True(window.btnSendCtrl.Enabled AndAlso window.DisconnectToolStripMenuItem.Enabled)
        Assert.False(window.ConnectToolStripMenuItem.Enabled)
        Assert.Equal("[ OFF ]", window.DataGridViewSwitches.Rows(6).Cells(3).Value)

        window.DisconnectToolStripMenuItem.PerformClick()
        Assert.False(window.SimConnnectState)
        Assert.False(window.DataGridViewMain_Annun.ReadOnly OrElse window.TimerAnnun.Enabled)
        Assert.False(window.btnSendCtrl.Enabled OrElse window.ButtonPauseDisable.Enabled)
        Assert.True(window.ConnectToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub AnnunciatorLightUpdatesItsRowAndALostLinkStopsPolling()
        Dim window As MainClass = Program.StartMainWindow("[Row3]" & vbLf & "Enable=1" & vbLf & "Port=1")
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H6422, 1)
        Assert.True(Program.WaitFor(Function() "Advisory".Equals(window.DataGridViewMain_Annun.Rows(3).Cells(3).Value)))
        Assert.Equal(Drawing.Color.Orange, window.DataGridViewMain_Annun.Rows(3).Cells(3).Style.BackColor)
        Assert.Contains("I/O Code  AC        Value: 1       Visualizing Outputs...", window.TextBoxMonitor.Text)
        Assert.DoesNotContain("AD        Value", window.TextBoxMonitor.Text)

        File.Delete(memory)
        Assert.True(Program.WaitFor(Function() Not window.SimConnnectState))
        Assert.False(window.TimerAnnun.Enabled)
    End Sub

    <Fact>
    Public Sub SegmentDisplayReachesItsRowAndCard()
        Dim window As MainClass = Program.StartMainWindow()
        window.DataGridViewSegmentDisp.Rows(2).Cells(1).Value = True
        window.DataGridViewSegmentDisp.Rows(2).Cells(5).Value = 3
        window.SaveToolStripMenuItem.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H6C5A, Text.Encoding.ASCII.GetBytes("N4712.3"))
        Assert.True(Program.WaitFor(Function() "N4712.3".Equals(window.DataGridViewSegmentDisp.Rows(2).Cells(3).Value)))
        Assert.Contains("Port: 3         I/O Code  AA        Value: N4712.3       Visualizing Outputs...", window.TextBoxMonitor.Text)
    End Sub

    <Fact>
    Public Sub GaugeNeedleReachesItsRowAndCard()
        Dim window As MainClass = Program.StartMainWindow()
        window.DataGridViewGauges.Rows(8).Cells(1).Value = True
        window.SaveToolStripMenuItem.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H648C, BitConverter.GetBytes(1500.0F))
        Assert.True(Program.WaitFor(Function() "1500".Equals(window.DataGridViewGauges.Rows(8).Cells(3).Value)))
        Assert.Contains("I/O Code  $C        Value: 1500       Visualizing Outputs...", window.TextBoxMonitor.Text)
    End Sub

    <Fact>
    Public Sub MiscellaneousLabelsFollowTheSimulatorAndSendTheirCode()
        Dim window As MainClass = Program.StartMainWindow()
        window.TB_MSC_Port_YawDamper.Text = "4"
        window.LabelYAW_DamperLB.Checked = True
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H6444, 1)
        Program.Poke(memory, &H64FC, 3)
        Assert.True(Program.WaitFor(Function() window.LabelYAW_Damper.Text = "ON"))
        Assert.True(Program.WaitFor(Function() window.LabeEngineStarter_1.Text = "FLT"))
        Assert.Contains("Port: 4         I/O Code  Za        Value: 1", window.TextBoxMonitor.Text)
    End Sub

    <Fact>
    Public Sub PrimaryFlightControlShowsTheThrottle()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H88C, BitConverter.GetBytes(CShort(8192)))
        Assert.True(Program.WaitFor(Function() window.LabelThrottleL.Text = "50"))
        Assert.Equal(88, window.TrackBar1.Value)
    End Sub

    ''' <summary>
    ''' The Control Code Sender: a code as a card's line (Switches grid and &amp;H3110), the same
    ''' code straight to the simulator, and a code while not connected, which is only logged.
    ''' </summary>
    <Fact>
    Public Sub ControlCodeSenderReachesGridAndSimulator()
        Dim window As MainClass = Program.StartMainWindow()
        window.TabControlMain.SelectTab(window.TabPage5)
        window.TextBoxCtrlCode.Text = "GL"
        window.NumericUpDownPram.Value = 1
        window.ButtonCMD_SEND.PerformClick()
        Assert.Null(window.DataGridViewSwitches.Rows(2).Cells(3).Value)
        Assert.Contains("L1       Visualizing inputs...", window.TextBoxMonitor.Text)

        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        window.ButtonCMD_SEND.PerformClick()
        Assert.Equal("[ CENTER ]", window.DataGridViewSwitches.Rows(2).Cells(3).Value)
        Assert.Equal(4295037816, Program.Peek(memory, &H3110))

        window.TextBoxCtrlCode.Text = "GP"
        window.NumericUpDownPram.Value = 2
        window.btnSendCtrl.PerformClick()
        Assert.Equal("[ NAV ]", window.DataGridViewSwitches.Rows(6).Cells(3).Value)
        Assert.Equal("[ NAV ]", window.DataGridViewSwitches.Rows(17).Cells(3).Value)
        Assert.Equal(8590004479, Program.Peek(memory, &H3110))

        window.TextBoxCtrlCode.Text = "<1"
        window.NumericUpDownPram.Value = 0
        window.ButtonCMD_SEND.PerformClick()
        Assert.True(Program.WaitFor(Function() (Program.Peek(memory, &HBB2) And &HFFFF) = 1638))
    End Sub

    <Fact>
    Public Sub RotaryCodesMoveTheirKnob()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        window.TabControlMain.SelectTab(window.TabPage5)
        window.TextBoxCtrlCode.Text = "NL"
        window.NumericUpDownPram.Value = 1
        window.ButtonCMD_SEND.PerformClick()
        window.ButtonCMD_SEND.PerformClick()
        Assert.Equal(&H2000148A4, Program.Peek(memory, &H3110))
        Assert.Equal("[ >>> ]", window.DataGridViewSwitches.Rows(229).Cells(3).Value)
        window.NumericUpDownPram.Value = 0
        window.ButtonCMD_SEND.PerformClick()
        Assert.Equal(&H1000148A4, Program.Peek(memory, &H3110))
    End Sub

    <Fact>
    Public Sub PauseDisableWritesZeroToThePauseOffset()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        Program.Poke(memory, &H262, 1, 0)
        window.ConnectToolStripMenuItem.PerformClick()
        window.TabControlMain.SelectTab(window.TabPage5)
        window.ButtonPauseDisable.PerformClick()
        Assert.Equal(0, Program.Peek(memory, &H262) And &HFFFF)
    End Sub

    <Fact>
    Public Sub SwitchGuardSequenceRunsTwentyStepsEachClick()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        For run As Integer = 1 To 2
            Program.Poke(memory, &H3110, New Byte(7) {})
            window.OpenSwitchGaurdsToolStripMenuItem.PerformClick()
            Assert.True(Program.WaitFor(Function() Not window.TimerinitSwitchGaurd.Enabled))
            Assert.Equal(4295037758, Program.Peek(memory, &H3110))
        Next
    End Sub
End Class
