' Reads cockpit gauge needle offsets through FSUIPC, scales each one by a constant taken from
' My.Settings, shows the result in column 3 of MainClass.DataGridViewGauges and, when the gauge's
' row is enabled, sends it over serial as a tagged message such as "$A50". SetMyGaugesData copies
' each row's enable flag and port from the grid into the public rowN fields, and GaugesDisplay
' reads those fields for every send, so the rowN fields are the state the two methods share. Each
' gauge keeps its last value in a private field and is shown or sent again only when a new reading
' differs. On an FSUIPC send-message failure, GaugesDisplay stops TimerGauges and closes the
' connection.
Namespace ZenteRa
Public Class gauges


    ''' <summary>
    ''' A single serial object serves every gauge, and each send passes its row's port, so different
    ''' gauges can go out on different ports through it.
    ''' </summary>
    Private srlObject As New SerialCommunication
    ''' <summary>
    ''' Every offset here is in the "gaugs" group, so its Value only changes when Process("gaugs")
    ''' runs in GaugesDisplay.
    ''' </summary>
    Dim OXY_Needle As New FSUIPC.Offset(Of Byte)("gaugs", &H6438)
    ''' <summary>
    ''' Most fields with a leading underscore hold the last value processed for a gauge, and
    ''' GaugesDisplay compares each new scaled reading with them so an unchanged needle is not
    ''' resent. Because this one starts at 0, a first reading that scales to 0 is never sent.
    ''' </summary>
    Dim _OXY_Needle As Byte = 0
    Dim _oxySend As Integer
    ''' <summary>
    ''' Each scaling constant is read from My.Settings once, when this instance is created, so a
    ''' later change to a setting does not affect an existing gauges object.
    ''' </summary>
    Dim oxyConst As Double = My.Settings.Setting_Crew_Oxy_Pressure_Gauge
    Dim FuelTempNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6458)
    Dim _FuelTempNeedle As Single = 0
    Dim _fualgaugeSend As Integer
    Dim FueltempNeedleConstant As Double = My.Settings.Setting_Fual_Tepmp
    Dim APU_EGTNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H648C)
    ''' <summary>
    ''' Because this cache starts at 15253, a first reading that scales to any other value counts as
    ''' a change, so it is shown and sent on the first pass.
    ''' </summary>
    Dim _APU_EGTNeedle As Single = 15253
    Dim APU_EGT_NeedleConstant As Double = My.Settings.Setting_EGT_Gauge
    Dim egtSend As Integer
    Dim AIR_CabinAltNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6C24)
    Dim _AIR_CabinAltNeedle As Integer = 456
    Dim _Air_Cabin_Ndl_1 As Integer = 222256
    Dim air_CabinNdl_constant_1 As Double = My.Settings.Setting_Alt_Pressure_Gauge_Ndl_1
    Dim AIR_CabinDPNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6C28)
    Dim _AIR_CabinDPNeedle As Integer = 145
    Dim _Air_Cabin_Ndl_2 As Integer = 1216512
    Dim air_CabinNdl_constant_2 As Double = My.Settings.Setting_Alt_Pressure_Gauge_Ndl_2
    Dim AIR_TempNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6C34)
    Dim _AIR_TempNeedle As Single
    Dim _airTempNeedleSend As Integer
    Dim airTempConst As Integer = My.Settings.Setting_Air_Tempature_
    Dim AIR_DuctPressNdl1 As New FSUIPC.Offset(Of Single)("gaugs", &H6C38)
    ''' <summary>
    ''' This cache is kept as a string and compared with the text of the formatted value, unlike the
    ''' numeric caches of the other gauges.
    ''' </summary>
    Dim _AIR_DuctPressNdl1 As String
    Dim _AIR_DuctPressNdl1Send As Integer
    Dim airDuctPres_1_Const As Integer = My.Settings.Setting_Duct_Press_Ndel_1
    ''' <summary>
    ''' Reads 8 bytes starting one byte after the 4-byte offset &amp;H6C38, so it overlaps that
    ''' value. GaugesDisplay divides the raw number down before using it.
    ''' </summary>
    Dim AIR_DuctPressNdl2 As New FSUIPC.Offset(Of Int64)("gaugs", &H6C39)
    Dim _AIR_DuctPressNdl2 As Integer = 1256
    Dim _AIR_DuctPressNdl2Send As String = 25
    Dim airDuctPres_2_Const As Integer = My.Settings.Setting_Duct_Press_Ndel_2
    Dim AIR_CabinVSNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6C2C)
    Dim AIR_CabinVSNeedleSnd As Single = 125
    Dim _AIR_CabinVSNeedle As Single = 10
    Dim myCabDiff As Integer = 25
    Dim airCabinConstant As Double = My.Settings.Setting_Press_Diff_Gauge
    Dim AIR_CabinValveNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6C30)
    Dim _AIR_CabinValveNeedle As Single = 32
    Dim AIR_CabinValveNeedleSnd As Single = 34
    Dim myCabinValve As Integer = 5
    Dim AIR_CabinValveNeedleConstant As Double = My.Settings.Setting_Manual_Valve_
    Dim MAIN_TEFlapsNeedleL As New FSUIPC.Offset(Of Integer)("gaugs", &H6568)
    Dim _MAIN_TEFlapsNeedleL As Integer = 2
    Dim _MAIN_TEFlapsNeedleLSnd As Integer = 2356
    Dim mainFlapsLConst As Double = My.Settings.Setting_Flaps_Gauge_L
    ''' <summary>
    ''' Like AIR_DuctPressNdl2, this reads 8 bytes starting one byte into the 4-byte left flaps
    ''' offset &amp;H6568, so the two overlap. GaugesDisplay scales the raw number down and does not
    ''' send results below zero.
    ''' </summary>
    Dim MAIN_TEFlapsNeedleR As New FSUIPC.Offset(Of Int64)("gaugs", &H6569)
    Dim _MAIN_TEFlapsNeedleR As Integer = 456
    Dim _MAIN_TEFlapsNeedleRSnd As Integer = 456458
    Dim mainFlapsR As Double = My.Settings.Setting_Flaps_Gauge_R
    Dim MAIN_BrakePressNeedle As New FSUIPC.Offset(Of Single)("gaugs", &H6578)
    Dim _MAIN_BrakePressNeedle As Single = 0
    Dim _MAIN_BreakPressureNeedleSnd As Integer = 21
    Dim breakPressureConstant As Double = My.Settings.Setting_Break_Pressure_Gauge_


    ''' <summary>
    ''' Writes only column 3, the value column, so the enable and port columns that SetMyGaugesData
    ''' reads are never touched here. Callers that pass numbers rely on VB converting them to
    ''' String.
    ''' </summary>
    Private Sub gridUpdateGauge(ByVal RowNo As Integer, ByVal cellValue As String)
        MainClass.DataGridViewGauges.Rows(RowNo).Cells(3).Value = cellValue
    End Sub

    ''' <summary>
    ''' There is one field per grid row. GaugesDisplay stores the latest value in val for some rows
    ''' and reads enable and port for every send.
    ''' </summary>
    Public row2 As cellData
    Public row3 As cellData
    Public row4 As cellData
    Public row5 As cellData
    Public row6 As cellData
    Public row7 As cellData
    Public row8 As cellData
    Public row9 As cellData
    Public row10 As cellData
    Public row11 As cellData
    Public row12 As cellData
    Public row13 As cellData
    Public row14 As cellData
    Public row15 As cellData
    Public row16 As cellData
    Public row17 As cellData
    Public row18 As cellData
    Public row19 As cellData
    Public row20 As cellData
    Public row22 As cellData
    Public row23 As cellData
    Public row24 As cellData
    Public row25 As cellData
    Public row26 As cellData
    Public row27 As cellData
    Public row28 As cellData

    ''' <summary>
    ''' GaugesDisplay takes enable flags and ports only from these fields. Edits to grid columns 1
    ''' and 5 reach the serial output only after this runs again. Rows 21 and 25 to 28 are not
    ''' filled here.
    ''' </summary>
    Public Sub SetMyGaugesData()

        row2.enable = MainClass.DataGridViewGauges.Rows(2).Cells(1).Value
        row3.enable = MainClass.DataGridViewGauges.Rows(3).Cells(1).Value
        row4.enable = MainClass.DataGridViewGauges.Rows(4).Cells(1).Value
        row5.enable = MainClass.DataGridViewGauges.Rows(5).Cells(1).Value
        row6.enable = MainClass.DataGridViewGauges.Rows(6).Cells(1).Value
        row7.enable = MainClass.DataGridViewGauges.Rows(7).Cells(1).Value
        row8.enable = MainClass.DataGridViewGauges.Rows(8).Cells(1).Value
        row9.enable = MainClass.DataGridViewGauges.Rows(9).Cells(1).Value
        row10.enable = MainClass.DataGridViewGauges.Rows(10).Cells(1).Value
        row11.enable = MainClass.DataGridViewGauges.Rows(11).Cells(1).Value
        row12.enable = MainClass.DataGridViewGauges.Rows(12).Cells(1).Value
        row13.enable = MainClass.DataGridViewGauges.Rows(13).Cells(1).Value
        row14.enable = MainClass.DataGridViewGauges.Rows(14).Cells(1).Value
        row15.enable = MainClass.DataGridViewGauges.Rows(15).Cells(1).Value
        row16.enable = MainClass.DataGridViewGauges.Rows(16).Cells(1).Value
        row17.enable = MainClass.DataGridViewGauges.Rows(17).Cells(1).Value
        row18.enable = MainClass.DataGridViewGauges.Rows(18).Cells(1).Value
        row19.enable = MainClass.DataGridViewGauges.Rows(19).Cells(1).Value
        row20.enable = MainClass.DataGridViewGauges.Rows(20).Cells(1).Value
        row22.enable = MainClass.DataGridViewGauges.Rows(22).Cells(1).Value
        row23.enable = MainClass.DataGridViewGauges.Rows(23).Cells(1).Value
        row24.enable = MainClass.DataGridViewGauges.Rows(24).Cells(1).Value

        row2.port = MainClass.DataGridViewGauges.Rows(2).Cells(5).Value
        row3.port = MainClass.DataGridViewGauges.Rows(3).Cells(5).Value
        row4.port = MainClass.DataGridViewGauges.Rows(4).Cells(5).Value
        row5.port = MainClass.DataGridViewGauges.Rows(5).Cells(5).Value
        row6.port = MainClass.DataGridViewGauges.Rows(6).Cells(5).Value
        row7.port = MainClass.DataGridViewGauges.Rows(7).Cells(5).Value
        row8.port = MainClass.DataGridViewGauges.Rows(8).Cells(5).Value
        row9.port = MainClass.DataGridViewGauges.Rows(9).Cells(5).Value
        row10.port = MainClass.DataGridViewGauges.Rows(10).Cells(5).Value
        row11.port = MainClass.DataGridViewGauges.Rows(11).Cells(5).Value
        row12.port = MainClass.DataGridViewGauges.Rows(12).Cells(5).Value
        row13.port = MainClass.DataGridViewGauges.Rows(13).Cells(5).Value
        row14.port = MainClass.DataGridViewGauges.Rows(14).Cells(5).Value
        row15.port = MainClass.DataGridViewGauges.Rows(15).Cells(5).Value
        row16.port = MainClass.DataGridViewGauges.Rows(16).Cells(5).Value
        row17.port = MainClass.DataGridViewGauges.Rows(17).Cells(5).Value
        row18.port = MainClass.DataGridViewGauges.Rows(18).Cells(5).Value
        row19.port = MainClass.DataGridViewGauges.Rows(19).Cells(5).Value
        row20.port = MainClass.DataGridViewGauges.Rows(20).Cells(5).Value
        row22.port = MainClass.DataGridViewGauges.Rows(22).Cells(5).Value
        row23.port = MainClass.DataGridViewGauges.Rows(23).Cells(5).Value
        row24.port = MainClass.DataGridViewGauges.Rows(24).Cells(5).Value

    End Sub

    ''' <summary>
    ''' Runs one refresh pass. Process fetches every "gaugs" offset, then each gauge is scaled and
    ''' compared with its cache; on a change it is cached, shown in the grid and sent if its row is
    ''' enabled. Gauges run in a fixed order, so an exception part-way through leaves earlier gauges
    ''' updated and later ones untouched until the next call.
    ''' </summary>
    Public Sub GaugesDisplay()

        Try

            ' This must come before the reads below, because without it each Value keeps its
            ' previous contents. If it throws, no gauge is processed on this pass.
            FSUIPC.FSUIPCConnection.Process("gaugs")


            ' Format returns text that is converted back to Integer, so the zero padding is lost
            ' and the value is rounded. For example, a raw 120 gives 120 * 0.4166666 = 49.99999;
            ' with oxyConst 1 that formats as "050", is stored as 50 and is sent as "$A50". This
            ' is the only gauge whose grid cell is written on every pass, before the change test.
            _oxySend = Format((OXY_Needle.Value * 0.4166666) * oxyConst, "000")
            gridUpdateGauge(2, _oxySend)
            If _OXY_Needle <> _oxySend Then

                _OXY_Needle = _oxySend
                row2.val = _oxySend

                If row2.enable Then
                    ' Each message is "$" plus a letter that differs per gauge, followed by the
                    ' value's digits.
                    srlObject.setSrial(row2.port, "$A" & _oxySend.ToString, 2, 3)
                End If

            End If


            ' This uses the same round trip through text as the oxygen gauge, but here the grid is
            ' written only when the value changes.
            _fualgaugeSend = Format((FuelTempNeedle.Value * 4.27291) * FueltempNeedleConstant, "000")
            If _FuelTempNeedle <> _fualgaugeSend Then

                _FuelTempNeedle = _fualgaugeSend
                row5.val = _fualgaugeSend
                gridUpdateGauge(5, _fualgaugeSend)

                If row5.enable Then
                    srlObject.setSrial(row5.port, "$B" & _fualgaugeSend.ToString, 2, 3)
                End If

            End If


            ' There is no Format here: the Single product is rounded by the assignment to Integer,
            ' and the Single cache is compared against that whole number.
            egtSend = APU_EGTNeedle.Value * APU_EGT_NeedleConstant
            If _APU_EGTNeedle <> egtSend Then

                _APU_EGTNeedle = egtSend
                row8.val = egtSend
                gridUpdateGauge(8, egtSend)

                If row8.enable Then
                    srlObject.setSrial(row8.port, "$C" & egtSend.ToString, 2, 3)
                End If

            End If


            ' The "00.0" format keeps one decimal, but storing it in an Integer rounds it away.
            ' For example, a raw 8000 with a constant of 1 gives "08.0", which is stored, shown
            ' and sent as 8.
            _Air_Cabin_Ndl_1 = Format((AIR_CabinAltNeedle.Value / 1000) * air_CabinNdl_constant_1, "00.0")
            If _AIR_CabinAltNeedle <> _Air_Cabin_Ndl_1 Then

                _AIR_CabinAltNeedle = _Air_Cabin_Ndl_1
                row16.val = _AIR_CabinAltNeedle
                gridUpdateGauge(16, _Air_Cabin_Ndl_1)

                If row16.enable Then
                    srlObject.setSrial(row16.port, "$G" & _Air_Cabin_Ndl_1.ToString, 2, 3)
                End If

            End If


            ' The raw value is multiplied by 10 and then by the setting, and is rounded to a whole
            ' number through "000".
            _Air_Cabin_Ndl_2 = Format((AIR_CabinDPNeedle.Value * 10) * air_CabinNdl_constant_2, "000")

            If _AIR_CabinDPNeedle <> _Air_Cabin_Ndl_2 Then

                _AIR_CabinDPNeedle = _Air_Cabin_Ndl_2
                row17.val = _AIR_CabinDPNeedle
                gridUpdateGauge(17, _Air_Cabin_Ndl_2)

                If row17.enable Then
                    srlObject.setSrial(row17.port, "$H" & _Air_Cabin_Ndl_2.ToString, 2, 3)
                End If

            End If


            ' The decimal from "000.0" is lost in the Integer field, so the Single cache
            ' _AIR_TempNeedle only ever receives whole numbers.
            _airTempNeedleSend = Format(AIR_TempNeedle.Value * airTempConst, "000.0")
            If _AIR_TempNeedle <> _airTempNeedleSend Then

                _AIR_TempNeedle = _airTempNeedleSend
                row11.val = _airTempNeedleSend
                gridUpdateGauge(11, _airTempNeedleSend)

                If row11.enable Then
                    srlObject.setSrial(row11.port, "$D" & _airTempNeedleSend.ToString, 2, 3)
                End If

            End If


            ' The Integer result is rounded and then compared as text with the string cache, so
            ' the row value, grid cell and message all carry the same digits.
            _AIR_DuctPressNdl1Send = Format(AIR_DuctPressNdl1.Value * airDuctPres_1_Const, "000.0")
            If _AIR_DuctPressNdl1 <> _AIR_DuctPressNdl1Send.ToString Then

                _AIR_DuctPressNdl1 = _AIR_DuctPressNdl1Send.ToString
                row12.val = _AIR_DuctPressNdl1Send.ToString
                gridUpdateGauge(12, _AIR_DuctPressNdl1Send.ToString)

                If row12.enable Then
                    srlObject.setSrial(row12.port, "$E" & _AIR_DuctPressNdl1Send.ToString, 2, 3)
                End If

            End If


            ' This local Long has the same name as the field and hides it inside this method. The
            ' division by 10^13 is rounded to a whole number on assignment.
            Dim _AIR_DuctPressNdl2 As Long = (AIR_DuctPressNdl2.Value / 10000000000000)

            ' A fixed 232000 is subtracted before scaling, and the next step clamps results below
            ' zero to 0, so any reading at or under that baseline is sent as 0.
            Dim _airDuctPres2 As Integer = (_AIR_DuctPressNdl2 - 232000) * airDuctPres_2_Const

            If _airDuctPres2 < 0 Then
                _airDuctPres2 = 0
            End If

            ' The String cache is compared with the Integer through VB conversion. Unlike the
            ' gauges above, this one does not set row13.val.
            If _AIR_DuctPressNdl2Send <> _airDuctPres2 Then

                _AIR_DuctPressNdl2Send = _airDuctPres2

                gridUpdateGauge(13, _AIR_DuctPressNdl2Send)

                If row13.enable Then
                    srlObject.setSrial(row13.port, "$F" & _AIR_DuctPressNdl2Send, 2, 3)
                End If

            End If


            ' The scaled value is cached as a Single, but what is shown and sent is that value
            ' plus 800, rounded into the Integer myCabDiff. For example, a scaled -300.4 gives
            ' 499.6, which is sent as "$I500". This gauge does not update row18.val.
            AIR_CabinVSNeedleSnd = (AIR_CabinVSNeedle.Value * airCabinConstant)
            If _AIR_CabinVSNeedle <> AIR_CabinVSNeedleSnd Then

                _AIR_CabinVSNeedle = AIR_CabinVSNeedleSnd
                myCabDiff = _AIR_CabinVSNeedle + 800

                gridUpdateGauge(18, myCabDiff)

                If row18.enable Then
                    srlObject.setSrial(row18.port, "$I" & myCabDiff, 2, 3)
                End If

            End If


            ' CInt of the Single's text rounds to the nearest whole number, so a scaled 12.6 is
            ' shown and sent as 13. This gauge does not update row19.val.
            AIR_CabinValveNeedleSnd = (AIR_CabinValveNeedle.Value * AIR_CabinValveNeedleConstant)
            If _AIR_CabinValveNeedle <> AIR_CabinValveNeedleSnd Then

                _AIR_CabinValveNeedle = AIR_CabinValveNeedleSnd
                myCabinValve = CInt(_AIR_CabinValveNeedle.ToString)

                gridUpdateGauge(19, myCabinValve)

                If row19.enable Then
                    srlObject.setSrial(row19.port, "$J" & myCabinValve.ToString, 2, 3)
                End If

            End If

            ' Math.Round to zero decimals gives a whole number, which is then assigned to the
            ' Integer field.
            _MAIN_TEFlapsNeedleRSnd = Math.Round((MAIN_TEFlapsNeedleR.Value / 3446765340615.8690429000) - 5065, 0)

            ' A negative result only zeroes the grid cell. The cache, row23.val and the serial
            ' output keep their previous state, so the next non-negative reading is compared
            ' against the last value sent.
            If _MAIN_TEFlapsNeedleRSnd >= 0 Then

                If _MAIN_TEFlapsNeedleR <> _MAIN_TEFlapsNeedleRSnd Then

                    _MAIN_TEFlapsNeedleR = _MAIN_TEFlapsNeedleRSnd

                    row23.val = _MAIN_TEFlapsNeedleRSnd

                    gridUpdateGauge(23, _MAIN_TEFlapsNeedleRSnd)

                    If row23.enable Then
                        srlObject.setSrial(row23.port, "$L" & _MAIN_TEFlapsNeedleRSnd, 2, 3)
                    End If

                End If

            Else

                gridUpdateGauge(23, 0)

            End If


            ' The product is rounded into an Integer and compared with the Single cache. That
            ' cached whole number is what row24.val stores, what the grid shows and what is sent
            ' with tag "$M".
            _MAIN_BreakPressureNeedleSnd = MAIN_BrakePressNeedle.Value * breakPressureConstant

            If _MAIN_BrakePressNeedle <> _MAIN_BreakPressureNeedleSnd Then

                _MAIN_BrakePressNeedle = _MAIN_BreakPressureNeedleSnd

                row24.val = _MAIN_BrakePressNeedle
                gridUpdateGauge(24, _MAIN_BrakePressNeedle)

                If row24.enable Then
                    srlObject.setSrial(row24.port, "$M" & _MAIN_BrakePressNeedle.ToString, 2, 3)
                End If

            End If


        Catch ex As FSUIPC.FSUIPCException

            ' Only the send-message error shuts things down: TimerGauges is stopped, the
            ' connection is closed and SimConnnectState is set to False. Any other error, from
            ' FSUIPC or elsewhere, is ignored, and the method returns with whatever gauges it had
            ' already finished.
            If ex.FSUIPCErrorCode = FSUIPC.FSUIPCError.FSUIPC_ERR_SENDMSG Then

                MainClass.TimerGauges.Stop()
                FSUIPC.FSUIPCConnection.Close()
                MainClass.SimConnnectState = False

            End If

        Catch ex As Exception

        End Try


    End Sub

End Class
End Namespace
