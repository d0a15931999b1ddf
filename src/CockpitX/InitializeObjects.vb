' Reads cockpit switch positions from the simulator through FSUIPC offsets and shows them as text
' labels in the main switch grid, and writes command values that open or close switch guard
' covers. Offsets fall into named groups: the "switch" ones are read by switchStates, while eFS
' alone belongs to "init" and is written by the guard methods. Each byte read from a "switch"
' offset is used directly as an index into one of the label arrays, so each array's order must
' match the simulator's numbering. init only runs switchStates, and the two toggle methods are the
' public entry points for guard commands.
Imports FSUIPC


Namespace CockpitX
Public Class InitializeObjects
    ' ********  Offset Frame
    Dim eFS As Offset(Of Long) = New Offset(Of Long)("init", &H3110)
    ' ******* FSX Switch Toggle Status Control
    Dim IrsDisSel() As String = {"[ TEST ]", "[ TK/GS ]", "[ PPOS ]", "[ WIND ]", "[ HDG/HTS ]"}
    Dim IrsSystemDis() As String = {" [LEFT] ", " [RIGHT] "}

    ''' <summary>
    ''' Shared by both IRS mode selectors; a byte of 3 shows "[ ATT ]".
    ''' </summary>
    Dim irsModeSel() As String = {"[ OFF ]", "[ ALIGN ]", "[ NAV ]", "[ ATT ]"}
    ''' <summary>
    ''' Two-position text: 0 gives " [OFF] " and 1 gives " [ON] ".
    ''' </summary>
    Dim switchState() As String = {" [OFF] ", " [ON] "}
    ''' <summary>
    ''' Three-position text for the alternate flaps control switch and the NAV/DIS selectors,
    ''' indexed 0 to 2.
    ''' </summary>
    Dim switchState3p() As String = {" [LEFT] ", " [CENTER] ", " [RIGHT] "}

    ''' <summary>
    ''' One-byte offsets in the "switch" group, refreshed together by each
    ''' FSUIPCConnection.Process("switch") call.
    ''' </summary>
    Dim IRS_DisplaySelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6420)
    Dim IRS_SysDisplay_R As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6421)
    Dim IRS_ModeSelector_L As Offset(Of Byte) = New Offset(Of Byte)("switch", &H642B)
    Dim IRS_ModeSelector_R As Offset(Of Byte) = New Offset(Of Byte)("switch", &H642C)
    Dim COMM_ServiceInterphoneSw As Offset(Of Byte) = New Offset(Of Byte)("switch", &H642E)
    Dim ENG_EECSwitch_1 As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6430)
    Dim ENG_EECSwitch_2 As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6431)
    Dim OXY_SwNormal As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6439)
    Dim FLTREC_SwNormal As Offset(Of Byte) = New Offset(Of Byte)("switch", &H643E)

    Dim FCTL_FltControl_SW_1 As Offset(Of Byte) = New Offset(Of Byte)(&H6440)
    Dim FCTL_FltControl_SW_2 As Offset(Of Byte) = New Offset(Of Byte)(&H6441)
    Dim FCTL_Spoiler_Sw_1 As Offset(Of Byte) = New Offset(Of Byte)(&H6442)
    Dim FCTL_Spoiler_Sw_2 As Offset(Of Byte) = New Offset(Of Byte)(&H6443)
    Dim FCTL_YawDamper_Sw As Offset(Of Byte) = New Offset(Of Byte)(&H6444)
    Dim FCTL_AltnFlaps_Sw_ARM As Offset(Of Byte) = New Offset(Of Byte)(&H6445)
    Dim FCTL_AltnFlaps_Control_Sw As Offset(Of Byte) = New Offset(Of Byte)(&H6446)

    Dim NAVDIS_VHFNavSelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6451)
    Dim NAVDIS_IRSSelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6452)
    Dim NAVDIS_FMCSelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6453)
    Dim NAVDIS_SourceSelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6454)
    Dim NAVDIS_ControlPaneSelector As Offset(Of Byte) = New Offset(Of Byte)("switch", &H6455)


    Dim ELEC_GrdPwrSw As Offset(Of Byte) = New Offset(Of Byte)(&H647F)

    Dim ELEC_BusTransSw_AUTO As Offset(Of Byte) = New Offset(Of Byte)(&H6480)
    Dim ELEC_GenSw_1 As Offset(Of Byte) = New Offset(Of Byte)(&H6481)
    Dim ELEC_GenSw_2 As Offset(Of Byte) = New Offset(Of Byte)(&H6482)
    Dim ELEC_APUGenSw_1 As Offset(Of Byte) = New Offset(Of Byte)(&H6483)
    Dim ELEC_APUGenSw_2 As Offset(Of Byte) = New Offset(Of Byte)(&H6484)
    Dim ELEC_IDGDisconnectSw_1 As Offset(Of Byte) = New Offset(Of Byte)(&H647B)
    Dim ELEC_IDGDisconnectSw_2 As Offset(Of Byte) = New Offset(Of Byte)(&H647C)
    Dim ELEC_StandbyPowerSelector As Offset(Of Byte) = New Offset(Of Byte)(&H647D)
    Dim ELEC_DCMeterSelector As Offset(Of Byte) = New Offset(Of Byte)(&H6473)
    Dim ELEC_ACMeterSelector As Offset(Of Byte) = New Offset(Of Byte)(&H6474)
    Dim ELEC_BatSelector As Offset(Of Byte) = New Offset(Of Byte)(&H6475)
    Dim ELEC_CabUtilSw As Offset(Of Byte) = New Offset(Of Byte)(&H6476)
    Dim ELEC_IFEPassSeatSw As Offset(Of Byte) = New Offset(Of Byte)(&H6477)



    ''' <summary>
    ''' Performs only the initial grid fill; guard covers are not touched here.
    ''' </summary>
    Public Sub init()
        switchStates()
    End Sub

    ''' <summary>
    ''' Writes the label into column 3 of the given row, so RowNo must exist in DataGridViewSwitches
    ''' or the call throws. Every call also forces both engine starter checkboxes to Checked, so
    ''' each row update re-checks them.
    ''' </summary>
    Private Sub grdInUpdate(ByVal RowNo As Integer, ByVal cellValue As String)
        MainClass.DataGridViewSwitches.Rows(RowNo).Cells(3).Value = cellValue
        MainClass.CheckBox_Engine_Starter1.CheckState = CheckState.Checked
        MainClass.CheckBox_Engine_Starte2.CheckState = CheckState.Checked

    End Sub

    ''' <summary>
    ''' guardStep is narrowed to Byte here, outside the Try in gaurdOpen, so a value below 0 or above
    ''' 255 throws to the caller.
    ''' </summary>
    Public Sub toggleGaurdOpen(ByVal guardStep As Integer)
        gaurdOpen(guardStep)
    End Sub

    ''' <summary>
    ''' guardStep is narrowed to Byte here, outside the Try in GaurdClose, so a value below 0 or above
    ''' 255 throws to the caller.
    ''' </summary>
    Public Sub toggleGaurdClose(ByVal guardStep As Integer)
        GaurdClose(guardStep)
    End Sub

    ' Open the safeguard covers
    Private Sub gaurdOpen(ByVal guardStep As Byte)

        ' Any exception from the write or from Process is swallowed, so a failed or absent FSUIPC
        ' connection gives the caller no sign of failure.
        Try
            ' Each case string is compared numerically with guardStep; a number outside 1–21 leaves
            ' eFS unchanged, yet the group is still processed.
            Select Case guardStep

                'Guard Open
                ' Cockpit Voice Recorder Switch Normal 
                Case "1"
                    ' Each open value equals the matching close value in GaurdClose plus
                    ' 4294967296, for example 4295037817 = 70521 + 4294967296. Open and close
                    ' therefore share the low 32 bits and differ only above them.
                    eFS.Value = 4295037817


                    ' Cockpit Voice Recorder Switch GND CTL
                Case "2"
                    eFS.Value = 4295037195


                    ' Red FAULT light Push Button 
                Case "3"
                    eFS.Value = 4295037198

                    ' Red FAULT light Push Button RESET
                Case "4"
                    eFS.Value = 4295037193


                    ' Red FAULT light Push Button
                Case "5"
                    eFS.Value = 4295037227

                Case "6"
                    eFS.Value = 4295037007

                Case "7"
                    eFS.Value = 4295037009

                Case "8"
                    eFS.Value = 4295036994

                Case "9"
                    eFS.Value = 4295036996

                Case "10"
                    eFS.Value = 4295037002


                Case "11"
                    eFS.Value = 4295036930

                Case "12"
                    eFS.Value = 4295036939

                Case "13"
                    eFS.Value = 4295036941

                Case "14"
                    eFS.Value = 4295036943


                Case "15"
                    eFS.Value = 4295036947

                Case "16"
                    eFS.Value = 4295037029


                Case "17"
                    eFS.Value = 4295037430


                Case "18"
                    eFS.Value = 4295037432


                Case "19"
                    eFS.Value = 4295037434


                Case "20"
                    eFS.Value = 4295037758


                Case "21"
                    eFS.Value = 4295037695

            End Select
            ' Sends the staged eFS value. Because eFS is the only offset in "init", this call
            ' writes just the guard command chosen above.
            FSUIPCConnection.Process("init")
        Catch ex As Exception

        End Try

    End Sub

    ' close the safeguard covers
    Private Sub GaurdClose(ByVal guardStep As Byte)

        ' Same handling as gaurdOpen: failures are silently dropped.
        Try
            ' Matched the same way as the open case. guardStep 1 to 21 picks a value, and any
            ' other number leaves the previous eFS value in place.
            Select Case guardStep

                'Guard Close
                Case "1"
                    ' Close values fit in 32 bits, but the L suffix keeps them Long to match eFS.
                    eFS.Value = 70521L


                Case "2"
                    eFS.Value = 69899L


                Case "3"
                    eFS.Value = 69902L


                Case "4"
                    eFS.Value = 69897L


                Case "5"
                    eFS.Value = 69931L

                Case "6"
                    eFS.Value = 69711L


                Case "7"
                    eFS.Value = 69713L

                Case "8"
                    eFS.Value = 69698L


                Case "9"
                    eFS.Value = 69700L

                Case "10"
                    eFS.Value = 69706L


                Case "11"
                    eFS.Value = 69634L


                Case "12"
                    eFS.Value = 69643L


                Case "13"
                    eFS.Value = 69645L


                Case "14"
                    eFS.Value = 69647L


                Case "15"
                    eFS.Value = 69651L


                Case "16"
                    eFS.Value = 69733L


                Case "17"
                    eFS.Value = 70134L

                Case "18"
                    eFS.Value = 70136L


                Case "19"
                    eFS.Value = 70138L


                Case "20"
                    eFS.Value = 70462L


                Case "21"
                    eFS.Value = 70399L



            End Select
            ' Writes the close command staged in eFS.
            FSUIPCConnection.Process("init")
        Catch ex As Exception

        End Try

    End Sub

    'Initial Switch Status Set
    Public Sub switchStates()
        ' An exception anywhere aborts the remaining rows, including one from an out-of-range byte
        ' used as an index. Rows already written keep their new labels.
        Try
            ' Reads the current bytes of every "switch" offset so that the .Value reads below
            ' reflect the simulator state.
            FSUIPCConnection.Process("switch")
            ' Grid row numbers are fixed; row 3 gets the display selector, so a byte of 0 shows "[
            ' TEST ]".
            grdInUpdate(3, IrsDisSel(IRS_DisplaySelector.Value))
            ' IrsSystemDis has only two entries, so only bytes 0 and 1 produce a label here.
            grdInUpdate(4, IrsSystemDis(IRS_SysDisplay_R.Value))
            grdInUpdate(6, irsModeSel(IRS_ModeSelector_L.Value))
            grdInUpdate(7, irsModeSel(IRS_ModeSelector_R.Value))

            ' Byte 0 or 1 maps to OFF or ON; 2 or more throws and ends the fill.
            grdInUpdate(20, switchState(ENG_EECSwitch_1.Value))
            grdInUpdate(21, switchState(ENG_EECSwitch_2.Value))

            grdInUpdate(52, switchState(FCTL_FltControl_SW_1.Value))
            grdInUpdate(53, switchState(FCTL_FltControl_SW_2.Value))
            grdInUpdate(54, switchState(FCTL_AltnFlaps_Sw_ARM.Value))
            ' The alternate flaps control switch has three positions, so it uses switchState3p
            ' instead of switchState.
            grdInUpdate(55, switchState3p(FCTL_AltnFlaps_Control_Sw.Value))
            grdInUpdate(56, switchState(FCTL_Spoiler_Sw_1.Value))
            grdInUpdate(57, switchState(FCTL_Spoiler_Sw_2.Value))
            grdInUpdate(58, switchState(FCTL_YawDamper_Sw.Value))
            grdInUpdate(61, switchState3p(NAVDIS_VHFNavSelector.Value))
            grdInUpdate(62, switchState3p(NAVDIS_IRSSelector.Value))
            grdInUpdate(63, switchState3p(NAVDIS_FMCSelector.Value))
            grdInUpdate(64, switchState3p(NAVDIS_SourceSelector.Value))
            grdInUpdate(65, switchState3p(NAVDIS_ControlPaneSelector.Value))

            FSUIPCConnection.Process("switch")
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
