' Opens and closes serial ports 5 to 10 from saved settings, keeping each port's connect and
' disconnect buttons and the port list in step with whether the port really opened. All ten ports
' pass each received line, tagged with its port number, to ContrallSelector on the UI thread. The
' enable flag and port number of each row in the annunciator, segment and gauge grids are saved to
' and loaded from three settings files through iniObjAnnun, iniObjSeg and iniObjGau. After a save
' or load, annunObj, segTypOne and gaugesObj take the grid contents. Menu handlers switch tabs,
' show the serial settings dialog and connect or disconnect the simulator link.
Imports System.Windows.Forms
Imports System.IO
Imports System.Net.Sockets
Imports FSUIPC

Namespace CockpitX
Partial Public Class MainClass
    Inherits System.Windows.Forms.Form

#Region "Subrutine and Fucntion"


    ''' <summary>
    ''' Opens port 5 with the name and baud rate from My.Settings. Any failure is written to the
    ''' port error box and leaves both buttons as they were.
    ''' </summary>
    Private Sub portOpen_5()
        Try
            ' SerialPort refuses a new PortName while the port is open, so a second call on an
            ' open port fails here and only logs the error.
            SerialPort5.PortName = My.Settings.SrlPort_5
            ' CInt turns a stored text such as "9600" into 9600. A value that is not a number
            ' throws, so the port is never opened.
            SerialPort5.BaudRate = CInt(My.Settings.SrlBud_5)

            ' Open throws if the named port does not exist, is held by another program or cannot
            ' be accessed. The Catch below handles all of these.
            SerialPort5.Open()
            If SerialPort5.IsOpen Then
                ButtonSrlConect_5.Enabled = False
                ButtonSrlDisConect_5.Enabled = True
                ' The list entry gets the label, the port name, the baud rate as text, True for
                ' opened, and the display name stored in SrlPortName_5.
                ListViewContrall("PORT 5", SerialPort5.PortName, SerialPort5.BaudRate.ToString, True, My.Settings.SrlPortName_5)
            Else
                ButtonSrlConect_5.Enabled = True
                ButtonSrlDisConect_5.Enabled = False
            End If
        Catch ex As Exception
            ' Err.Description holds the message of the exception just caught, so each log line
            ' reads like "[PORT 5]" followed by that message.
            TextBoxportError.AppendText("[PORT 5]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Closes port 5. The buttons and the list entry change only when IsOpen is False afterwards.
    ''' </summary>
    Private Sub portCloase_5()
        Try
            SerialPort5.Close()

            ' After a successful Close, IsOpen is False, so the Else branch is the normal path.
            ' This branch only keeps the buttons matching a port that is still open.
            If SerialPort5.IsOpen Then
                ButtonSrlConect_5.Enabled = False
                ButtonSrlDisConect_5.Enabled = True
            Else
                ' False marks the entry as closed. Here the list is updated before the buttons, so
                ' an exception from ListViewContrall leaves the buttons unchanged.
                ListViewContrall("PORT 5", SerialPort5.PortName, SerialPort5.BaudRate.ToString, False, My.Settings.SrlPortName_5)
                ButtonSrlConect_5.Enabled = True
                ButtonSrlDisConect_5.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 5]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as portOpen_5, using port 6 and its SrlPort_6, SrlBud_6 and SrlPortName_6
    ''' settings.
    ''' </summary>
    Private Sub portOpen_6()
        Try
            SerialPort6.PortName = My.Settings.SrlPort_6
            SerialPort6.BaudRate = CInt(My.Settings.SrlBud_6)

            SerialPort6.Open()
            If SerialPort6.IsOpen Then
                ButtonSrlConect_6.Enabled = False
                ButtonSrlDisConect_6.Enabled = True
                ListViewContrall("PORT 6", SerialPort6.PortName, SerialPort6.BaudRate.ToString, True, My.Settings.SrlPortName_6)
            Else
                ButtonSrlConect_6.Enabled = True
                ButtonSrlDisConect_6.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 6]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as portCloase_5, for port 6.
    ''' </summary>
    Private Sub portCloase_6()
        Try
            SerialPort6.Close()

            If SerialPort6.IsOpen Then
                ButtonSrlConect_6.Enabled = False
                ButtonSrlDisConect_6.Enabled = True
            Else
                ListViewContrall("PORT 6", SerialPort6.PortName, SerialPort6.BaudRate.ToString, False, My.Settings.SrlPortName_6)
                ButtonSrlConect_6.Enabled = True
                ButtonSrlDisConect_6.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 6]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as portOpen_5, for port 7 and its own settings.
    ''' </summary>
    Private Sub portOpen_7()
        Try
            SerialPort7.PortName = My.Settings.SrlPort_7
            SerialPort7.BaudRate = CInt(My.Settings.SrlBud_7)

            SerialPort7.Open()
            If SerialPort7.IsOpen Then
                ButtonSrlConect_7.Enabled = False
                ButtonSrlDisConect_7.Enabled = True
                ListViewContrall("PORT 7", SerialPort7.PortName, SerialPort7.BaudRate.ToString, True, My.Settings.SrlPortName_7)
            Else
                ButtonSrlConect_7.Enabled = True
                ButtonSrlDisConect_7.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 7]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Closes port 7 with the same check as portCloase_5.
    ''' </summary>
    Private Sub portCloase_7()
        Try
            SerialPort7.Close()

            If SerialPort7.IsOpen Then
                ButtonSrlConect_7.Enabled = False
                ButtonSrlDisConect_7.Enabled = True
            Else
                ' For ports 7 to 10 the buttons are switched before ListViewContrall runs. An
                ' error in the list update therefore still leaves the buttons showing the port as
                ' closed.
                ButtonSrlConect_7.Enabled = True
                ButtonSrlDisConect_7.Enabled = False
                ListViewContrall("PORT 7", SerialPort7.PortName, SerialPort7.BaudRate.ToString, False, My.Settings.SrlPortName_7)
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 7]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as portOpen_5, for port 8.
    ''' </summary>
    Private Sub portOpen_8()
        Try
            SerialPort8.PortName = My.Settings.SrlPort_8
            SerialPort8.BaudRate = CInt(My.Settings.SrlBud_8)

            SerialPort8.Open()
            If SerialPort8.IsOpen Then
                ButtonSrlConect_8.Enabled = False
                ButtonSrlDisConect_8.Enabled = True
                ListViewContrall("PORT 8", SerialPort8.PortName, SerialPort8.BaudRate.ToString, True, My.Settings.SrlPortName_8)
            Else
                ButtonSrlConect_8.Enabled = True
                ButtonSrlDisConect_8.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 8]" & Err.Description & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portCloase_7, for port 8.
    ''' </summary>
    Private Sub portCloase_8()
        Try
            SerialPort8.Close()

            If SerialPort8.IsOpen Then
                ButtonSrlConect_8.Enabled = False
                ButtonSrlDisConect_8.Enabled = True
            Else
                ButtonSrlConect_8.Enabled = True
                ButtonSrlDisConect_8.Enabled = False
                ListViewContrall("PORT 8", SerialPort8.PortName, SerialPort8.BaudRate.ToString, False, My.Settings.SrlPortName_8)
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 8]" & Err.Description & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as portOpen_5, for port 9.
    ''' </summary>
    Private Sub portOpen_9()
        Try
            SerialPort9.PortName = My.Settings.SrlPort_9
            SerialPort9.BaudRate = CInt(My.Settings.SrlBud_9)

            SerialPort9.Open()
            If SerialPort9.IsOpen Then
                ButtonSrlConect_9.Enabled = False
                ButtonSrlDisConect_9.Enabled = True
                ListViewContrall("PORT 9", SerialPort9.PortName, SerialPort9.BaudRate.ToString, True, My.Settings.SrlPortName_9)
            Else
                ButtonSrlConect_9.Enabled = True
                ButtonSrlDisConect_9.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 9]" & Err.Description & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portCloase_7, for port 9.
    ''' </summary>
    Private Sub portCloase_9()
        Try
            SerialPort9.Close()

            If SerialPort9.IsOpen Then
                ButtonSrlConect_9.Enabled = False
                ButtonSrlDisConect_9.Enabled = True
            Else
                ButtonSrlConect_9.Enabled = True
                ButtonSrlDisConect_9.Enabled = False
                ListViewContrall("PORT 9", SerialPort9.PortName, SerialPort9.BaudRate.ToString, False, My.Settings.SrlPortName_9)
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 9]" & Err.Description & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portOpen_5, for port 10. Its log prefix is "[PORT 10]".
    ''' </summary>
    Private Sub portOpen_10()
        Try
            SerialPort10.PortName = My.Settings.SrlPort_10
            SerialPort10.BaudRate = CInt(My.Settings.SrlBud_10)

            SerialPort10.Open()
            If SerialPort10.IsOpen Then
                ButtonSrlConect_10.Enabled = False
                ButtonSrlDisConect_10.Enabled = True
                ListViewContrall("PORT 10", SerialPort10.PortName, SerialPort10.BaudRate.ToString, True, My.Settings.SrlPortName_10)
            Else
                ButtonSrlConect_10.Enabled = True
                ButtonSrlDisConect_10.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 10]" & Err.Description & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portCloase_7, for port 10.
    ''' </summary>
    Private Sub portCloase_10()
        Try
            SerialPort10.Close()

            If SerialPort10.IsOpen Then
                ButtonSrlConect_10.Enabled = False
                ButtonSrlDisConect_10.Enabled = True
            Else
                ButtonSrlConect_10.Enabled = True
                ButtonSrlDisConect_10.Enabled = False
                ListViewContrall("PORT 10", SerialPort10.PortName, SerialPort10.BaudRate.ToString, False, My.Settings.SrlPortName_10)
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 10]" & Err.Description & vbNewLine)
        End Try
    End Sub

#End Region

#Region "Serial data recieved and serial ports"

    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, not the UI thread. ReadLine blocks
    ''' until the port's NewLine text arrives and returns the line without it. Each event reads one
    ''' line.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim incoming As String = SerialPort1.ReadLine
        Dim port As PortData
        port.Key = incoming
        ' The ID tells ContrallSelector which port sent the line. Each handler sets the number
        ' that matches its own port.
        port.ID = 1
        Dim ContrallSelect As New myDataDelegate1(AddressOf ContrallSelector)
        ' BeginInvoke queues ContrallSelector for the UI thread and returns at once, so Close on
        ' the UI thread never waits for a reader that waits for the UI thread. Lines are handled
        ' in the order they arrive.
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    ''' <summary>
    ''' Same as port 1, with ID 2. Each port has its own delegate type, but every one of them points
    ''' at ContrallSelector.
    ''' </summary>
    Private Sub SerialPort2_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort2.DataReceived
        Dim incoming As String = SerialPort2.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 2
        Dim ContrallSelect As New myDataDelegate2(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    ''' <summary>
    ''' Port 3 uses the same read-and-queue steps with ID 3.
    ''' </summary>
    Private Sub SerialPort3_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort3.DataReceived
        Dim incoming As String = SerialPort3.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 3
        Dim ContrallSelect As New mydataDelegate3(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    Private Sub SerialPort4_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort4.DataReceived
        Dim incoming As String = SerialPort4.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 4
        Dim ContrallSelect As New myDataDelegate4(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    ''' <summary>
    ''' Ports 5 to 10 follow the same pattern. Only the port object, the delegate type and the ID
    ''' differ.
    ''' </summary>
    Private Sub SerialPort5_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort5.DataReceived
        Dim incoming As String = SerialPort5.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 5
        Dim ContrallSelect As New myDataDelegate5(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    Private Sub SerialPort6_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort6.DataReceived
        Dim incoming As String = SerialPort6.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 6
        Dim ContrallSelect As New myDataDelegate6(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    Private Sub SerialPort7_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort7.DataReceived
        Dim incoming As String = SerialPort7.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 7
        Dim ContrallSelect As New myDataDelegate7(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    Private Sub SerialPort8_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort8.DataReceived
        Dim incoming As String = SerialPort8.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 8
        Dim ContrallSelect As New myDataDelegate8(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    Private Sub SerialPort9_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort9.DataReceived
        Dim incoming As String = SerialPort9.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 9
        Dim ContrallSelect As New myDataDelegate9(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
    ''' <summary>
    ''' The highest ID is 10, which matches the limit of 11 used when port numbers are coloured in
    ''' the grids.
    ''' </summary>
    Private Sub SerialPort10_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort10.DataReceived
        Dim incoming As String = SerialPort10.ReadLine
        Dim port As PortData
        port.Key = incoming
        port.ID = 10
        Dim ContrallSelect As New myDataDelegate10(AddressOf ContrallSelector)
        Me.BeginInvoke(ContrallSelect, port)
    End Sub
#End Region

#Region ""

    ''' <summary>
    ''' Brings the monitor page, TabPage6, to the front of the main tab control.
    ''' </summary>
    Private Sub MonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorToolStripMenuItem.Click
        TabControlMain.SelectTab(TabPage6)
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so this handler returns only after the serial settings window is
    ''' closed.
    ''' </summary>
    Private Sub SerialPortContrallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialPortContrallToolStripMenuItem.Click
        SerialSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Resets the enable cell (column 1) and port cell (column 5) of one grid to 0, after a message
    ''' box. The message is modal, so the cells change only after the user dismisses it.
    ''' </summary>
    Private Sub clearTable(ByVal tbleName As Byte)
        ' 1 selects the annunciator grid, 3 the segment grid and 4 the gauge grid. 2 and any other
        ' value change nothing. There is no Try, so a missing row throws to the caller.
        Select Case tbleName
            Case 1
                MsgBox("All Annunciator Data is Cleared")
                ' The bound is inclusive, so the grid needs GridTable_Annun_Length + 1 rows. A
                ' length of 5 touches rows 0 to 5.
                For i = 0 To GridTable_Annun_Length
                    DataGridViewMain_Annun.Rows(i).Cells(1).Value = 0
                    DataGridViewMain_Annun.Rows(i).Cells(5).Value = 0
                Next
            Case 2

            Case 3
                MsgBox("All Segment Data is Cleared")
                ' The segment grid is cleared over the fixed rows 0 to 10, which is 11 rows, not
                ' over GridTable_Segment_Length.
                For i = 0 To 10
                    DataGridViewSegmentDisp.Rows(i).Cells(1).Value = 0
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Value = 0
                Next
            Case 4
                MsgBox("All Gauges Data is Cleared")
                ' The gauge grid is cleared over the fixed rows 0 to 10 as well.
                For i = 0 To 10
                    DataGridViewGauges.Rows(i).Cells(1).Value = 0
                    DataGridViewGauges.Rows(i).Cells(5).Value = 0
                Next


        End Select

    End Sub
#End Region

#Region "Setting and"

    ''' <summary>
    ''' Writes each annunciator row to iniObjAnnun as section "RowN", with key "Enable" set to "1"
    ''' or "0" and key "Port" set to the cell's number. Port cells are recoloured as they are
    ''' written.
    ''' </summary>
    Private Sub SettingSaveGid_Ann()
        ' Any exception ends the loop at that row and is shown in a message box. Rows already
        ' written stay written, and later rows keep their previous values in the file.
        Try
            ' Runs from row 0 through GridTable_Annun_Length inclusive, the same range the load
            ' routine reads back.
            For i As Integer = 0 To GridTable_Annun_Length

                'Save all Checbox State
                Dim state = CBool(DataGridViewMain_Annun.Rows(i).Cells(1).Value)
                ' CBool of an empty cell is False, so a row whose checkbox was never set is saved
                ' as "0".
                If state Then
                    iniObjAnnun.WriteString("Row" & i.ToString, "Enable", "1")
                ElseIf state = False Then
                    iniObjAnnun.WriteString("Row" & i.ToString, "Enable", "0")
                End If

                'Save all Port numbers State
                Dim PortKey As Integer = CInt(DataGridViewMain_Annun.Rows(i).Cells(5).Value)
                ' Ports up to 10, including 0 and negative values, are shown in black. 11 and
                ' above are shown in red. Both branches write the number as it is, so 12 is stored
                ' as "12" and the cell turns red.
                If PortKey < 11 Then
                    iniObjAnnun.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewMain_Annun.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    iniObjAnnun.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewMain_Annun.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the annunciator grid from iniObjAnnun, row by row, using the same section and key
    ''' names as the save routine.
    ''' </summary>
    Private Sub SettingLoadGid_Ann()
        Try
            ' The loop reads as many rows as the save writes. If the grid has fewer rows, the
            ' Rows(i) lookup throws and loading stops there.
            For i As Integer = 0 To GridTable_Annun_Length

                'SAVE LOAD CHECKBOX SETTINGS
                Dim enabled As Boolean = iniObjAnnun.GetBoolean("Row" & i.ToString, "Enable", False)
                ' GetBoolean defaults to False when the key is missing.
                If enabled Then
                    DataGridViewMain_Annun.Rows(i).Cells(1).Value = True
                ElseIf Not enabled Then
                    DataGridViewMain_Annun.Rows(i).Cells(1).Value = False
                End If

                'SAVE LOAD Port SETTINGS
                Dim PortKey As Integer = iniObjAnnun.GetInteger("Row" & i.ToString, "Port", 1)
                ' A missing "Port" key reads as 1, so the cell shows 1 in black. The colour rule
                ' is the same as in the save routine, so a loaded 15 appears red.
                If PortKey < 11 Then
                    DataGridViewMain_Annun.Rows(i).Cells(5).Value = PortKey
                    DataGridViewMain_Annun.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    DataGridViewMain_Annun.Rows(i).Cells(5).Value = PortKey
                    DataGridViewMain_Annun.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            ' As in the save routines, a failure is shown to the user. The loop still stops at the
            ' failing row.
            MsgBox(Err.Description)

        End Try
    End Sub


#Region ""
    ''' <summary>
    ''' Same save steps as the annunciator grid, for DataGridViewSegmentDisp into iniObjSeg over
    ''' rows 0 to GridTable_Segment_Length.
    ''' </summary>
    Private Sub SettingSaveGid_Seg()
        Try
            For i As Integer = 0 To GridTable_Segment_Length

                'Save all Checbox State
                Dim state = CBool(DataGridViewSegmentDisp.Rows(i).Cells(1).Value)
                If state Then
                    iniObjSeg.WriteString("Row" & i.ToString, "Enable", "1")
                ElseIf state = False Then
                    iniObjSeg.WriteString("Row" & i.ToString, "Enable", "0")
                End If

                'Save all Port numbers State
                Dim PortKey As Integer = CInt(DataGridViewSegmentDisp.Rows(i).Cells(5).Value)
                ' Same colouring as the annunciator save: ports up to 10 are black, larger ones
                ' red, and the value is written either way.
                If PortKey < 11 Then
                    iniObjSeg.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    iniObjSeg.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Same load steps as the annunciator grid, for the segment grid from iniObjSeg.
    ''' </summary>
    Private Sub SettingLoadGid_Seg()
        Try
            For i As Integer = 0 To GridTable_Segment_Length

                'SAVE LOAD CHECKBOX SETTINGS
                Dim enabled As Boolean = iniObjSeg.GetBoolean("Row" & i.ToString, "Enable", False)
                If enabled Then
                    DataGridViewSegmentDisp.Rows(i).Cells(1).Value = True
                ElseIf Not enabled Then
                    DataGridViewSegmentDisp.Rows(i).Cells(1).Value = False
                End If

                'SAVE LOAD Port SETTINGS
                Dim PortKey As Integer = iniObjSeg.GetInteger("Row" & i.ToString, "Port", 1)
                ' A missing port key gives 1. Values of 11 or more load as they are but turn red.
                If PortKey < 11 Then
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Value = PortKey
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Value = PortKey
                    DataGridViewSegmentDisp.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            MsgBox(Err.Description)

        End Try
    End Sub
#End Region


#Region ""
    ''' <summary>
    ''' Same save steps for DataGridViewGauges into iniObjGau over rows 0 to
    ''' GridTable_Gauges_Length.
    ''' </summary>
    Private Sub SettingSaveGid_Gau()
        Try
            For i As Integer = 0 To GridTable_Gauges_Length

                'Save all Checbox State
                Dim state = CBool(DataGridViewGauges.Rows(i).Cells(1).Value)
                If state Then
                    iniObjGau.WriteString("Row" & i.ToString, "Enable", "1")
                ElseIf state = False Then
                    iniObjGau.WriteString("Row" & i.ToString, "Enable", "0")
                End If

                'Save all Port numbers State
                Dim PortKey As Integer = CInt(DataGridViewGauges.Rows(i).Cells(5).Value)
                ' Port numbers of 11 or more are written unchanged and only marked red.
                If PortKey < 11 Then
                    iniObjGau.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewGauges.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    iniObjGau.WriteString("Row" & i.ToString, "Port", PortKey)
                    DataGridViewGauges.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            MsgBox(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Same load steps for the gauge grid from iniObjGau.
    ''' </summary>
    Private Sub SettingLoadGid_Gau()
        Try
            For i As Integer = 0 To GridTable_Gauges_Length

                'SAVE LOAD CHECKBOX SETTINGS
                Dim enabled As Boolean = iniObjGau.GetBoolean("Row" & i.ToString, "Enable", False)
                If enabled Then
                    DataGridViewGauges.Rows(i).Cells(1).Value = True
                ElseIf Not enabled Then
                    DataGridViewGauges.Rows(i).Cells(1).Value = False
                End If

                'SAVE LOAD Port SETTINGS
                Dim PortKey As Integer = iniObjGau.GetInteger("Row" & i.ToString, "Port", 1)
                ' A missing key loads as port 1 in black.
                If PortKey < 11 Then
                    DataGridViewGauges.Rows(i).Cells(5).Value = PortKey
                    DataGridViewGauges.Rows(i).Cells(5).Style.ForeColor = Color.Black
                Else
                    DataGridViewGauges.Rows(i).Cells(5).Value = PortKey
                    DataGridViewGauges.Rows(i).Cells(5).Style.ForeColor = Color.Red
                End If
            Next
        Catch ee As Exception
            MsgBox(Err.Description)

        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Saves the three grids in a fixed order: annunciator, segment, then gauges. Each save routine
    ''' catches its own errors, so a failure in one grid does not stop the others.
    ''' </summary>
    Private Sub TableSaveGridSetting()
        If File.Exists(annunPath) Then
            ' The annunciator save runs only after its file exists, so iniObjAnnun always writes
            ' into an existing file.
            SettingSaveGid_Ann()
        Else
            MsgBox("New setting file is created!", MsgBoxStyle.Information)
            ' File.Create returns an open FileStream. Closing it at once releases the new empty
            ' file before the ini object writes to it.
            File.Create(annunPath).Close()
            SettingSaveGid_Ann()
        End If

        ' The segment file goes through the same check, create-if-missing step and save.
        If File.Exists(segPath) Then
            SettingSaveGid_Seg()
        Else
            MsgBox("New setting file is created!", MsgBoxStyle.Information)
            File.Create(segPath).Close()
            SettingSaveGid_Seg()
        End If

        ' The gauge file goes through the same check, create-if-missing step and save.
        If File.Exists(gauPath) Then
            SettingSaveGid_Gau()
        Else
            MsgBox("New setting file is created!", MsgBoxStyle.Information)
            File.Create(gauPath).Close()
            SettingSaveGid_Gau()
        End If

        ' These three calls run only after all three files have been written. A card that is not a
        ' number from 0 to 255 stops them with a message.
        Try
            annunObj.setMydata()
            segTypOne.SetMySegmentData()
            gaugesObj.SetMyGaugesData()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the three grids from their files. A missing file only shows an error, and that grid
    ''' keeps whatever it showed before.
    ''' </summary>
    Private Sub TableLoadGridSetting()

        ' Only an existing annunciator file is read. A missing one leaves the annunciator grid as
        ' it was.
        If File.Exists(annunPath) Then
            SettingLoadGid_Ann()
        Else
            ' No file is created on load. The annunciator file appears only when
            ' TableSaveGridSetting runs.
            MsgBox("Annunciator Setting could not be loaded", MsgBoxStyle.Critical)
        End If

        If File.Exists(segPath) Then
            SettingLoadGid_Seg()
        Else
            ' A missing segment file leaves the segment grid as it was.
            MsgBox("Segment Setting could not be loaded", MsgBoxStyle.Critical)
        End If

        If File.Exists(gauPath) Then
            SettingLoadGid_Gau()
        Else
            MsgBox("Gauges Setting could not be loaded", MsgBoxStyle.Critical)
        End If

        ' These calls run even if some files were missing, so they see the current grid contents. A
        ' card that is not a number from 0 to 255 stops them with a message.
        Try
            ' Here segments are applied before annunciators, the reverse of the save path. An
            ' exception in an earlier call skips the calls after it.
            segTypOne.SetMySegmentData()
            annunObj.setMydata()
            gaugesObj.SetMyGaugesData()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Connecting is handed entirely to CoptcOpenFSUIPC.
    ''' </summary>
    Public Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        CoptcOpenFSUIPC()
    End Sub
    ''' <summary>
    ''' SimConnnectState is set to False before CoptcCloseFSUIPC runs, so any code that reads the
    ''' flag sees the link as down during the close as well as after it.
    ''' </summary>
    Public Sub DisconnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectToolStripMenuItem.Click
        SimConnnectState = False

        CoptcCloseFSUIPC()
    End Sub


#Region ""
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try


    End Sub
#End Region


End Class
End Namespace
