Imports System.IO

''' <summary>
''' Jobs that run against the simulator stand-in, from the FSX menu and the program's timers.
''' </summary>
Public Class SimulatorTests

    <Fact>
    Public Sub ConnectSwitchesOverAndDisconnectUndoesIt()
        Dim window As MainClass = Program.StartMainWindow()
        ' StartMainWindow cleared FSUIPC_SIM, so this first connect fails and leaves the window as
        ' it was.
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.False(window.SimConnnectState)
        Assert.False(window.DataGridViewMain_Annun.ReadOnly)
        Assert.False(window.TimerAnnun.Enabled)

        Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' With a memory file present, the grids turn read-only, the pollers start and the send
        ' buttons are enabled; from all-zero memory, switch row 6 reads [ OFF ].
        Assert.True(window.SimConnnectState)
        Assert.True(window.DataGridViewMain_Annun.ReadOnly AndAlso window.DataGridViewSwitches.ReadOnly)
        Assert.True(window.TimerAnnun.Enabled AndAlso window.TimerGauges.Enabled)
        Assert.True(window.btnSendCtrl.Enabled AndAlso window.DisconnectToolStripMenuItem.Enabled)
        Assert.False(window.ConnectToolStripMenuItem.Enabled)
        Assert.Equal("[ OFF ]", window.DataGridViewSwitches.Rows(6).Cells(3).Value)

        window.DisconnectToolStripMenuItem.PerformClick()
        ' Disconnect reverses each of these changes, including the pause button.
        Assert.False(window.SimConnnectState)
        Assert.False(window.DataGridViewMain_Annun.ReadOnly OrElse window.TimerAnnun.Enabled)
        Assert.False(window.btnSendCtrl.Enabled OrElse window.ButtonPauseDisable.Enabled)
        Assert.True(window.ConnectToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub AnnunciatorLightUpdatesItsRowAndALostLinkStopsPolling()
        ' Only row 3 is enabled, on port 1.
        Dim window As MainClass = Program.StartMainWindow("[Row3]" & vbLf & "Enable=1" & vbLf & "Port=1")
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' After the first tick the light's change is the only line that tick writes to the monitor.
        Assert.True(Program.WaitFor(Function() window.DataGridViewMain_Annun.Rows(3).Cells(3).Value IsNot Nothing))
        ' A 1 in the single byte at &H6422 turns row 3 to Advisory with an orange background.
        Program.Poke(memory, &H6422, 1)
        Assert.True(Program.WaitFor(Function() "Advisory".Equals(window.DataGridViewMain_Annun.Rows(3).Cells(3).Value)))
        Assert.Equal(Drawing.Color.Orange, window.DataGridViewMain_Annun.Rows(3).Cells(3).Style.BackColor)
        Assert.Contains("I/O Code  AC        Value: 1       Visualizing Outputs...", window.TextBoxMonitor.Text)
        Assert.DoesNotContain("AD        Value", window.TextBoxMonitor.Text)

        ' Deleting the file makes the next Process fail. FileStream throws FileNotFoundException,
        ' an IOException, which Exchange turns into an FSUIPCException, and the window then drops
        ' the link and stops its poller.
        File.Delete(memory)
        Assert.True(Program.WaitFor(Function() Not window.SimConnnectState))
        Assert.False(window.TimerAnnun.Enabled)
    End Sub

    <Fact>
    Public Sub SegmentDisplayReachesItsRowAndCard()
        Dim window As MainClass = Program.StartMainWindow()
        ' Row 2 of the segment grid is enabled on card 3 and saved before connecting.
        window.DataGridViewSegmentDisp.Rows(2).Cells(1).Value = True
        window.DataGridViewSegmentDisp.Rows(2).Cells(5).Value = 3
        window.SaveToolStripMenuItem.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' The seven ASCII bytes are written with no terminator; the zero bytes after them end the
        ' text, because ReadFrom stops at the first zero.
        Program.Poke(memory, &H6C5A, Text.Encoding.ASCII.GetBytes("N4712.3"))
        Assert.True(Program.WaitFor(Function() "N4712.3".Equals(window.DataGridViewSegmentDisp.Rows(2).Cells(3).Value)))
        ' The monitor line names card 3 and the code AA, with the whole text as the value.
        Assert.Contains("Port: 3         I/O Code  AA        Value: N4712.3       Visualizing Outputs...", window.TextBoxMonitor.Text)
    End Sub

    ''' <summary>
    ''' The meter groups keep their digits beside the "&amp;" separator, the vertical speed follows
    ''' its blank flag alone, and the F/O standby frequency goes out on its own row's card.
    ''' </summary>
    <Fact>
    Public Sub SegmentRowsFollowTheirOwnValues()
        Dim window As MainClass = Program.StartMainWindow()
        ' Row 36 is enabled and saved before connecting.
        window.DataGridViewSegmentDisp.Rows(36).Cells(1).Value = True
        window.SaveToolStripMenuItem.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Dim rows As DataGridViewRowCollection = window.DataGridViewSegmentDisp.Rows
        ' Both strings are 12 characters long, in groups of four that each end in a space. &H6C40
        ' plus 12 is &H6C4C, so the second string starts one byte after the end of the first.
        Program.Poke(memory, &H6C40, Text.Encoding.ASCII.GetBytes("115 400 026 "))
        Program.Poke(memory, &H6C4D, Text.Encoding.ASCII.GetBytes(" 28  12  0  "))
        ' Rows 6 and 7 take the first and second groups of the first string, and rows 9 and 10
        ' those of the second. Each keeps three characters, a leading space included, and adds &.
        Assert.True(Program.WaitFor(Function() "115&".Equals(rows(6).Cells(3).Value) AndAlso " 12&".Equals(rows(10).Cells(3).Value)))
        Assert.Equal("400&", rows(7).Cells(3).Value)
        Assert.Equal(" 28&", rows(9).Cells(3).Value)

        ' The short 700 comes out zero-padded to five digits.
        Program.Poke(memory, &H6530, BitConverter.GetBytes(CShort(700)))
        Assert.True(Program.WaitFor(Function() "00700".Equals(rows(22).Cells(3).Value)))
        ' A 1 in the single byte at &H6532 blanks the display to F whatever the value is; 0 brings
        ' the value back unchanged.
        Program.Poke(memory, &H6532, 1)
        Assert.True(Program.WaitFor(Function() "F".Equals(rows(22).Cells(3).Value)))
        Program.Poke(memory, &H6532, 0)
        Assert.True(Program.WaitFor(Function() "00700".Equals(rows(22).Cells(3).Value)))

        ' The two bytes &H2345 show as 12345 in the monitor line, the four hex digits with a 1 in
        ' front.
        Program.Poke(memory, &H311C, BitConverter.GetBytes(CShort(&H2345)))
        Assert.True(Program.WaitFor(Function() window.TextBoxMonitor.Text.Contains("I/O Code  ZH        Value: 12345")))
    End Sub

    ''' <summary>
    ''' Each needle is scaled by its own calibration setting.
    ''' </summary>
    <Fact>
    Public Sub GaugeCalibrationScalesItsOwnNeedle()
        ' My.MySettings.Default is one shared instance for the whole run, so Finally puts each
        ' setting back to 1 even when an assertion fails.
        My.MySettings.Default.Setting_Air_Tempature_ = 2
        My.MySettings.Default.Setting_Duct_Press_Ndel_1 = 2
        My.MySettings.Default.Setting_Duct_Press_Ndel_2 = 3
        Try
            Dim window As MainClass = Program.StartMainWindow()
            Dim memory As String = Program.StartSimulator()
            window.ConnectToolStripMenuItem.PerformClick()
            Dim rows As DataGridViewRowCollection = window.DataGridViewGauges.Rows
            Program.Poke(memory, &H6C34, BitConverter.GetBytes(20.0F))
            Program.Poke(memory, &H6C38, BitConverter.GetBytes(10.0F))
            ' 20.0 with a setting of 2 shows 40, and 10.0 shows 20, as scaling by multiplication
            ' would give.
            Assert.True(Program.WaitFor(Function() "40".Equals(rows(11).Cells(3).Value) AndAlso "20".Equals(rows(12).Cells(3).Value)))
            Program.Poke(memory, &H6C39, BitConverter.GetBytes(2320050000000000000L))
            Assert.True(Program.WaitFor(Function() "15".Equals(rows(13).Cells(3).Value)))
        Finally
            My.MySettings.Default.Setting_Air_Tempature_ = 1
            My.MySettings.Default.Setting_Duct_Press_Ndel_1 = 1
            My.MySettings.Default.Setting_Duct_Press_Ndel_2 = 1
        End Try
    End Sub

    <Fact>
    Public Sub GaugeNeedleReachesItsRowAndCard()
        Dim window As MainClass = Program.StartMainWindow()
        ' Row 8 of the gauges is enabled and saved before connecting; a float of 1500.0 shows as
        ' 1500 with no decimals, under the code $C.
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
        ' The yaw damper gets port 4 and its LabelYAW_DamperLB box is checked; the monitor line
        ' later names port 4.
        window.TB_MSC_Port_YawDamper.Text = "4"
        window.LabelYAW_DamperLB.Checked = True
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' The first poll shows the states the simulator starts with.
        Assert.True(Program.WaitFor(Function() window.LabelYAW_Damper.Text = "OFF" AndAlso window.LabeEngineStarter_2.Text = "GRD"))
        ' A 1 in the byte at &H6444 turns the label to ON and logs the code Za with value 1 on
        ' port 4.
        Program.Poke(memory, &H6444, 1)
        Assert.True(Program.WaitFor(Function() window.TextBoxMonitor.Text.Contains("Port: 4         I/O Code  Za        Value: 1")))
        Assert.Equal("ON", window.LabelYAW_Damper.Text)
        ' A 3 in the byte at &H64FC sets starter 1 to FLT, while all-zero memory showed starter 2
        ' as GRD.
        Program.Poke(memory, &H64FC, 3)
        Assert.True(Program.WaitFor(Function() window.LabeEngineStarter_1.Text = "FLT"))
    End Sub

    <Fact>
    Public Sub PrimaryFlightControlShowsTheThrottle()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' Poke writes the short as two little-endian bytes; 8192 gives a label of 50 and a track
        ' bar at 88.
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
        ' With no link the code is only logged, and the Switches row stays empty.
        window.ButtonCMD_SEND.PerformClick()
        Assert.Null(window.DataGridViewSwitches.Rows(2).Cells(3).Value)
        Assert.Contains("L1       Visualizing inputs...", window.TextBoxMonitor.Text)

        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' After connecting, the same GL at 1 sets row 2 to [ CENTER ] and &H3110 to 4295037816,
        ' which is 2^32 + 70520: 1 in the upper four bytes and 70520 in the lower four.
        window.ButtonCMD_SEND.PerformClick()
        Assert.Equal("[ CENTER ]", window.DataGridViewSwitches.Rows(2).Cells(3).Value)
        Assert.Equal(4295037816, Program.Peek(memory, &H3110))

        window.TextBoxCtrlCode.Text = "GP"
        window.NumericUpDownPram.Value = 2
        ' btnSendCtrl sends GP at 2 straight to the simulator yet still sets rows 6 and 17;
        ' 8590004479 is 2 × 2^32 + 70015.
        window.btnSendCtrl.PerformClick()
        Assert.Equal("[ NAV ]", window.DataGridViewSwitches.Rows(6).Cells(3).Value)
        Assert.Equal("[ NAV ]", window.DataGridViewSwitches.Rows(17).Cells(3).Value)
        Assert.Equal(8590004479, Program.Peek(memory, &H3110))

        window.TextBoxCtrlCode.Text = "<1"
        window.NumericUpDownPram.Value = 0
        window.ButtonCMD_SEND.PerformClick()
        ' Peek reads eight bytes, so the mask keeps only the two at &HBB2 and &HBB3. The test
        ' waits for them instead of checking at once.
        Assert.True(Program.WaitFor(Function() (Program.Peek(memory, &HBB2) And &HFFFF) = 1638))
    End Sub

    ''' <summary>
    ''' Codes whose positions each send their own control value.
    ''' </summary>
    <Fact>
    Public Sub CodesSendTheValueOfTheirPosition()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        window.TabControlMain.SelectTab(window.TabPage5)
        ' Each tuple holds a code, a position and the Long expected at &H3110. The upper four
        ' bytes need not equal the position: MU at 3 expects -55834504855, which is -13 × 2^32 +
        ' 69993, and TF at 0 expects 131072 × 2^32 + 70310.
        For Each sent As Tuple(Of String, Integer, Long) In {
                Tuple.Create("GO", 0, 69875L), Tuple.Create("QR", 7, 30064841168L), Tuple.Create("VF", 2, 8590004977L),
                Tuple.Create("MU", 3, -55834504855L), Tuple.Create("XM", 0, 70425L), Tuple.Create("TF", 0, 562949953491622L)}
            window.TextBoxCtrlCode.Text = sent.Item1
            window.NumericUpDownPram.Value = sent.Item2
            window.btnSendCtrl.PerformClick()
            Assert.Equal(sent.Item3, Program.Peek(memory, &H3110))
        Next
    End Sub

    ''' <summary>
    ''' Gear down from UP returns after its steps even when the simulator's lever status stays.
    ''' </summary>
    <Fact>
    Public Sub GearDownReturnsWhenTheStatusStays()
        Dim window As MainClass = Program.StartMainWindow()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' Should the lever loop wait for the status, the watchdog ends it after 5 s and says so.
        Dim stuck As Boolean = False
        ' Threading.Timer fires on a pool thread after 5 s, so it can run while PerformClick still
        ' blocks the test thread. It marks the run as stuck and writes 2 to the byte at &H6576 so
        ' that a wait on that status can end.
        Dim watchdog As New Threading.Timer(Sub(state)
                                                stuck = True
                                                Program.Poke(memory, &H6576, 2)
                                            End Sub, Nothing, 5000, Threading.Timeout.Infinite)
        window.TabControlMain.SelectTab(window.TabPage5)
        window.TextBoxCtrlCode.Text = "RD"
        window.NumericUpDownPram.Value = 2
        window.btnSendCtrl.PerformClick()
        ' PerformClick returns only once the gear steps are done, and disposing here keeps the
        ' watchdog from firing later, during another test.
        watchdog.Dispose()
        Assert.False(stuck)
        ' 2305843009213764039 is 2^61 + 70087, so the upper four bytes hold 2^29.
        Assert.Equal(2305843009213764039, Program.Peek(memory, &H3110))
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
        ' Two sends at 1 leave 2 in the upper four bytes, giving &H2000148A4, and put row 229 at [
        ' >>> ]; a send at 0 then leaves 1 there, with the lower four bytes still &H148A4.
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
        ' The bytes 1 and 0 make the short at &H262 equal 1 before connecting, so the zero after
        ' the click comes from the button. The mask keeps those two bytes of the eight that Peek
        ' reads.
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
            ' Zeroing &H3110 before each run makes the final value this run's own, and the wait
            ' lasts until the guard timer stops by itself.
            Program.Poke(memory, &H3110, New Byte(7) {})
            window.OpenSwitchGaurdsToolStripMenuItem.PerformClick()
            Assert.True(Program.WaitFor(Function() Not window.TimerinitSwitchGaurd.Enabled))
            ' 4295037758 is 2^32 + 70462, the value each open run must leave.
            Assert.Equal(4295037758, Program.Peek(memory, &H3110))
        Next

        ' Each close step sends the close code of the cover that the same open step opens.
        Dim seen As New List(Of Long)
        window.CloseSwitchGaurdsToolStripMenuItem.PerformClick()
        Assert.True(Program.WaitFor(Function()
                                        Dim value As Long = Program.Peek(memory, &H3110)
                                        ' seen keeps a value only when it differs from the last
                                        ' one kept, so repeated polls of one step count once.
                                        If seen.Count = 0 OrElse seen(seen.Count - 1) <> value Then seen.Add(value)
                                        ' The wait holds once 70521 is in seen with at least six
                                        ' more values after it.
                                        Return seen.IndexOf(70521L) >= 0 AndAlso seen.IndexOf(70521L) + 7 <= seen.Count
                                    End Function))
        ' Entries four to six after 70521 must be these three values, in this order.
        Assert.Equal({69931L, 69711L, 69713L}, seen.Skip(seen.IndexOf(70521L) + 4).Take(3))
    End Sub
End Class
