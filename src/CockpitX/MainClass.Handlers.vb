Imports System.IO
Imports FSUIPC

Namespace CockpitX
Partial Public Class MainClass

    ''' <summary>
    ''' setupGrid counts on the one row each grid holds before its Add, which Windows gives as the
    ''' new-row line. Mono does not keep values set in that line, so it becomes a plain row here.
    ''' </summary>
    Private Sub MainClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each of the four grids is left holding exactly one plain row: switching
        ' AllowUserToAddRows off drops the new-row line, and the Add puts back a row that keeps
        ' the values written to it.
        For Each grid As DataGridView In {DataGridViewMain_Annun, DataGridViewSwitches, DataGridViewSegmentDisp, DataGridViewGauges}
            grid.AllowUserToAddRows = False
            grid.Rows.Add()
        Next
        ' Mono gives a text box its own edit menu, which hides the monitor's context menu.
        TextBoxMonitor.ContextMenu = Nothing
        ' setupGrid needs the row added above, so it must stay after the loop; the saved grid and
        ' MSC settings are loaded only after it has run.
        setupGrid()
        TableLoadGridSetting()
        LoadMSC_Setting()
        ' StartCardReader returns at once outside Mono, so on Windows this line does nothing.
        StartCardReader()
        ' Only a stored value of exactly 1 opens the QuickLoad form at start; 0 or any other value
        ' leaves just this window.
        If My.Settings.FORM_STATION_STARTUP = 1 Then
            QuickLoad.Show()
        End If
    End Sub

    ''' <summary>
    ''' Mono never raises SerialPort.DataReceived, so under Mono one background reader hands each
    ''' open card with bytes waiting to its own handler, on a worker thread as Windows raises it.
    ''' </summary>
    Private Sub StartCardReader()
        ' The Mono.Runtime type exists only under Mono, so GetType returns Nothing on the .NET
        ' Framework and no reader thread is started there.
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        ' Ports and handlers are paired by number; a port left out of this table would never be
        ' read under Mono.
        Dim cards As New Dictionary(Of Ports.SerialPort, Ports.SerialDataReceivedEventHandler) From {
            {SerialPort1, AddressOf SerialPort1_DataReceived}, {SerialPort2, AddressOf SerialPort2_DataReceived},
            {SerialPort3, AddressOf SerialPort3_DataReceived}, {SerialPort4, AddressOf SerialPort4_DataReceived},
            {SerialPort5, AddressOf SerialPort5_DataReceived}, {SerialPort6, AddressOf SerialPort6_DataReceived},
            {SerialPort7, AddressOf SerialPort7_DataReceived}, {SerialPort8, AddressOf SerialPort8_DataReceived},
            {SerialPort9, AddressOf SerialPort9_DataReceived}, {SerialPort10, AddressOf SerialPort10_DataReceived}}
        ' Mono waits at exit for a reader held in ReadLine by a line cut short: it gives up after 1 s.
        For Each port As Ports.SerialPort In cards.Keys
            ' The timeout is set on all ten ports, open or not, and stays in force for ports
            ' opened later, since ReadTimeout keeps its value across Open and Close.
            port.ReadTimeout = 1000
        Next
        ' A single thread serves every card in turn; IsBackground lets the process exit without
        ' waiting for this loop to end.
        Dim reader As New Threading.Thread(
            Sub()
                ' IsDisposed is checked once per pass, so the thread stops within one pass of the
                ' form being disposed; hiding the form does not stop it.
                Do Until IsDisposed
                    For Each card As KeyValuePair(Of Ports.SerialPort, Ports.SerialDataReceivedEventHandler) In cards
                        ' A card disconnected while it is read, or the window closing, ends only that read.
                        Try
                            ' The handler runs synchronously on this worker thread and receives
                            ' Nothing as its event arguments, so handlers reached this way must
                            ' not read e, and a slow handler delays polling of the cards after it.
                            ' A closed port, or one with no bytes waiting, is skipped without a
                            ' call.
                            If card.Key.IsOpen AndAlso card.Key.BytesToRead > 0 Then card.Value.Invoke(card.Key, Nothing)
                        Catch ex As Exception
                        End Try
                    Next
                    ' The 20 ms pause limits polling to about 50 passes a second, so a line can
                    ' wait roughly 20 ms plus handler time before it is read.
                    Threading.Thread.Sleep(20)
                Loop
            End Sub) With {.IsBackground = True}
        ' The thread is started once per call; a second call would start a second reader over the
        ' same ports.
        reader.Start()
    End Sub

    ''' <summary>
    ''' Connected: Connect is off, Disconnect on, and the Switches grid shows the simulator's switch
    ''' positions.
    ''' </summary>
    Private Sub GUI_AfterConnect()
        ' Connect and Disconnect are kept opposite; GUI_BeforeConnect sets them the other way
        ' round.
        ConnectToolStripMenuItem.Enabled = False
        DisconnectToolStripMenuItem.Enabled = True
        InitObj.init()
    End Sub

    ''' <summary>
    ''' Disconnected state: the reverse of GUI_AfterConnect for Connect and Disconnect, and
    ''' btnSendCtrl and ButtonPauseDisable are switched off, since both act on the simulator link.
    ''' </summary>
    Private Sub GUI_BeforeConnect()
        ConnectToolStripMenuItem.Enabled = True
        DisconnectToolStripMenuItem.Enabled = False
        btnSendCtrl.Enabled = False
        ButtonPauseDisable.Enabled = False
    End Sub

#Region " Menus "
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        TableSaveGridSetting()
    End Sub

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        ' Reapplies the saved grid settings, the same step MainClass_Load runs at start.
        TableLoadGridSetting()
    End Sub

    Private Sub EnableAllIOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableAllIOToolStripMenuItem.Click
        enableAllSettingOnGrid()
    End Sub

    Private Sub ClearAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllToolStripMenuItem.Click
        ClearAllSettingOnGrid()
    End Sub

    ''' <summary>
    ''' Enable > Annunciator: every annunciator row enabled, as enableAllSettingOnGrid does.
    ''' </summary>
    Private Sub AnnunciatorToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnunciatorToolStripMenuItem2.Click
        ' The bound is inclusive: with GridTable_Annun_Length = 3, rows 0 to 3 are set, four rows,
        ' so the grid must hold at least GridTable_Annun_Length + 1 rows or Rows(i) throws. Cell 1
        ' gets True and cell 5 the value 1.
        For i As Integer = 0 To GridTable_Annun_Length
            DataGridViewMain_Annun.Rows(i).Cells(1).Value = True
            DataGridViewMain_Annun.Rows(i).Cells(5).Value = 1
        Next
    End Sub

    ''' <summary>
    ''' Enable > Segment: every segment row enabled, as enableAllSettingOnGrid does.
    ''' </summary>
    Private Sub SegmentToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SegmentToolStripMenuItem1.Click
        ' Same inclusive bound over GridTable_Segment_Length: a value of 9 touches ten rows, 0 to
        ' 9.
        For i As Integer = 0 To GridTable_Segment_Length
            DataGridViewSegmentDisp.Rows(i).Cells(1).Value = True
            DataGridViewSegmentDisp.Rows(i).Cells(5).Value = 1
        Next
    End Sub

    Private Sub AnnunciatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnunciatorToolStripMenuItem.Click
        ' clearTable's argument picks the table: 1 here for annunciators, 3 for segments and 4 for
        ' gauges below; no menu in this class passes 2.
        clearTable(1)
    End Sub

    Private Sub SegmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SegmentToolStripMenuItem.Click
        clearTable(3)
    End Sub

    Private Sub GaugesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GaugesToolStripMenuItem.Click
        clearTable(4)
    End Sub

    ''' <summary>
    ''' Disconnect All starts disabled, like each card's Disconnect, and Connect All enables it.
    ''' </summary>
    Private Sub ConnectAllHardware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, ConnectHardwareToolStripMenuItem.Click
        ' Button4 and the menu item share this handler; Button5 is enabled once ConnectAllPort
        ' returns, whichever ports it opened.
        ConnectAllPort()
        Button5.Enabled = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Button5 stays disabled after DisConnectAllPort until the next Connect All.
        DisConnectAllPort()
        Button5.Enabled = False
    End Sub

    Private Sub StationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationToolStripMenuItem.Click
        ' This window is hidden, not closed, so open ports stay open and, under Mono, the reader
        ' thread keeps running while QuickLoad is shown.
        QuickLoad.Show()
        Me.Hide()
    End Sub

    Private Sub OpenSwitchGaurdsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSwitchGaurdsToolStripMenuItem.Click
        ' The step counter is reset to 1 before the timer starts, so each run begins at the first
        ' step; opening uses TimerinitSwitchGaurd and closing uses Timerinit.
        openStep = 1
        TimerinitSwitchGaurd.Start()
    End Sub

    Private Sub CloseSwitchGaurdsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSwitchGaurdsToolStripMenuItem.Click
        closeStep = 1
        Timerinit.Start()
    End Sub

    Private Sub StartAllTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartAllTimerToolStripMenuItem.Click
        openAllTimer()
    End Sub

    Private Sub StopAllTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopAllTimerToolStripMenuItem.Click
        StopAllTimer()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Name and version come from the assembly's attributes.
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "About")
    End Sub
#End Region

#Region " Monitor "
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        ' Mono's SelectAll selects nothing when the text ends with a line break, as every log line does.
        TextBoxMonitor.Focus()
        ' Focusing first makes the selection visible, since a text box hides its selection while
        ' unfocused by default; selecting from 0 over TextLength takes the whole text, line breaks
        ' included.
        TextBoxMonitor.Select(0, TextBoxMonitor.TextLength)
    End Sub

    Private Sub SaveLogFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLogFileToolStripMenuItem.Click
        If SaveFileDialogSerialMonotor.ShowDialog() = DialogResult.OK Then
            ' WriteAllText replaces any existing file with the whole monitor text; if the user
            ' cancels the dialog, nothing is written.
            File.WriteAllText(SaveFileDialogSerialMonotor.FileName, TextBoxMonitor.Text)
        End If
    End Sub

    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        TextBoxMonitor.Clear()
    End Sub

    Private Sub StartToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartToolStripMenuItem4.Click
        ' Only the flag changes; text already in the monitor is left as it is.
        SerialMonitorEnable = True
    End Sub

    Private Sub StopToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem3.Click
        SerialMonitorEnable = False
    End Sub
#End Region

#Region " Miscellaneous "
    ''' <summary>
    ''' Each box keeps its state (1 or 0) and the port typed beside it for the next start.
    ''' </summary>
    Private Sub LabelYAW_DamperLB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelYAW_DamperLB.CheckedChanged
        ' Val reads leading digits and stops at the first other character, so "12a" saves 12 and
        ' empty or non-numeric text saves 0. The port is stored only when the box is toggled, so
        ' editing the text alone saves nothing.
        My.Settings.SET_MSC_LabelYAW_DamperLB = If(LabelYAW_DamperLB.Checked, 1, 0)
        My.Settings.SET_MSC_Port_YawDamper_port = Val(TB_MSC_Port_YawDamper.Text)
    End Sub

    Private Sub CheckBox_Engine_Starter1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Engine_Starter1.CheckedChanged
        ' Same pattern for starter 1: state as 1 or 0, port through Val.
        My.Settings.SET_MSC_Engine_Starter_1 = If(CheckBox_Engine_Starter1.Checked, 1, 0)
        My.Settings.SET_MSC_Engine_Starter_1_Port = Val(TB_MSC_Port_Engine_Starter_1.Text)
    End Sub

    Private Sub CheckBox_Engine_Starte2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Engine_Starte2.CheckedChanged
        My.Settings.SET_MSC_Engine_Starter_2 = If(CheckBox_Engine_Starte2.Checked, 1, 0)
        My.Settings.SET_MSC_Engine_Starter_2_Port = Val(TB_MSC_Port_Engine_Starter_2.Text)
    End Sub

    Private Sub CheckBox_Auto_Throttle_Arm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Auto_Throttle_Arm.CheckedChanged
        ' Same pattern; the auto-throttle port comes from TB_MSC_Port_Auto_Throttle_Btn.
        My.Settings.SET_MSC_Auto_Throttle_Arm = If(CheckBox_Auto_Throttle_Arm.Checked, 1, 0)
        My.Settings.SET_MSC_Auto_Throttle_Btn_Port = Val(TB_MSC_Port_Auto_Throttle_Btn.Text)
    End Sub

    ''' <summary>
    ''' Sends the typed code and the digit beside it as if card 1 had sent the line.
    ''' </summary>
    Private Sub ButtonCMD_SEND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCMD_SEND.Click
        Dim code As PortData
        ' Text and number are joined, so "AB" with 3 gives "AB3"; CInt rounds halves to even, so
        ' 2.5 gives 2.
        code.Key = TextBoxCtrlCode.Text & CInt(NumericUpDownPram.Value).ToString
        code.ID = 1
        ContrallSelector(code)
    End Sub

    ''' <summary>
    ''' Sends the typed code straight to the simulator; the button is enabled only while connected.
    ''' </summary>
    Private Sub btnSendCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendCtrl.Click
        ' Text(0) and Text(1) need two characters, so shorter text sends nothing; from "ABC" only
        ' 'A' and 'B' are used, with the numeric value as the third argument.
        If TextBoxCtrlCode.Text.Length >= 2 Then
            inCtrlObj.setKey(TextBoxCtrlCode.Text(0), TextBoxCtrlCode.Text(1), CInt(NumericUpDownPram.Value))
        End If
    End Sub

    Private Sub ButtonPauseDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPauseDisable.Click
        Try
            ' Assigning Value only stores the new value; Process("Con") then exchanges the "Con"
            ' offset group with the simulator. An FSUIPCException is caught and leaves the form
            ' unchanged.
            PauseContrall.Value = 0
            FSUIPCConnection.Process("Con")
        Catch ex As FSUIPCException
        End Try
    End Sub
#End Region

#Region " Hardware "
    Private Sub ButtonSrlConect_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_1.Click
        ' Each Connect button calls the portOpen routine with its own number.
        portOpen_1()
    End Sub
    Private Sub ButtonSrlConect_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_2.Click
        portOpen_2()
    End Sub
    Private Sub ButtonSrlConect_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_3.Click
        portOpen_3()
    End Sub
    Private Sub ButtonSrlConect_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_4.Click
        portOpen_4()
    End Sub
    Private Sub ButtonSrlConect_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_5.Click
        portOpen_5()
    End Sub
    Private Sub ButtonSrlConect_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_6.Click
        portOpen_6()
    End Sub
    Private Sub ButtonSrlConect_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_7.Click
        portOpen_7()
    End Sub
    Private Sub ButtonSrlConect_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_8.Click
        portOpen_8()
    End Sub
    Private Sub ButtonSrlConect_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_9.Click
        portOpen_9()
    End Sub
    Private Sub ButtonSrlConect_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlConect_10.Click
        portOpen_10()
    End Sub

    Private Sub ButtonSrlDisConect_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_1.Click
        ' Each Disconnect button calls the portCloase routine with its own number.
        portCloase_1()
    End Sub
    Private Sub ButtonSrlDisConect_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_2.Click
        portCloase_2()
    End Sub
    Private Sub ButtonSrlDisConect_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_3.Click
        portCloase_3()
    End Sub
    Private Sub ButtonSrlDisConect_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_4.Click
        portCloase_4()
    End Sub
    Private Sub ButtonSrlDisConect_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_5.Click
        portCloase_5()
    End Sub
    Private Sub ButtonSrlDisConect_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_6.Click
        portCloase_6()
    End Sub
    Private Sub ButtonSrlDisConect_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_7.Click
        portCloase_7()
    End Sub
    Private Sub ButtonSrlDisConect_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_8.Click
        portCloase_8()
    End Sub
    Private Sub ButtonSrlDisConect_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_9.Click
        portCloase_9()
    End Sub
    Private Sub ButtonSrlDisConect_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSrlDisConect_10.Click
        portCloase_10()
    End Sub
#End Region

End Class
End Namespace
