' Turns rotary-knob steps into values written to a single 64-bit FSUIPC offset at &H3110 and sent
' to the simulator. Most knobs write a fixed press value, process the "Rotory" group, then write a
' fixed release value and process again. The MCP course, speed, heading and altitude knobs and the
' three temperature knobs work differently: they keep a counter in this class, clamp or wrap it,
' and send it in the upper 32 bits with a fixed 8-hex-digit code in the lower 32 bits. Each value
' must be processed before the offset is assigned again, or the later value replaces the pending
' one.
Imports FSUIPC
Namespace CockpitX
Public Class Rotory
    Public mscFltALt As Integer
    Public mscLnadAlt As Integer

    Dim iniobj As New IniFile(("C:\Users\PilotUser\Documents\Visual Studio 2010\Projects\CockpitX-V1.4\CockpitX-V1.4\Option.ini"))
    ''' <summary>
    ''' Every method in the class writes through this one offset in the "Rotory" group, so each
    ''' Process call sends whatever value was assigned last.
    ''' </summary>
    Private eFS As New Offset(Of Long)("Rotory", &H3110)
    Dim switchLabels As New CPTX_C_O.SwitchLabels
    Dim MyMainClassObj As MainClass
    Dim course As Integer


    ''' <summary>
    ''' These counters start at 0, since the Integer default applies, and are changed in steps of 2
    ''' within 0 to 278.
    ''' </summary>
    Dim air_temp_knob_1, air_temp_knob_2, air_temp_knob_3 As Integer
    ''' <summary>
    ''' The MCP counters start from these field values and are never read back from the simulator
    ''' here, so the first step sends the start value plus or minus one step; for example, the first
    ''' speed increase sends 101.
    ''' </summary>
    Dim MCP_Course_A As Integer = 0
    Dim MCP_Speed As Integer = 100
    Dim MCP_Heading As Integer = 0
    Dim MCP_AltitudeKnob As Integer = 10000
    Dim MCP_VSpeed As Integer = -10000
    Dim MCP_Course_B As Integer = 0


#Region "Flight Altimeter"
    ''' <summary>
    ''' Any exception from Process is caught and discarded here, so the caller gets no sign that the
    ''' press or release was not sent.
    ''' </summary>
    Private Sub FltAltPls()


        Try
            ' The press is processed before the release is assigned; otherwise only the release
            ' would reach the simulator.
            eFS.Value = -9223372036854705958 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755098 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FltAltMns()
     
        Try
            eFS.Value = 2305843009213763802 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491162 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Public entry point with no logic of its own; error handling comes from the private helper.
    ''' </summary>
    Public Sub Pres_FLT_ALT_Pls()

        FltAltPls()

    End Sub
    Public Sub Pres_FLT_ALT_Mns()
        FltAltMns()

    End Sub
#End Region
#Region "Flight Land Altimeter"

    ''' <summary>
    ''' Same press-then-release pattern as the flight altitude helpers, with its own pair of values.
    ''' </summary>
    Private Sub FltLandPls()

        Try
            eFS.Value = -9223372036854705956 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755100 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FltLnadMns()

        Try
            eFS.Value = 2305843009213763804 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491164 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Public wrappers for the landing-altitude helpers; exceptions are swallowed inside those
    ''' helpers.
    ''' </summary>
    Public Sub Pres_FLT_LAND_ALT_Pls()

        FltLandPls()
    End Sub
    Public Sub Pres_FLT_LAND_ALT_Mns()
        FltLnadMns()
    End Sub

#End Region

#Region "Temp Knob"
    ''' <summary>
    ''' Adds 2 and clamps at 278. A step taken at the limit still sends 278 again, so the simulator
    ''' gets a write on every call.
    ''' </summary>
    Private Sub airTempKnobOne_Pls()
        air_temp_knob_1 += 2
        If (air_temp_knob_1 > 278) Then
            air_temp_knob_1 = 278
        End If
        ' Hex gives the counter with no padding and the 8-digit suffix fills the low 32 bits, so
        ' the counter ends up shifted left by 32. For example, 2 gives "200011131", which is
        ' 0x200011131.
        Dim ss As String = Hex(air_temp_knob_1) & "00011131"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub
    ''' <summary>
    ''' Subtracts 2 and clamps at 0, so the value passed to Hex is never negative and the string
    ''' always parses as a non-negative Int64.
    ''' </summary>
    Private Sub airTempKnobOne_Minus()
        air_temp_knob_1 -= 2
        If (air_temp_knob_1 < 0) Then
            air_temp_knob_1 = 0
        End If
        Dim ss As String = Hex(air_temp_knob_1) & "00011131"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub

    ''' <summary>
    ''' Same as knob one, but with its own counter and its own low-word suffix ending in 32.
    ''' </summary>
    Private Sub airTempKnobTwo_Pls()
        air_temp_knob_2 += 2
        If (air_temp_knob_2 > 278) Then
            air_temp_knob_2 = 278
        End If

        Dim ss As String = Hex(air_temp_knob_2) & "00011132"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub
    Private Sub airTempKnobTwo_Minus()
        air_temp_knob_2 -= 2
        If (air_temp_knob_2 < 0) Then
            air_temp_knob_2 = 0
        End If
        Dim ss As String = Hex(air_temp_knob_2) & "00011132"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub
    ''' <summary>
    ''' Same as knob one, but with counter air_temp_knob_3 and a suffix ending in 33;
    ''' Pres_Land_ALT_Pls also calls this method.
    ''' </summary>
    Private Sub airTempKnobThree_Pls()
        air_temp_knob_3 += 2
        If (air_temp_knob_3 > 278) Then
            air_temp_knob_3 = 278
        End If

        Dim ss As String = Hex(air_temp_knob_3) & "00011133"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub
    Private Sub airTempKnobThree_Minus()
        air_temp_knob_3 -= 2
        If (air_temp_knob_3 < 0) Then
            air_temp_knob_3 = 0
        End If

        Dim ss As String = Hex(air_temp_knob_3) & "00011133"
        eFS.Value = Convert.ToInt64(ss, 16)
        FSUIPCConnection.Process("Rotory")
    End Sub
    ''' <summary>
    ''' False steps down and True steps up; a Boolean has only these two values, so every call sends
    ''' one value.
    ''' </summary>
    Public Sub tempSourceA(ByVal a As Boolean)
        If a = False Then

            airTempKnobOne_Minus()
        ElseIf a = True Then
            airTempKnobOne_Pls()

        End If
    End Sub
    Public Sub tempSourceB(ByVal b As Boolean)
        If b = False Then

            airTempKnobTwo_Minus()
        ElseIf b = True Then
            airTempKnobTwo_Pls()

        End If
    End Sub
    Public Sub tempSourceC(ByVal c As Boolean)
        If c = False Then

            airTempKnobThree_Minus()
        ElseIf c = True Then
            airTempKnobThree_Pls()

        End If
    End Sub

#End Region
#Region "Landing Altimeter"
    ''' <summary>
    ''' Both landing-altimeter methods step air_temp_knob_3, so they share that counter with
    ''' tempSourceC and move the same value.
    ''' </summary>
    Public Sub Pres_Land_ALT_Pls()
        airTempKnobThree_Pls()       
    End Sub
    Public Sub Pres_Land_ALT_Mns()
        airTempKnobThree_Minus()
    End Sub
#End Region

#Region "EFIS"

    ''' <summary>
    ''' A zero sends the first press/release pair and any other value sends the second. ID is added
    ''' to both base values, so the caller chooses the target through ID rather than through a
    ''' separate constant.
    ''' </summary>
    Public Sub EFIS_CAP_Minimus(ByVal a As Byte, ByVal ID As Integer)
        If a = 0 Then
            ' Each value is processed right after it is assigned, so both the press and the
            ' release are sent in order.
            eFS.Value = 2305843009213763584 + ID
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953490944 + ID
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854706176 + ID
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813754880 + ID
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    ''' <summary>
    ''' Uses the same base values as EFIS_CAP_Minimus. Only 0 and 1 are handled, and any other value
    ''' of a sends nothing.
    ''' </summary>
    Public Sub EFIS_CAP_Baro(ByVal a As Byte, ByVal ID As Integer)
        If a = 0 Then
            eFS.Value = 2305843009213763584 + ID
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953490944 + ID
            FSUIPCConnection.Process("Rotory")
        ElseIf a = 1 Then
            eFS.Value = -9223372036854706176 + ID
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813754880 + ID
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
#End Region

#Region "MCP-KNOBS"
    'Knob Couse A
    Public Sub MCP_KNOB_Course_A(ByVal direction As Byte)
        If direction = 1 Then
            ' At 359 an up step sets -1 and then adds 1, so the value sent after 359 is 0.
            If MCP_Course_A = 359 Then
                MCP_Course_A = -1

                MCP_Course_A += 1

            Else
                MCP_Course_A += 1
            End If

            ' For example, stepping down from the start value 0 gives 359, and Hex(359) is "167",
            ' so "167000148A4" parses to 0x167000148A4.
            Dim ss As String = Hex(MCP_Course_A) & "000148A4"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")

        ElseIf direction = 0 Then
            ' At 0 a down step sets 360 and then subtracts 1, so the value sent after 0 is 359.
            If MCP_Course_A = 0 Then
                MCP_Course_A = 360

                MCP_Course_A -= 1

            Else
                MCP_Course_A -= 1
            End If

            ' The value is sent on every down step, including the wrap from 0 to 359.
            Dim ss As String = Hex(MCP_Course_A) & "000148A4"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")

        End If
    End Sub
    'KnobSpeed

    Public Sub MCP_Knob_Speed(ByVal direction As Byte)
        ' Speed stays within 100 to 340. At a limit the counter is left unchanged but the value is
        ' still sent again.
        If direction = 1 Then
            If MCP_Speed = 340 Then
                MCP_Speed = 340
            Else
                MCP_Speed += 1
            End If

            ' For example, one increase from the start of 100 gives 101, which is Hex "65", so the
            ' value sent is 0x65000148A6.
            Dim ss As String = Hex(MCP_Speed) & "000148A6"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")
        ElseIf direction = 0 Then
            If MCP_Speed = 100 Then
                MCP_Speed = 100
            Else
                MCP_Speed -= 1
            End If

            Dim ss As String = Hex(MCP_Speed) & "000148A6"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")
        End If


    End Sub
    ' Knob Heading
    Public Sub MCP_Knob_Heading(ByVal direction As Byte)
        ' Up steps run 0, 1, … 359, 360, then 0. The reset happens only when the counter already
        ' equals 360, so 360 is itself sent once.
        If direction = 1 Then
            If MCP_Heading = 360 Then
                MCP_Heading = 0

            Else
                MCP_Heading += 1
            End If

            Dim ss As String = Hex(MCP_Heading) & "000148A9"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")
        ElseIf direction = 0 Then
            ' Down steps wrap from 0 to 359, so a down step never produces 360.
            If MCP_Heading = 0 Then
                MCP_Heading = 359

            Else
                MCP_Heading -= 1
            End If
            Dim ss As String = Hex(MCP_Heading) & "000148A9"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")

        End If


    End Sub
    'Knob Alitude
    Public Sub MCP_Knob_ALtitude(ByVal direction As Byte)
        ' Altitude moves in steps of 100 between 0 and 50000. Unlike the speed knob, nothing is
        ' sent when a step is taken at a limit.
        If direction = 1 Then
            Dim ss As String = ""
            If MCP_AltitudeKnob = 50000 Then
                MCP_AltitudeKnob = 50000
                
            Else
                MCP_AltitudeKnob += 100
                ' For example, the first increase from 10000 gives 10100, which is Hex "2774", so
                ' the value sent is 0x2774000148A9.
                ss = Hex(MCP_AltitudeKnob) & "000148A9"
                eFS.Value = Convert.ToInt64(ss, 16)
                FSUIPCConnection.Process("Rotory")
            End If



        ElseIf direction = 0 Then
            Dim ss As String = ""
            ' Because the counter starts at 10000 and moves in steps of 100, it reaches 0 exactly
            ' and never goes negative.
            If MCP_AltitudeKnob = 0 Then
                MCP_AltitudeKnob = 0

            Else
                MCP_AltitudeKnob -= 100
                ss = Hex(MCP_AltitudeKnob) & "000148A9"
                eFS.Value = Convert.ToInt64(ss, 16)
                FSUIPCConnection.Process("Rotory")
            End If
        End If
    End Sub

    'Knob Vertical Speed
    Public Sub MCP_Knob_VSpeed(ByVal direction As Byte)
        ' No counter is kept here. Direction 0 and 1 each send a fixed press/release pair, and any
        ' other direction sends nothing.
        If direction = 0 Then
            eFS.Value = 2305843009213763985 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491345 'Realse
            FSUIPCConnection.Process("Rotory")
        ElseIf direction = 1 Then
            eFS.Value = -9223372036854705775 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755281 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    'Knob Couse B

    Public Sub MCP_KNOB_Course_B(ByVal direction As Byte)
        ' Same wrap rules as course A: after 359 the value sent is 0, and after 0 it is 359.
        If direction = 1 Then
            If MCP_Course_B = 359 Then
                MCP_Course_B = -1

                MCP_Course_B += 1

            Else
                MCP_Course_B += 1
            End If
            ' Same shifting as course A, but with low-word suffix 000148A5. For example, the first
            ' up step from 0 sends 0x1000148A5.
            Dim ss As String = Hex(MCP_Course_B) & "000148A5"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")
        ElseIf direction = 0 Then
            If MCP_Course_B = 0 Then
                MCP_Course_B = 360

                MCP_Course_B -= 1

            Else
                MCP_Course_B -= 1
            End If

            Dim ss As String = Hex(MCP_Course_B) & "000148A5"
            eFS.Value = Convert.ToInt64(ss, 16)
            FSUIPCConnection.Process("Rotory")
        End If
    End Sub
#End Region

#Region "Forward Panel"

    ''' <summary>
    ''' Any non-zero value takes the increase pair, not only 1. Unlike the rotary helpers, this
    ''' method has no Try, so a Process failure reaches the caller.
    ''' </summary>
    Public Sub FWD_N1_Set(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764049 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491409 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705711 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755345 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' Writes the same press and release values as FWD_N1_Set, with the same rule that any non-zero
    ''' a increases.
    ''' </summary>
    Public Sub FWD_N1_REF(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764049 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491409 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705711 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755345 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' Only 0 and 1 are handled; any other value of Tra sends nothing.
    ''' </summary>
    Public Sub PED_RUD_Trim(ByVal Tra As Byte)
        If Tra = 0 Then
            PED_RUD_Trim_MNS()

        ElseIf Tra = 1 Then
            PED_RUD_Trim_PLS()
        End If
    End Sub
    ''' <summary>
    ''' Any exception from Process is swallowed, so a failed trim step is silent to PED_RUD_Trim's
    ''' caller.
    ''' </summary>
    Private Sub PED_RUD_Trim_MNS()
        Try
            eFS.Value = 2305843009213764262 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491622 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The increase pair is processed in the same press-then-release order as the decrease pair.
    ''' </summary>
    Private Sub PED_RUD_Trim_PLS()
        Try
            eFS.Value = -9223372036854705498 'Press 

            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755558 'Realse
            FSUIPCConnection.Process("Rotory")
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' From here on, each knob method uses the same shape: 0 sends the decrease press/release pair,
    ''' any other byte sends the increase pair, and exceptions are not caught.
    ''' </summary>
    Public Sub PED_CPT_COM_HFKnob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764308 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491668 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705452 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755604 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' This knob and the VHF B, NAV A and NAV B knobs below differ from the HF knob only in their
    ''' constant pairs.
    ''' </summary>
    Public Sub PED_CPT_COM_VHF_AKnob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764310 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491670 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705450 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755606 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    Public Sub PED_CPT_COM_VHF_BKnob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764311 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491671 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705449 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755607 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' The NAV A and NAV B methods each use their own pair of constants, so swapping the two
    ''' methods swaps the knobs the simulator sees.
    ''' </summary>
    Public Sub PED_CPT_COM_NAV_AKnob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764317 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491677 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705443 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755613 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    Public Sub PED_CPT_COM_NAV_BKnob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764316 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491676 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705444 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755612 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

#End Region

#Region "Pedastral"

    ''' <summary>
    ''' The ADF knobs follow the same shape, where any non-zero a increases and Process errors
    ''' propagate to the caller.
    ''' </summary>
    Public Sub PED_CPT_ADF_Knob_A(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764408 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491768 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705352 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755704 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    Public Sub PED_CPT_ADF_Knob_B(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764406 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491766 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705354 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755702 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' First officer HF knob, with its own press/release pair; unlike the other methods in this
    ''' region, it has no blank line before End Sub.
    ''' </summary>
    Public Sub PED_FO_HF_Knob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764424 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491784 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705336 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755720 'Realse
            FSUIPCConnection.Process("Rotory")
        End If
    End Sub


    ''' <summary>
    ''' The first officer VHF and NAV knobs below repeat the captain's shape with their own
    ''' constants.
    ''' </summary>
    Public Sub PED_FO_VHF_Knob_A(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764426 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491786 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705334 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755722 'Realse
            FSUIPCConnection.Process("Rotory")
        End If


    End Sub

    Public Sub PED_FO_VHF_Knob_B(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764427 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491787 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705333 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755723 'Realse
            FSUIPCConnection.Process("Rotory")
        End If


    End Sub

    Public Sub PED_FO_NAV_Knob_A(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764432 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491792 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705328 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755728 'Realse
            FSUIPCConnection.Process("Rotory")
        End If


    End Sub
    Public Sub PED_FO_NAV_Knob_B(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764433 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491793 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705327 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755729 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' The backup HF and COM knobs below use the same press-then-release order, with their own
    ''' constant pairs.
    ''' </summary>
    Public Sub PED_FO_BKP_HF_Knob(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764533 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491893 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705227 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755829 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

    ''' <summary>
    ''' Each branch makes two Process calls, so one knob step makes two round trips to the
    ''' simulator.
    ''' </summary>
    Public Sub PED_FO_BKP_COM_Knob_A(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764535 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491895 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705225 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755831 'Realse
            FSUIPCConnection.Process("Rotory")
        End If


    End Sub

    Public Sub PED_FO_BKP_COM_Knob_B(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764536 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491896 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705224 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755832 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub

#End Region

#Region "Radar Transponder"
    ''' <summary>
    ''' Each transponder knob sends a decrease or increase pair. Only 0 is treated as decrease; any
    ''' other byte increases.
    ''' </summary>
    Public Sub PED_RDR_SQRK_KNOB_A(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764388 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491748 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705372 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755684 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    Public Sub PED_RDR_SQRK_KNOB_B(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764389 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491749 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705371 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755685 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    Public Sub PED_RDR_SQRK_KNOB_C(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764391 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491751 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705369 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755687 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
    ''' <summary>
    ''' Last transponder knob, using the same pattern as knobs A to C with its own pair of
    ''' constants.
    ''' </summary>
    Public Sub PED_RDR_SQRK_KNOB_D(ByVal a As Byte)
        'a=0 Decrease
        'a=1 Increase
        If a = 0 Then
            eFS.Value = 2305843009213764392 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 562949953491752 'Realse
            FSUIPCConnection.Process("Rotory")
        Else
            eFS.Value = -9223372036854705368 'Press 
            FSUIPCConnection.Process("Rotory")
            eFS.Value = 2251799813755688 'Realse
            FSUIPCConnection.Process("Rotory")
        End If

    End Sub
#End Region
End Class
End Namespace
