' Links an FSUIPC connection to four data grids, a set of update timers and ten serial ports.
' setupGrid builds and numbers the grid rows, has filDataObj fill them, then colors the header
' rows. CoptcOpenFSUIPC opens the connection and, if SimConnnectState is True afterwards, locks
' the grids and starts the timers; CoptcCloseFSUIPC stops the timers, closes the connection and
' unlocks the grids. Each timer tick hands its work to a helper object held in a field.
' dataSending writes an output string to the serial port picked by number, or echoes it to the
' on-screen monitor through textWrite when that port is closed.
Imports System.IO.Ports
Imports CockpitX.CockpitX_V1._4
Imports FSUIPC

Namespace CockpitX
Partial Public Class MainClass
    Public SimConnnectState As Boolean = False
    ''' <summary>
    ''' These five offsets all use the group "Pri", so one FSUIPCConnection.Process call for that
    ''' group handles all of them together.
    ''' </summary>
    Dim ThrottleL As New Offset(Of Short)("Pri", &H88C)
    Dim ThrottleR As New Offset(Of Short)("Pri", &H924)
    Dim ElevatorPostionContrall As New Offset(Of Short)("Pri", &HBB2)
    Dim ElieronPostionContrall As New Offset(Of Short)("Pri", &HBB6)
    Dim RudderPostionContrall As New Offset(Of Short)("Pri", &HBBA)

    ''' <summary>
    ''' This offset has its own group "Con", so processing "Pri" does not touch it; the third
    ''' argument True marks it as write-only in the FSUIPC client library.
    ''' </summary>
    Dim PauseContrall As New Offset(Of Short)("Con", &H262, True)

    ''' <summary>
    ''' Each helper is created once with the form and reused on every tick, so any state it keeps
    ''' lasts from one tick to the next.
    ''' </summary>
    Dim FSUIPCClassObject As New fsuipcConnnect
    Dim segTypOne As New segmentTypeOne
    Dim annunObj As New Annunciator
    Dim inCtrlObj As New InContrall
    Dim filDataObj As New gridSetup
    Dim gaugesObj As New gauges
    Dim InitObj As New InitializeObjects
    Dim rotoryObj As New Rotory
    Dim mscObj As New msc

    ''' <summary>
    ''' These values serve as the last row index in the For loops, so 0 To 268 visits 269
    ''' annunciator rows, and setupGrid also passes the same value to Rows.Add.
    ''' </summary>
    Dim GridTable_Annun_Length As Integer = 269 - 1           ' -1 to refere actual length for starting from 0
    Dim GridTable_Contrall_Length As Integer = 448 - 1        ' -1 to refere actual length for starting from 0
    Dim GridTable_Segment_Length As Integer = 45 - 1          ' -1 to refere actual length for starting from 0
    Dim GridTable_Gauges_Length As Integer = 25 - 1           ' -1 to refere actual length for starting from 0
    Dim GridTable_Msc_Length As Integer = 0

    Dim monitorRady As Boolean = False
    Dim monitorColor() As Color = {Color.Orange, Color.LightGreen, Color.LightBlue, Color.Red, Color.Yellow, Color.Green}
    Dim monitorColorClas() As Color = {Color.Orange, Color.LightGreen, Color.Blue, Color.Orange, Color.Yellow, Color.Green}

    Dim cont As Integer = 0

    ''' <summary>
    ''' Each path is built once, when the field is initialised, from the folder of the running
    ''' executable, and the IniFile after it is bound to that path.
    ''' </summary>
    Dim annunPath As String = My.Application.Info.DirectoryPath & "\AnnunOption.ini"
    Dim iniObjAnnun As New IniFile(annunPath)

    Dim segPath As String = My.Application.Info.DirectoryPath & "\Grid_Data_Segment.ini"
    Dim iniObjSeg As New IniFile(segPath)

    Dim gauPath As String = My.Application.Info.DirectoryPath & "\Grid_Data_Gauges.ini"
    Dim iniObjGau As New IniFile(gauPath)

    ''' <summary>
    ''' Only textWrite reads this flag; write errors in dataSending are added to the monitor
    ''' whatever its value.
    ''' </summary>
    Dim SerialMonitorEnable As Boolean = True


    ''' <summary>
    ''' The next step of the close and of the open switch guard sequence.
    ''' </summary>
    Dim closeStep As Integer = 1
    Dim openStep As Integer = 1
    Dim state As Boolean = True

    ''' <summary>
    ''' A setting equal to 1 checks the box; any other value unchecks it. The ports are filled in
    ''' first, since a box that changes here stores the port beside it.
    ''' </summary>
    Private Sub LoadMSC_Setting()

        TB_MSC_Port_YawDamper.Text = My.Settings.SET_MSC_Port_YawDamper_port
        TB_MSC_Port_Engine_Starter_1.Text = My.Settings.SET_MSC_Engine_Starter_1_Port
        TB_MSC_Port_Engine_Starter_2.Text = My.Settings.SET_MSC_Engine_Starter_2_Port
        TB_MSC_Port_Auto_Throttle_Btn.Text = My.Settings.SET_MSC_Auto_Throttle_Btn_Port

        If My.Settings.SET_MSC_LabelYAW_DamperLB = 1 Then
            LabelYAW_DamperLB.CheckState = CheckState.Checked
        Else
            LabelYAW_DamperLB.CheckState = CheckState.Unchecked
        End If

        If My.Settings.SET_MSC_Engine_Starter_1 = 1 Then
            CheckBox_Engine_Starter1.CheckState = CheckState.Checked
        Else
            CheckBox_Engine_Starter1.CheckState = CheckState.Unchecked
        End If

        If My.Settings.SET_MSC_Engine_Starter_2 = 1 Then
            CheckBox_Engine_Starte2.CheckState = CheckState.Checked
        Else
            CheckBox_Engine_Starte2.CheckState = CheckState.Unchecked
        End If

        If My.Settings.SET_MSC_Auto_Throttle_Arm = 1 Then
            CheckBox_Auto_Throttle_Arm.CheckState = CheckState.Checked
        Else
            CheckBox_Auto_Throttle_Arm.CheckState = CheckState.Unchecked
        End If



    End Sub

    ''' <summary>
    ''' Calls the ten per-port open routines in order from 1 to 10; DisConnectAllPort calls the
    ''' matching close routines in the same order.
    ''' </summary>
    Private Sub ConnectAllPort()
        portOpen_1()
        portOpen_2()
        portOpen_3()
        portOpen_4()
        portOpen_5()
        portOpen_6()
        portOpen_7()
        portOpen_8()
        portOpen_9()
        portOpen_10()
    End Sub
    Private Sub DisConnectAllPort()
        portCloase_1()
        portCloase_2()
        portCloase_3()
        portCloase_4()
        portCloase_5()
        portCloase_6()
        portCloase_7()
        portCloase_8()
        portCloase_9()
        portCloase_10()
    End Sub
    ''' <summary>
    ''' Each interval comes from My.Settings and is set before its timer starts. The whole block
    ''' shares one Try, so if an interval is rejected (a Windows Forms timer refuses values of 0 or
    ''' less), the timers after it stay stopped and nothing is reported.
    ''' </summary>
    Private Sub openAllTimer()
        Try
            TimerAnnun.Interval = My.Settings.Timer_Interval_Annun
            TimerAnnun.Start()
            TimerSegOne.Interval = My.Settings.Timer_Interval_Segmernt
            TimerSegOne.Start()
            TimerGauges.Interval = My.Settings.Timer_Interval_Gauges
            TimerGauges.Start()
            Timer_PrimaryContrall.Interval = My.Settings.Timer_Interval_Pri
            Timer_PrimaryContrall.Start()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' These are the same four timers that openAllTimer starts; TimerInit and TimerinitSwitchGaurd
    ''' are not stopped here.
    ''' </summary>
    Private Sub StopAllTimer()
        Try
            TimerAnnun.Stop()
            TimerSegOne.Stop()
            TimerGauges.Stop()
            Timer_PrimaryContrall.Stop()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TimerSegOne_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerSegOne.Tick
        segTypOne.SegmentDisplay()

    End Sub

    ''' <summary>
    ''' The misc state refreshes on the annunciator tick, so it follows Timer_Interval_Annun and has
    ''' no interval of its own.
    ''' </summary>
    Private Sub TimerAnnun_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerAnnun.Tick
        annunObj.overheadAnnunciator()
        mscObj.mscState()
    End Sub

    ''' <summary>
    ''' closeStep passes 1 to 20 to toggleGaurdClose, and the timer stops after the call with 20. The
    ''' menu item that starts the timer sets the counter back to 1.
    ''' </summary>
    Private Sub Timerinit_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timerinit.Tick
        InitObj.toggleGaurdClose(closeStep)
        closeStep += 1
        If closeStep = 21 Then
            Timerinit.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as the close sequence: openStep passes 1 to 20 to toggleGaurdOpen before this
    ''' timer stops.
    ''' </summary>
    Private Sub TimerinitSwitchGaurd_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerinitSwitchGaurd.Tick
        InitObj.toggleGaurdOpen(openStep)
        openStep += 1
        If openStep = 21 Then
            TimerinitSwitchGaurd.Stop()
        End If

    End Sub

    ''' <summary>
    ''' The timer waits while the message box is open, so a fault that repeats raises one box at a
    ''' time.
    ''' </summary>
    Private Sub TimerGauges_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerGauges.Tick
        Try
            gaugesObj.GaugesDisplay()
        Catch ex As Exception
            TimerGauges.Stop()
            ' Inside a Catch, Err holds the same exception as ex, so this message is the gauge
            ' error's own text.
            MsgBox(Err.Description)
            TimerGauges.Start()
        End Try
    End Sub

    Private Sub Timer_PrimaryContrall_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_PrimaryContrall.Tick
        PrimaryContrall()
    End Sub

    ''' <summary>
    ''' mPort is a string that is compared with numbers, tctStr holds a two-character I/O code
    ''' followed by the value, and classId selects the section named in the port hint (0 Contrall to
    ''' 4 Misc.).
    ''' </summary>
    Sub textWrite(ByVal mPort As String, ByRef tctStr As String, ByVal objColor As Byte, ByVal classId As Byte)
        ' Stop on the monitor's context menu silences it until Start.
        If SerialMonitorEnable = False Then Exit Sub

        Dim mainClassName() As String = {"Contrall ", "Annunciator", "Gauges", "Segment", "Misc."}
        Dim systemMessage As String
        ' The string is converted to a number for these tests, so "0" and "11" both show " ? "
        ' with the hint, while text that isn't numeric makes the conversion throw.
        If mPort = 0 Or mPort > 10 Then
            mPort = " ? "
            systemMessage = "Selected Port is Not Available...!       Hint:  Check " & mainClassName(classId) & " Port Setting"

        Else
            systemMessage = ""
        End If

        ' The monitor is cleared once its length reaches 100; the line is then appended to the
        ' cleared monitor, so no line is lost.
        If TextBoxMonitor.TextLength >= 100 Then      ' Clear Monitor at 100 characters
            TextBoxMonitor.Clear()
        End If
        ' tctStr is split after its second character: "A51       Visualizing Outputs..." gives I/O
        ' code "A5" and value "1       Visualizing Outputs...". A string shorter than two
        ' characters makes Remove throw.
        Dim ustr As String = tctStr.Remove(0, 2)
        Dim istr As String = tctStr.Substring(0, 2)

        ' Only mPort and istr are padded, to 10 columns each; the label strings are already longer
        ' than their PadRight widths, so they are written unchanged.
        TextBoxMonitor.AppendText("Port: ".PadRight(2) + mPort.PadRight(10) + "I/O Code  ".PadRight(5) + istr.PadRight(10) + "Value: ".PadRight(5) + ustr + "     " + systemMessage.ToString & ControlChars.NewLine)

    End Sub

    ''' <summary>
    ''' Sets column 1 to True and column 5 to 1 on every row of the annunciator, segment and gauges
    ''' grids; the switches grid is left as it is.
    ''' </summary>
    Private Sub enableAllSettingOnGrid()              'code for enableAllSettingOnGrid
        Dim yesToenable As Integer = 1

        For i As Integer = 0 To GridTable_Annun_Length       'Putting values to cell On Annunciator DataGirdView1

            DataGridViewMain_Annun.Rows(i).Cells(1).Value = True
            DataGridViewMain_Annun.Rows(i).Cells(5).Value = yesToenable

        Next
        For i As Integer = 0 To GridTable_Segment_Length       'Putting values to cell On Segment DataGirdView2

            DataGridViewSegmentDisp.Rows(i).Cells(1).Value = True
            DataGridViewSegmentDisp.Rows(i).Cells(5).Value = yesToenable
        Next

        For i As Integer = 0 To GridTable_Gauges_Length         'Putting values to cell On Gauges DataGirdView4

            DataGridViewGauges.Rows(i).Cells(1).Value = True
            DataGridViewGauges.Rows(i).Cells(5).Value = yesToenable
        Next
    End Sub

    ''' <summary>
    ''' Only column 1 is reset, and it is set to 0, not False. Column 5 and the switches grid keep
    ''' their values.
    ''' </summary>
    Private Sub ClearAllSettingOnGrid()              'code for ClearAllStingOnGrid
        For i As Integer = 0 To GridTable_Annun_Length       'Putting values to cell On Annunciator DataGirdView1
            DataGridViewMain_Annun.Rows(i).Cells(1).Value = 0
        Next

        For i As Integer = 0 To GridTable_Segment_Length       'Putting values to cell On Segment DataGirdView2

            DataGridViewSegmentDisp.Rows(i).Cells(1).Value = 0
        Next

        For i As Integer = 0 To GridTable_Gauges_Length         'Putting values to cell On Gauges DataGirdView4
            DataGridViewGauges.Rows(i).Cells(1).Value = 0
        Next
    End Sub
    ''' <summary>
    ''' The annunciator and switches grids are colored by fixed row indexes, which reach 258 and
    ''' 257, so the rows must already exist, as setupGrid arranges.
    ''' </summary>
    Sub colorAnnun() ' sub is printing the GridAnnun grid color representation
        ' These are the annunciator rows that get the header color; 0 is listed again even though
        ' the line below already colors it.
        Dim classColorArrAnun() As Integer = {0, 1, 13, 23, 31, 41, 53, 68, 84, 90, 97, 115, 123, 131, 145, 159, 165, 176, 186, 205, 230, 234, 250, 254, 258}
        ' Column 1 of the switches grid is hidden while the other three grids keep theirs.
        DataGridViewSwitches.Columns(1).Visible = False

        DataGridViewMain_Annun.Rows(0).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorAnnun
        DataGridViewSwitches.Rows(0).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(9).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(19).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(23).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(51).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(60).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(67).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(76).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(99).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl


        DataGridViewSwitches.Rows(108).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(117).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(122).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(128).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(143).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(149).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(153).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(171).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(195).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(205).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(218).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(223).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(228).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl
        DataGridViewSwitches.Rows(257).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorCtrl

        DataGridViewSegmentDisp.Rows(0).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(5).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(13).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(17).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(25).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(34).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg
        DataGridViewSegmentDisp.Rows(40).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorSeg


        DataGridViewGauges.Rows(0).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(1).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(4).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(7).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(10).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(15).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge
        DataGridViewGauges.Rows(21).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorGauge

        ' Row 0 keeps its header color but is hidden, so the first visible annunciator header is
        ' row 1.
        DataGridViewMain_Annun.Rows(0).Visible = False

        ' A Byte index is enough here because the list has 25 entries.
        For rowIndex As Byte = 0 To classColorArrAnun.Length - 1
            DataGridViewMain_Annun.Rows(classColorArrAnun(rowIndex)).DefaultCellStyle.BackColor = My.Settings.CellHeaderColorAnnun

        Next

    End Sub

    ''' <summary>
    ''' Runs in a fixed order: add the rows, number them, fill them with data, then color them.
    ''' Coloring must come last because it indexes rows that are only added here.
    ''' </summary>
    Private Sub setupGrid()

        '********************************* Setup Grid Row Number***************************************
        DataGridViewMain_Annun.Rows.Add(GridTable_Annun_Length)         'Adding row to annunciator DataGirdView1
        DataGridViewSwitches.Rows.Add(GridTable_Contrall_Length)
        DataGridViewSegmentDisp.Rows.Add(GridTable_Segment_Length)          'Adding row to Segment DataGirdView2
        DataGridViewGauges.Rows.Add(GridTable_Gauges_Length)          'Adding row to Gauges DataGirdView4

        Dim rowCount As Integer = 0
        'Annun Grid Index No.
        For rowCount = 0 To GridTable_Annun_Length             'Putting values to cell On Annunciator DataGirdView1
            ' The "000" format pads the index to three digits, so 7 shows as "007" and 268 as
            ' "268".
            DataGridViewMain_Annun.Rows(rowCount).Cells(0).Value = Format(rowCount, "000")
        Next

        'Contrall Grid Index No.
        Dim rowCountContrall As Integer = 0
        For rowCountContrall = 0 To GridTable_Contrall_Length             'Putting values to cell On Contrall DataGirdView5
            DataGridViewSwitches.Rows(rowCountContrall).Cells(0).Value = Format(rowCountContrall, "000")
        Next

        'Seg Grid Seg Grid Index No.
        Dim rowCountSeg As Integer = 0
        For rowCountSeg = 0 To GridTable_Segment_Length      'Putting values to cell On Segment DataGirdView2
            DataGridViewSegmentDisp.Rows(rowCountSeg).Cells(0).Value = Format(rowCountSeg, "000")

        Next

        'Gauges Grid Gauges Grid Index No.
        Dim rowCountGau As Integer = 0
        For rowCountGau = 0 To GridTable_Gauges_Length        'Putting values to cell On Gauges DataGirdView4
            DataGridViewGauges.Rows(rowCountGau).Cells(0).Value = Format(rowCountGau, "000")
        Next

        '************************************************************************************************************
        filDataObj.fillData()
        ' Runs after fillData, so the header colors are applied last, once the rows are filled.
        colorAnnun()

    End Sub

    ''' <summary>
    ''' SimConnnectState is read right after openFSUIPCConnection and is not set by this method, so
    ''' the grids lock and the timers start only if that state is True by then.
    ''' </summary>
    Public Sub CoptcOpenFSUIPC()


        FSUIPCClassObject.openFSUIPCConnection()
        If SimConnnectState = True Then
            ' The grids stay read-only while connected; CoptcCloseFSUIPC makes them editable
            ' again.
            DataGridViewMain_Annun.ReadOnly = True
            DataGridViewSwitches.ReadOnly = True
            DataGridViewSegmentDisp.ReadOnly = True
            DataGridViewGauges.ReadOnly = True

            btnSendCtrl.Enabled = True
            ButtonPauseDisable.Enabled = True

            GUI_AfterConnect()

            ' The timers start last, after the GUI has switched to its connected layout.
            openAllTimer()
        End If


    End Sub

    Private Sub CoptcCloseFSUIPC()
        ' The timers are stopped before the connection closes, so no tick can run against a closed
        ' connection.
        TimerAnnun.Stop()
        TimerSegOne.Stop()
        TimerGauges.Stop()
        Timer_PrimaryContrall.Stop()
        FSUIPCClassObject.CloseFSUIPCConnection()
        DataGridViewMain_Annun.ReadOnly = False
        DataGridViewSwitches.ReadOnly = False
        DataGridViewSegmentDisp.ReadOnly = False
        DataGridViewGauges.ReadOnly = False

        GUI_BeforeConnect()

    End Sub

    ''' <summary>
    ''' Runs only while SimConnnectState is True. A new offset is created on every call; an
    ''' FSUIPCException is shown in a message box.
    ''' </summary>
    Sub LunchFlight()
        If SimConnnectState = True Then

            ' The offset has its own group "Toglle", so the Process call below writes this value
            ' alone and leaves "Pri" and "Con" untouched.
            Dim LunchFlight As New Offset(Of Int64)("Toglle", &H3110)


            Try
                LunchFlight.Value = &H8BB2C
                ' The assigned value reaches the simulator only when its group is processed here.
                FSUIPCConnection.Process("Toglle")
            Catch ex As FSUIPCException
                MsgBox(ex.Message)
            End Try


        End If


    End Sub

    ''' <summary>
    ''' The Integer selPort is compared with the string cases by conversion, so 3 matches "3". A
    ''' port outside 1 to 10 matches no case, and the string is dropped without any message.
    ''' </summary>
    Public Sub dataSending(ByVal selPort As Integer, ByVal sndString As String)

        Select Case selPort ' Switch No Select Port Monitor
            Case "1"
                ' An open port gets the raw string; a write error is added to the monitor without
                ' a line break, so the next monitor text continues on the same line.
                If SerialPort1.IsOpen Then
                    Try
                        SerialPort1.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 1: " & Err.Description)
                    End Try

                Else
                    ' With the port closed, the string is sent to the monitor with classId 0.
                    ' Because the port number lies between 1 and 10, textWrite adds no hint, and
                    ' nothing is shown if the monitor is stopped.
                    textWrite(1, sndString & "       Visualizing Outputs...", 0, 0)
                End If
            Case "2"
                If SerialPort2.IsOpen Then
                    Try
                        SerialPort2.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 2: " & Err.Description)
                    End Try

                Else
                    textWrite(2, sndString & "       Visualizing Outputs...", 0, 0)


                End If
            Case "3"
                If SerialPort3.IsOpen Then
                    Try
                        SerialPort3.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 3: " & Err.Description)

                    End Try

                Else
                    textWrite(3, sndString & "       Visualizing Outputs...", 0, 0)
                End If

            Case "4"
                If SerialPort4.IsOpen Then
                    Try
                        SerialPort4.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 4: " & Err.Description)
                    End Try

                Else
                    textWrite(4, sndString & "       Visualizing Outputs...", 0, 0)


                End If
            Case "5"
                If SerialPort5.IsOpen Then
                    Try
                        SerialPort5.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 5: " & Err.Description)
                    End Try

                Else
                    textWrite(5, sndString & "       Visualizing  Outputs...", 0, 0)


                End If
            Case "6"
                If SerialPort6.IsOpen Then
                    Try
                        SerialPort6.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 6: " & Err.Description)
                    End Try

                Else
                    textWrite(6, sndString & "       Visualizing  Outputs...", 0, 0)

                End If
            Case "7"
                If SerialPort7.IsOpen Then
                    Try
                        SerialPort7.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 7: " & Err.Description)
                    End Try

                Else
                    textWrite(7, sndString & "       Visualizing  Outputs...", 0, 0)
                End If
            Case "8"
                If SerialPort8.IsOpen Then
                    Try
                        SerialPort8.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 8: " & Err.Description)
                    End Try

                Else
                    textWrite(8, sndString & "       Visualizing  Outputs...", 0, 0)


                End If
            Case "9"
                If SerialPort9.IsOpen Then
                    Try
                        SerialPort9.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 9: " & Err.Description)
                    End Try

                Else
                    textWrite(9, sndString & "       Visualizing  Outputs...", 0, 0)


                End If
            Case "10"
                If SerialPort10.IsOpen Then
                    Try
                        SerialPort10.Write(sndString)
                    Catch ex As Exception
                        TextBoxMonitor.AppendText("Card 10: " & Err.Description)
                    End Try

                Else
                    textWrite(10, sndString & "       Visualizing  Outputs...", 0, 0)


                End If
        End Select


    End Sub

End Class
End Namespace
