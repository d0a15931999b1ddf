' Polls flight-simulator values through the FSUIPC offset groups "seg", "MCP" and "COM" and
' mirrors each changed value onto the main form's segment grid. When that grid row is enabled, the
' value also goes out over a serial link as a two-letter tag followed by the value text.
' SetMySegmentData must run first: it copies each row's enable flag (column 1) and port number
' (column 5) into the rowN fields that SegmentDisplay checks before every send. SegmentDisplay is
' the repeating poll, and it keeps one cache field per value, so a value is shown and sent only
' when it differs from the last reading. The two electrical meter strings are split into
' 4-character groups by EletricalMeterUpper and eletricMeterLower, which also leave 12-character
' forms that Electrical_MeteringPanel joins into one combined string sent separately. An FSUIPC
' send-message error stops the segment timer and marks the simulator as disconnected, while any
' other exception is dropped and the rest of that poll is skipped.
Option Explicit On

Imports FSUIPC
Imports System.Threading.Thread
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports System.Exception
Namespace ZenteRa
Public Class segmentTypeOne

    Dim mainClassObj As MainClass

    Private testRow As cellData

    ''' <summary>
    ''' Each rowN mirrors grid row N. SetMySegmentData fills its enable and port, and the polling
    ''' code checks enable before each serial send and uses port as the target.
    ''' </summary>
    Dim row1 As cellData
    Dim row2 As cellData
    Dim row3 As cellData
    Dim row4 As cellData
    Dim row5 As cellData
    Dim row6 As cellData
    Dim row7 As cellData
    Dim row8 As cellData
    Dim row9 As cellData
    Dim row10 As cellData
    Dim row11 As cellData
    Dim row12 As cellData
    Dim row13 As cellData
    Dim row14 As cellData
    Dim row15 As cellData
    Dim row16 As cellData
    Dim row17 As cellData
    Dim row18 As cellData
    Dim row19 As cellData
    Dim row20 As cellData
    Dim row21 As cellData
    Dim row22 As cellData
    Dim row23 As cellData
    Dim row24 As cellData
    Dim row25 As cellData
    Dim row26 As cellData
    Dim row27 As cellData
    Dim row28 As cellData
    Dim row29 As cellData
    Dim row30 As cellData
    Dim row31 As cellData
    Dim row32 As cellData
    Dim row33 As cellData
    Dim row34 As cellData
    Dim row35 As cellData
    Dim row36 As cellData
    Dim row37 As cellData
    Dim row38 As cellData
    Dim row39 As cellData
    Dim row40 As cellData
    Dim row41 As cellData
    Dim row42 As cellData
    Dim row43 As cellData
    Dim row44 As cellData
    Dim row45 As cellData
    Dim row46 As cellData
    Dim row47 As cellData
    Dim row48 As cellData
    Dim row49 As cellData
    Dim row50 As cellData

    ''' <summary>
    ''' Seeds the caches with fixed values: the String caches hold the digits as text and the
    ''' numeric caches hold the number. Any first offset reading that differs from its seed counts
    ''' as a change and is shown and sent. A reading equal to the seed is not sent until it changes.
    ''' </summary>
    Public Sub New()

        _irsDisplayLeft = 25698
        _irsDisplayRight = 25698
        _ELEC_MeterDisplayTop = 25698
        _ELEC_MeterDisplayBottom = 25698
        _AIR_FltAltWindow = 25698
        _AIR_LandAltWindow = 25698
        _MCP_Course_1 = 25698
        _MCP_Course_2 = 25698

        _MCP_IASMach = 25698
        _MCP_Heading = 25698
        _MCP_Altitude = 25698
        _MCP_VertSpeed = 25698
        _adfCaptionAct = 75246534
        _adfCaptionStby = 75246534
    End Sub

    ' IRS_40 IRS_PL_DISPLAY$LEFT$ IRS_12 IRS LEFT
    Private IRS_Display_Left As New Offset(Of String)("seg", &H6C5A, 7)
    ''' <summary>
    ''' Last left IRS text. SegmentDisplay compares the offset's Value against it on every poll and
    ''' only acts when the text differs.
    ''' </summary>
    Private _irsDisplayLeft As String = ""    ' IRS_16 IRS_PR_DISPLAY$RIGHT$
    Private IRS_Display_Right As New Offset(Of String)("seg", &H6C61, 8)
    Private _irsDisplayRight As String = ""   ' IRS_17 IRS_PL_DISPLAY$DOTS$
    Private IRS_DisplayShowsDots As New Offset(Of Byte)("seg", &H6C69)
    Private _irsShowDots As Byte = 0

    Private IRS_annunGPS As New Offset(Of Byte)("seg", &H6422)
    Private _IRS_annunGPS As Byte = 0

    Private AFT_FP As New Offset(Of Byte)("seg", &H646C)

    ' EICS_37 ELEC_METERDISPLAY_TOP 
    Private ELEC_MeterDisplayTop As New Offset(Of String)("seg", &H6C40, 13)
    ''' <summary>
    ''' Last top-meter reading, declared on the offset as up to 13 characters. EletricalMeterUpper
    ''' reads only its first 12.
    ''' </summary>
    Private _ELEC_MeterDisplayTop As String = ""    ' EICS_37 ELEC_METERDISPLAY_BOTTOM 
    Private ELEC_MeterDisplayBottom As New Offset(Of String)("seg", &H6C4D, 13)
    Private _ELEC_MeterDisplayBottom As String = ""    ' EICS_38 ELEC_METERDISPLAY 

    ''' <summary>
    ''' Built by EletricalMeterUpper as 12 characters with spaces turned into "F". It is kept
    ''' between polls so Electrical_MeteringPanel can still pair it with lowerMeterText when only
    ''' the lower half changes.
    ''' </summary>
    Dim upperMeterText As String = ""

    Dim lowerMeterText As String = ""
    ''' <summary>
    ''' Both this and _ELEC_MeterDisplayLast start as Nothing, which VB string comparison treats as
    ''' equal. So no ZL message goes out until a meter half has been processed at least once.
    ''' </summary>
    Private _ELEC_MeterDisplay As String    'EICS_38 ELEC_METERDISPLAY_LAST 
    Private _ELEC_MeterDisplayLast As String

    'EICS_40 AIR_FLTALTWINDOW
    Private AIR_FltAltWindow As New Offset(Of Integer)("seg", &H64E4)
    Private _AIR_FltAltWindow As Integer = 0

    'EICS_40 AIR_LANDALTWINDOW
    Private AIR_LandAltWindow As New Offset(Of Integer)("seg", &H64E8)
    Private _AIR_LandAltWindow As Integer = 0

    '6 EICS_41 MCP_COURSE_1
    Private MCP_Course_1 As New Offset(Of UShort)("MCP", &H6520)
    Private _MCP_Course_1 As Short = 25

    'EICS_41 MCP_COURSE_2
    Private MCP_Course_2 As New Offset(Of UShort)("MCP", &H6522)
    Private _MCP_Course_2 As Short = 25

    'EICS_46 MCP_IASMACH
    Private MCP_IASMach As New Offset(Of Single)("MCP", &H6524)
    Private _MCP_IASMach As Single = 25

    'EICS_46 MCP_IAS_BLANK
    Private MCP_IASBlank As New Offset(Of Byte)("MCP", &H6528)

    ' EICS_46MCP_IAS_OSFLASH
    Private MCP_IASOverspeedFlash As New Offset(Of Byte)("MCP", &H6529)

    ' EICS_46 MCP_IAS_USFLASH
    Private MCP_IASUnderspeedFlash As New Offset(Of Byte)("MCP", &H652A)

    '8 EICS_48 MCP_HEADING
    Private MCP_Heading As New Offset(Of Short)("MCP", &H652C)
    Private _MCP_Heading As Short = 25

    'EICS_48 MCP_ALTITUDE
    Private MCP_Altitude As New Offset(Of UShort)("MCP", &H652E)
    Private _MCP_Altitude As UShort = 25

    'EICS_48 MCP_VERTICALSPEED
    Private MCP_VertSpeed As New Offset(Of Short)("MCP", &H6530)
    Private _MCP_VertSpeed As Short = 25

    'EICS_48 MCP_VERTICALSPEED_BLANK
    Private MCP_VertSpeedBlank As New Offset(Of Byte)("MCP", &H6532)
    ''' <summary>
    ''' Cached blank flag for vertical speed. A change in this flag alone is enough to redraw or
    ''' resend the vertical speed.
    ''' </summary>
    Private _MCP_VertSpeedBlank As Byte = 25

    'EICS_49 MCP_BANKLIMITSEL
    Private MCP_BankLimitSel As New Offset(Of Byte)("MCP", &H6536)

    ' EICS_24 PED_CAP_COM_STNBY 
    Private PED_CAP_COM_STNBY As New Offset(Of Short)("COM", &H34E)

    ' EICS_24 PED_CAP_COM_ACT 
    Private PED_CAP_COM_ACT As New Offset(Of Short)("COM", &H311A)

    ' EICS_25 PED_CAP_NAV_STNBY 
    Private PED_CAP_NAV_STNBY As New Offset(Of Short)("COM", &H311E)

    ' EICS_25 PED_CAP_NAV_ACT 
    Private PED_CAP_NAV_ACT As New Offset(Of Short)("COM", &H350)

    ' EICS_27 PED_CAP_ADF_ACT_A 
    Private PED_CAP_ADF_ACT_A As New Offset(Of Short)("COM", &H34C)

    ' EICS_27 PED_CAP_ADF_ACT_B 
    Private PED_CAP_ADF_ACT_B As New Offset(Of Short)("COM", &H356)

    ' EICS_27 PED_CAP_ADF_STNBY 
    Private PED_CAP_ADF_STNBY As New Offset(Of Short)("COM", &H311A)

    ' EICS_28 PED_FO_COM_STNBY 
    Private PED_FO_COM_STNBY As New Offset(Of Short)("COM", &H311C)

    ' EICS_28 PED_FO_COM_ACT 
    Private PED_FO_COM_ACT As New Offset(Of Short)("COM", &H3118)

    ' EICS_29 PED_FO_NAV_STNBY 
    Private PED_FO_NAV_STNBY As New Offset(Of Short)("COM", &H3120)

    ' EICS_29 PED_FO_NAV_ACT 
    Private PED_FO_NAV_ACT As New Offset(Of Short)("COM", &H352)

    ' EICS_31 PED_FO_ADF_STNBY 
    Private PED_FO_ADF_STNBY As New Offset(Of Short)("COM", &H311A)

    ' EICS_31 PED_FO_EXPNDR 
    Private PED_FO_EXPNDR As New Offset(Of Short)("COM", &H354)

    ' EICS_24 PED_CAP_COM_ACTIVE 
    Dim _CAP_COM_ACTIVE As String = ""

    ' EICS_24 PED_CAP_COM_STNBY 
    Dim _CAP_COM_STNBY As String = ""

    ' EICS_CAP_NAV_ACTIVE 
    Dim _CAP_NAV_ACTIVE As String = ""

    ' EICS_25 PED_CAP_NAV_STNBY 
    Dim _CAP_NAV_STNBY As String = ""

    ' EICS_27 PED_CAP_ADF_ACTIVE 

    Dim _CAP_ADF_ACTIVE As String = "FFFFF"

    ' EICS_27 PED_CAP_ADF_STNBY 
    Dim _CAP_ADF_STNBY As String = ""

    ' EICS_28 PED_FO_COM_ACTIVE 
    Dim _FO_COM_ACTIVE As String = ""

    ' EICS_28 PED_FO_COM_STNBY 
    Dim _FO_COM_STNBY As String = ""

    ' EICS_29 PED_FO_NAV_ACTIVE 
    Dim _FO_NAV_ACTIVE As String = ""

    'EICS_29 PED_FO_NAV_STNBY 
    Dim _FO_NAV_STNBY As String = ""

    ' EICS_31 PED_FO_EXPNDR 
    Dim _TransPonder As String = ""

    Dim _adfCaptionAct As String = 25
    Dim _adfCaptionStby As String = 25

    Dim _fOcom2String As String = 24
    Dim _fOcomSString As String = 24

    Dim _fOnavAString As String = 24
    Dim _fOnavSString As String = 24

    Dim _fOadfCaptionAct As String = 24
    Dim _fOadfCaptionStby As String = 24

    Private empty As Char = "X"

    Private mainForm As MainClass

    ''' <summary>
    ''' Every serial send in this class goes through this one instance, as setSrial(port, tag &amp;
    ''' text, 3, 3).
    ''' </summary>
    Private srlObject As New SerialCommunication

    ''' <summary>
    ''' Copies per-row settings from the main form's grid for grid rows 1 to 44. Column 1 becomes
    ''' rowN.enable through CBool and column 5 becomes rowN.port through CByte; ports for rows 42
    ''' and 43 are not read. A cell with no value, or text that CBool or CByte cannot convert,
    ''' raises an exception that is not caught here. Until this runs, the rowN fields keep whatever
    ''' values they already had.
    ''' </summary>
    Sub SetMySegmentData()

        ' CBool accepts text such as "True", "False" or a number, where any nonzero number gives
        ' True.
        row1.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(1).Cells(1).Value.ToString)

        row2.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(2).Cells(1).Value.ToString)

        row3.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(3).Cells(1).Value.ToString)

        row4.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(4).Cells(1).Value.ToString)

        row5.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(5).Cells(1).Value.ToString)

        row6.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(6).Cells(1).Value.ToString)

        row7.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(7).Cells(1).Value.ToString)

        row8.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(8).Cells(1).Value.ToString)

        row9.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(9).Cells(1).Value.ToString)

        row10.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(10).Cells(1).Value.ToString)

        row11.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(11).Cells(1).Value.ToString)

        row12.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(12).Cells(1).Value.ToString)

        row13.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(13).Cells(1).Value.ToString)

        row14.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(14).Cells(1).Value.ToString)

        row15.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(15).Cells(1).Value.ToString)

        row16.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(16).Cells(1).Value.ToString)

        row17.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(17).Cells(1).Value.ToString)

        row18.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(18).Cells(1).Value.ToString)

        row19.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(19).Cells(1).Value.ToString)

        row20.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(20).Cells(1).Value.ToString)

        row21.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(21).Cells(1).Value.ToString)

        row22.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(22).Cells(1).Value.ToString)

        row23.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(23).Cells(1).Value.ToString)

        row24.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(24).Cells(1).Value.ToString)

        row25.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(25).Cells(1).Value.ToString)

        row26.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(26).Cells(1).Value.ToString)

        row27.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(27).Cells(1).Value.ToString)

        row28.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(28).Cells(1).Value.ToString)

        row29.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(29).Cells(1).Value.ToString)

        row30.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(30).Cells(1).Value.ToString)

        row31.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(31).Cells(1).Value.ToString)

        row32.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(32).Cells(1).Value.ToString)

        row33.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(33).Cells(1).Value.ToString)

        row34.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(34).Cells(1).Value.ToString)

        row35.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(35).Cells(1).Value.ToString)

        row36.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(36).Cells(1).Value.ToString)

        row37.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(37).Cells(1).Value.ToString)

        row38.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(38).Cells(1).Value.ToString)

        row39.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(39).Cells(1).Value.ToString)

        row40.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(40).Cells(1).Value.ToString)

        row41.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(41).Cells(1).Value.ToString)

        row42.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(42).Cells(1).Value.ToString)

        row43.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(43).Cells(1).Value.ToString)

        row44.enable = CBool(MainClass.DataGridViewSegmentDisp.Rows(44).Cells(1).Value.ToString)

        ' CByte accepts text such as "3", but rejects "256" as out of range and "COM3" as not
        ' numeric.
        row1.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(1).Cells(5).Value.ToString)

        row2.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(2).Cells(5).Value.ToString)

        row3.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(3).Cells(5).Value.ToString)

        row4.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(4).Cells(5).Value.ToString)

        row5.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(5).Cells(5).Value.ToString)

        row6.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(6).Cells(5).Value.ToString)

        row7.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(7).Cells(5).Value.ToString)

        row8.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(8).Cells(5).Value.ToString)

        row9.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(9).Cells(5).Value.ToString)

        row10.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(10).Cells(5).Value.ToString)

        row11.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(11).Cells(5).Value.ToString)

        row12.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(12).Cells(5).Value.ToString)

        row13.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(13).Cells(5).Value.ToString)

        row14.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(14).Cells(5).Value.ToString)

        row15.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(15).Cells(5).Value.ToString)

        row16.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(16).Cells(5).Value.ToString)

        row17.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(17).Cells(5).Value.ToString)

        row18.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(18).Cells(5).Value.ToString)

        row19.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(19).Cells(5).Value.ToString)

        row20.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(20).Cells(5).Value.ToString)

        row21.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(21).Cells(5).Value.ToString)

        row22.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(22).Cells(5).Value.ToString)

        row23.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(23).Cells(5).Value.ToString)

        row24.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(24).Cells(5).Value.ToString)

        row25.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(25).Cells(5).Value.ToString)

        row26.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(26).Cells(5).Value.ToString)

        row27.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(27).Cells(5).Value.ToString)

        row28.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(28).Cells(5).Value.ToString)

        row29.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(29).Cells(5).Value.ToString)

        row30.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(30).Cells(5).Value.ToString)

        row31.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(31).Cells(5).Value.ToString)

        row32.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(32).Cells(5).Value.ToString)

        row33.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(33).Cells(5).Value.ToString)

        row34.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(34).Cells(5).Value.ToString)

        row35.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(35).Cells(5).Value.ToString)

        row36.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(36).Cells(5).Value.ToString)

        row37.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(37).Cells(5).Value.ToString)

        row38.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(38).Cells(5).Value.ToString)

        row39.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(39).Cells(5).Value.ToString)

        row40.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(40).Cells(5).Value.ToString)

        row41.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(41).Cells(5).Value.ToString)

        row44.port = CByte(MainClass.DataGridViewSegmentDisp.Rows(44).Cells(5).Value.ToString)
    End Sub

    ''' <summary>
    ''' This splits the lower meter reading into three 4-character groups for grid rows 9 to 11.
    ''' They are sent with the tags CV, CW and CX. It also leaves the 12-character form in
    ''' lowerMeterText for the combined display.
    ''' </summary>
    Private Sub eletricMeterLower(ByRef eleSegVal As String)
        lowerMeterText = ""
        ' The value needs at least 12 characters, because positions 0 to 11 are read below. A
        ' shorter value throws here, and SegmentDisplay's general Catch swallows it, which skips
        ' the rest of that poll.
        Dim EleMeterUpstr As Char() = eleSegVal.ToCharArray
        ' Positions 3 and 7 are overwritten before the three 4-character groups and lowerMeterText
        ' are built. Groups: 0-3, 4-7, 8-11.
        EleMeterUpstr(3) = "&"
        EleMeterUpstr(7) = "&"
        Dim Line1 As String = EleMeterUpstr(0) & EleMeterUpstr(1) & EleMeterUpstr(2) & EleMeterUpstr(3)
        Dim Line2 As String = EleMeterUpstr(4) & EleMeterUpstr(5) & EleMeterUpstr(6) & EleMeterUpstr(7)
        Dim Line3 As String = EleMeterUpstr(8) & EleMeterUpstr(9) & EleMeterUpstr(10) & EleMeterUpstr(11)

        ' lowerMeterText keeps all 12 characters, with each space turned into "F". For example,
        ' "12 &" gives "12F&".
        For i = 0 To 11
            If EleMeterUpstr(i) = " " Then
                lowerMeterText = lowerMeterText & "F"
            Else
                lowerMeterText = lowerMeterText & EleMeterUpstr(i)
            End If
        Next
        ' Integer.TryParse allows leading and trailing spaces. So "12 &" strips to "12 ", parses,
        ' and is sent unchanged, while "   &" strips to blanks, fails, and becomes "#".
        Dim checkLinei1 As String = Line1.Replace("&", "")
        Dim checkInti As Integer = Nothing
        ' Any group that is not a whole integer, leaving out its "&" separator, is sent and shown
        ' as "#".
        If Integer.TryParse(checkLinei1, checkInti) Then

        Else
            Line1 = "#"
        End If


        Dim checkLinei2 As String = Line2.Replace("&", "")
        checkInti = Nothing
        If Integer.TryParse(checkLinei2, checkInti) Then

        Else
            Line2 = "#"
        End If
        ' The third group has no "&" inserted, so it is parsed as it stands: "1234" passes, while
        ' "12.5" fails and is sent as "#".
        Dim checkLinei3 As String = Line3
        checkInti = Nothing
        If Integer.TryParse(checkLinei3, checkInti) Then

        Else
            Line3 = "#"
        End If
        ' Grid rows are written whether or not serial output is enabled; only the sends depend on
        ' rowN.enable.
        gridUpdate(9, Line1)
        gridUpdate(10, Line2)
        gridUpdate(11, Line3)

        If row9.enable = True Then

            If Line1 = "" Then
                srlObject.setSrial(row9.port, "CVX", 3, 3)
            Else
                ' The serial text is the tag plus the group as built, for example "CV12 &", or
                ' "CV#" for a group that failed parsing.
                srlObject.setSrial(row9.port, "CV" & Line1, 3, 3)
            End If
        End If

        If row10.enable = True Then

            If Line2 = "" Then
                srlObject.setSrial(row10.port, "CWX", 3, 3)
            Else
                srlObject.setSrial(row10.port, "CW" & Line2, 3, 3)
            End If

        End If

        If row11.enable = True Then

            If Line3 = "" Then
                srlObject.setSrial(row11.port, "CXX", 3, 3)
            Else
                srlObject.setSrial(row11.port, "CX" & Line3, 3, 3)
            End If

        End If
    End Sub

    ''' <summary>
    ''' This is the upper meter counterpart of eletricMeterLower. It fills grid rows 6 to 8 and
    ''' upperMeterText, and sends with the tags CS, CT and CU.
    ''' </summary>
    Private Sub EletricalMeterUpper(ByVal eleSegUperStr As String)

        upperMeterText = ""
        ' Same 12-character precondition as the lower meter, with positions 3 and 7 forced to "&".
        ' Each group is parsed the same way, so a blank or non-numeric group becomes "#".
        Dim EleMeterUpstr As Char() = eleSegUperStr.ToCharArray
        EleMeterUpstr(3) = "&"
        EleMeterUpstr(7) = "&"
        Dim EleMeterUpperLine1 As String = EleMeterUpstr(0) & EleMeterUpstr(1) & EleMeterUpstr(2) & EleMeterUpstr(3)
        Dim EleMeterUpperLine2 As String = EleMeterUpstr(4) & EleMeterUpstr(5) & EleMeterUpstr(6) & EleMeterUpstr(7)
        Dim EleMeterUpperLine3 As String = EleMeterUpstr(8) & EleMeterUpstr(9) & EleMeterUpstr(10) & EleMeterUpstr(11)

        For i = 0 To 11
            If EleMeterUpstr(i) = " " Then
                upperMeterText = upperMeterText & "F"
            Else
                upperMeterText = upperMeterText & EleMeterUpstr(i)
            End If
        Next
        Dim checkLinei1 As String = EleMeterUpperLine1.Replace("&", "")
        Dim checkInti As Integer = Nothing
        If Integer.TryParse(checkLinei1, checkInti) Then

        Else
            EleMeterUpperLine1 = "#"
        End If


        Dim checkLinei2 As String = EleMeterUpperLine2.Replace("&", "")
        checkInti = Nothing
        If Integer.TryParse(checkLinei2, checkInti) Then

        Else
            EleMeterUpperLine2 = "#"
        End If
        Dim checkLinei3 As String = EleMeterUpperLine3
        checkInti = Nothing
        If Integer.TryParse(checkLinei3, checkInti) Then

        Else
            EleMeterUpperLine3 = "#"
        End If

        gridUpdate(6, EleMeterUpperLine1)
        gridUpdate(7, EleMeterUpperLine2)
        gridUpdate(8, EleMeterUpperLine3)

        If row6.enable = True Then
            ' No empty-group check is made before these sends, so a group that failed parsing goes
            ' out as "CS#", "CT#" or "CU#".
            srlObject.setSrial(row6.port, "CS" & EleMeterUpperLine1, 3, 3)
        End If

        If row7.enable = True Then

            srlObject.setSrial(row7.port, "CT" & EleMeterUpperLine2, 3, 3)
        End If

        If row8.enable = True Then
            If EleMeterUpperLine3 = " " Then EleMeterUpperLine3 = "&"

            srlObject.setSrial(row8.port, "CU" & EleMeterUpperLine3, 3, 3)

        End If

    End Sub
    ''' <summary>
    ''' The combined string is upperMeterText, then "$", then lowerMeterText, which is 12 + 1 + 12 =
    ''' 25 characters. For example, "1FF&amp;..." &amp; "$" &amp; "2FF&amp;...".
    ''' </summary>
    Private Sub Electrical_MeteringPanel()
        ' Called after either half changes, so the combined text pairs the new half with whatever
        ' the other half held from an earlier poll. Before a half has first been processed, its
        ' part is empty and the result is shorter than 25 characters.
        _ELEC_MeterDisplay = upperMeterText & "$" & lowerMeterText
    End Sub

    ''' <summary>
    ''' Writes into column 3 of the given row on the main form's segment grid, and every displayed
    ''' value in this class passes through here. Row numbers are used directly as grid indices, so
    ''' the grid needs at least 45 rows for row 44 to exist.
    ''' </summary>
    Public Sub gridUpdate(ByVal RowNo As Integer, ByVal cellValue As String)

        MainClass.DataGridViewSegmentDisp.Rows(RowNo).Cells(3).Value = cellValue

    End Sub

    ''' <summary>
    ''' One poll. It refreshes the three offset groups, then compares each fresh reading with its
    ''' cache. On a difference it stores the reading, writes the grid and, if that row is enabled,
    ''' sends tag plus text on the row's port. All checks run in a fixed order inside one Try, so an
    ''' exception at any step leaves every later value unchecked for that poll.
    ''' </summary>
    Public Sub SegmentDisplay()
        Try
            ' Process the data
            FSUIPCConnection.Process("seg")
            ' Each group is processed before any of its offsets' Value is read. The group names
            ' here match the names given when the offsets were declared above.
            FSUIPCConnection.Process("MCP")
            FSUIPCConnection.Process("COM")

            ' The left IRS text is stored on row1.val but shown on grid row 2, and sent under tag
            ' AA using row 2's flag and port. This branch also rewrites row 14 with the cached
            ' flight-altitude value.
            If _irsDisplayLeft <> IRS_Display_Left.Value Then
                _irsDisplayLeft = IRS_Display_Left.Value

                row1.val = _irsDisplayLeft

                gridUpdate(14, _AIR_FltAltWindow.ToString)

                gridUpdate(2, row1.val)

                If row2.enable = True Then
                    srlObject.setSrial(row2.port, "AA" & _irsDisplayLeft, 3, 3)
                End If
            End If

            If _irsDisplayRight <> IRS_Display_Right.Value Then
                _irsDisplayRight = IRS_Display_Right.Value

                ' The right IRS text uses row 3 for its stored value, grid row and serial
                ' settings, and is sent under tag AB.
                row3.val = _irsDisplayRight
                gridUpdate(3, row3.val)
                If row3.enable = True Then
                    srlObject.setSrial(row3.port, "AB" & _irsDisplayRight, 3, 3)
                End If
            End If

            ' EICS_37 ELEC_METERDISPLAY_TOP
            If _ELEC_MeterDisplayTop <> ELEC_MeterDisplayTop.Value Then
                ' Both meter halves are handled before the combined check below, so a poll where
                ' top and bottom both change sends one ZL message, not two.
                _ELEC_MeterDisplayTop = ELEC_MeterDisplayTop.Value
                row6.val = _ELEC_MeterDisplayTop
                EletricalMeterUpper(_ELEC_MeterDisplayTop)
                Electrical_MeteringPanel()
            End If

            ' EICS_37 ELEC_METERDISPLAY_BOTTOM 
            If _ELEC_MeterDisplayBottom <> ELEC_MeterDisplayBottom.Value Then
                _ELEC_MeterDisplayBottom = ELEC_MeterDisplayBottom.Value
                row10.val = _ELEC_MeterDisplayBottom
                eletricMeterLower(_ELEC_MeterDisplayBottom)
                Electrical_MeteringPanel()
            End If

            ' EICS_38 ELEC_METERDISPLAY 
            If _ELEC_MeterDisplay <> _ELEC_MeterDisplayLast Then
                ' _ELEC_MeterDisplay only changes inside Electrical_MeteringPanel, so this block
                ' runs only in a poll where a meter half changed. The full combined text goes to
                ' row 44 with tag ZL.
                _ELEC_MeterDisplayLast = _ELEC_MeterDisplay
                gridUpdate(44, _ELEC_MeterDisplay)
                If row44.enable = True Then
                    srlObject.setSrial(row44.port, "ZL" & _ELEC_MeterDisplayLast, 3, 3)
                End If
            End If

            ' EICS_40 AIR_FLTALTWINDOW
            If _AIR_FltAltWindow <> AIR_FltAltWindow.Value.ToString Then
                ' The ToString result is converted back to Integer on assignment. The comparison
                ' above relies on the same implicit conversion, since Option Strict is not turned
                ' on in this file.
                _AIR_FltAltWindow = AIR_FltAltWindow.Value.ToString
                gridUpdate(14, _AIR_FltAltWindow.ToString)
                If row14.enable = True Then
                    srlObject.setSrial(row14.port, "GG" & _AIR_FltAltWindow.ToString, 3, 3)
                End If

            End If

            ' EICS_40 AIR_LANDALTWINDOW
            If _AIR_LandAltWindow <> AIR_LandAltWindow.Value.ToString Then
                _AIR_LandAltWindow = AIR_LandAltWindow.Value.ToString
                gridUpdate(15, _AIR_LandAltWindow.ToString)
                If row15.enable = True Then
                    srlObject.setSrial(row15.port, "GH" & _AIR_LandAltWindow.ToString, 3, 3)
                End If
            End If
            '6 EICS_41 MCP_COURSE_1
            Dim formatCoursel1 As String
            Dim formatHeading As String
            Dim formatVtSpeed As String
            Dim formatCoursel2 As String

            If _MCP_Course_1 <> MCP_Course_1.Value.ToString Then
                ' The UShort reading passes through its string form into a Short cache. Format
                ' then pads it to three digits, so course 5 is shown and sent as "005" under tag
                ' LG.
                _MCP_Course_1 = MCP_Course_1.Value.ToString

                formatCoursel1 = Format(_MCP_Course_1, "000")

                gridUpdate(18, formatCoursel1)

                If row18.enable = True Then
                    srlObject.setSrial(row18.port, "LG" & formatCoursel1, 3, 3)
                End If

            End If

            ' EICS_46 MCP_IASMACH
            If Not _MCP_IASMach = MCP_IASMach.Value.ToString Then
                ' The Single speed is stored and sent through ToString with no fixed digits, so
                ' 250 gives "LK250" and 0.78 gives "LK0.78". The decimal separator comes from the
                ' current culture.
                _MCP_IASMach = MCP_IASMach.Value.ToString

                gridUpdate(19, _MCP_IASMach.ToString)

                If row19.enable = True Then
                    srlObject.setSrial(row19.port, "LK" & _MCP_IASMach.ToString, 3, 3)
                End If
            End If

            ' EICS_48 MCP_HEADING

            If _MCP_Heading <> MCP_Heading.Value.ToString Then

                _MCP_Heading = MCP_Heading.Value.ToString

                ' Heading uses the same three-digit padding as the course, so 90 becomes "090" and
                ' is sent as "LO090".
                formatHeading = Format(_MCP_Heading, "000")

                gridUpdate(20, formatHeading)

                If row20.enable = True Then
                    srlObject.setSrial(row20.port, "LO" & formatHeading, 3, 3)
                End If

            End If

            'EICS_48 MCP_ALTITUDE

            If _MCP_Altitude <> MCP_Altitude.Value.ToString Then

                _MCP_Altitude = MCP_Altitude.Value.ToString

                ' Altitude is shown and sent without padding, so 5000 gives "LT5000".
                gridUpdate(21, _MCP_Altitude)

                If row21.enable = True Then

                    srlObject.setSrial(row21.port, "LT" & _MCP_Altitude, 3, 3)

                End If

            End If

            'EICS_48 MCP_VERTICALSPEED_BLANK

            If _MCP_VertSpeed <> MCP_VertSpeed.Value.ToString Or _MCP_VertSpeedBlank <> MCP_VertSpeedBlank.Value Then

                ' Both caches are updated before the blank flag is checked. While the flag is 1,
                ' the grid shows "F" and nothing is sent. When the flag clears, the speed is shown
                ' and sent even if it stayed the same.
                _MCP_VertSpeed = MCP_VertSpeed.Value.ToString
                _MCP_VertSpeedBlank = MCP_VertSpeedBlank.Value

                ' Only a flag value of exactly 1 blanks the display; any other value, including 2,
                ' shows and sends the speed.
                If MCP_VertSpeedBlank.Value = 1 Then

                    gridUpdate(22, "F")

                Else

                    ' Format pads to five digits, so 700 becomes "00700". A negative value keeps
                    ' its sign ahead of the padding, so -500 gives "-00500".
                    formatVtSpeed = Format(_MCP_VertSpeed, "00000")

                    gridUpdate(22, formatVtSpeed)

                    If row22.enable = True Then

                        srlObject.setSrial(row22.port, "LW" & formatVtSpeed, 3, 3)

                    End If

                End If
            End If

            'EICS_41 MCP_COURSE_2

            If _MCP_Course_2 <> MCP_Course_2.Value.ToString Then
                _MCP_Course_2 = MCP_Course_2.Value.ToString

                formatCoursel2 = Format(_MCP_Course_2, "000")

                gridUpdate(23, formatCoursel2)

                If row23.enable = True Then
                    srlObject.setSrial(row23.port, "MC" & formatCoursel2, 3, 3)
                End If

            End If

            'EICS_24 PED_CAP_COM_ACTIVE 

            Dim val24_cap_com_active As String = "1" & PED_CAP_COM_STNBY.Value.ToString("X4")

            ' Each radio value is the 16-bit offset written as four upper-case hex digits with "1"
            ' in front, so &H2345 becomes "12345". The cache holds that text, so only a changed
            ' word is shown and sent.
            If _CAP_COM_ACTIVE <> val24_cap_com_active Then

                _CAP_COM_ACTIVE = val24_cap_com_active

                gridUpdate(27, _CAP_COM_ACTIVE)

                ' The single-line If sends under tag ZA on row 27's port only when this row is
                ' enabled and the text changed.
                If row27.enable = True Then srlObject.setSrial(row27.port, "ZA" & _CAP_COM_ACTIVE, 3, 3)

            End If

            'EICS_24 PED_CAP_COM_STNBY 

            Dim val24_cap_com_stnby As String = "1" & PED_CAP_COM_ACT.Value.ToString("X4")

            If _CAP_COM_STNBY <> val24_cap_com_stnby Then

                _CAP_COM_STNBY = val24_cap_com_stnby

                gridUpdate(28, _CAP_COM_STNBY)

                If row28.enable = True Then srlObject.setSrial(row28.port, "ZB" & _CAP_COM_STNBY, 3, 3)

            End If

            'EICS_25 PED_CAP_NAV_ACTIVE 

            Dim val25_cap_nav_active As String = "1" & PED_CAP_NAV_ACT.Value.ToString("X4")

            If _CAP_NAV_ACTIVE <> val25_cap_nav_active Then

                _CAP_NAV_ACTIVE = val25_cap_nav_active

                gridUpdate(29, _CAP_NAV_ACTIVE)

                If row29.enable = True Then srlObject.setSrial(row29.port, "ZC" & _CAP_NAV_ACTIVE, 3, 3)

            End If

            'EICS_25 PED_CAP_NAV_STNBY 

            Dim val25_cap_nav_stnby As String = "1" & PED_CAP_NAV_STNBY.Value.ToString("X4")

            If _CAP_NAV_STNBY <> val25_cap_nav_stnby Then

                _CAP_NAV_STNBY = val25_cap_nav_stnby

                gridUpdate(30, _CAP_NAV_STNBY)

                If row30.enable = True Then srlObject.setSrial(row30.port, "ZD" & _CAP_NAV_STNBY, 3, 3)

            End If

            'EICS_27 PED_CAP_ADF_ACTIVE 

            Dim cap_ADF_T_active_A As String = PED_CAP_ADF_ACT_A.Value.ToString("X3")

            Dim cap_ADF_T_active_B As String = PED_CAP_ADF_ACT_B.Value.ToString("X3")

            ' Substring(2) keeps the characters after the first two of B's hex text, which is its
            ' last digit when B fits in three. With A = &H234 and B = &H105, "234" and "105"
            ' combine into "2345".
            Dim cap_ADF_Active_A As String = cap_ADF_T_active_B.Substring(2)

            Dim cap_ADF_Active_total As String = cap_ADF_T_active_A & cap_ADF_Active_A
            ' This grid row is written on every poll, before the change check, while the send
            ' below still happens only on a change. The initial cache "FFFFF" has five characters,
            ' so a four-character result cannot equal it.
            gridUpdate(31, cap_ADF_Active_total)

            If _CAP_ADF_ACTIVE <> cap_ADF_Active_total Then

                _CAP_ADF_ACTIVE = cap_ADF_Active_total

                gridUpdate(31, cap_ADF_Active_total)

                If row31.enable = True Then srlObject.setSrial(row31.port, "ZE" & cap_ADF_Active_total, 3, 3)

            End If

            'EICS_27 PED_CAP_ADF_STNBY 

            Dim val31_cap_adf_stnby As String = "1" & PED_FO_ADF_STNBY.Value.ToString("X4")

            ' This standby ADF text is cached in _FO_COM_ACTIVE and shown on row 35 with tag ZG.
            If _FO_COM_ACTIVE <> val31_cap_adf_stnby Then

                _FO_COM_ACTIVE = val31_cap_adf_stnby

                gridUpdate(35, _FO_COM_ACTIVE)

                If row35.enable = True Then srlObject.setSrial(row35.port, "ZG" & _FO_COM_ACTIVE, 3, 3)

            End If


            'EICS_28 PED_FO_COM_STNBY 

            Dim val28_fo_com_stnby As String = "1" & PED_FO_COM_STNBY.Value.ToString("X4")

            If _FO_COM_STNBY <> val28_fo_com_stnby Then

                _FO_COM_STNBY = val28_fo_com_stnby

                gridUpdate(36, _FO_COM_STNBY)

                If row36.enable = True Then srlObject.setSrial(row36.port, "ZH" & _FO_COM_STNBY, 3, 3)

            End If

            'EICS_29 PED_FO_NAV_ACTIVE 

            Dim val29_fo_nav_active As String = "1" & PED_FO_NAV_ACT.Value.ToString("X4")

            If _FO_NAV_ACTIVE <> val29_fo_nav_active Then

                _FO_NAV_ACTIVE = val29_fo_nav_active

                gridUpdate(37, _FO_NAV_ACTIVE)

                If row37.enable = True Then srlObject.setSrial(row37.port, "ZI" & _FO_NAV_ACTIVE, 3, 3)

            End If

            'EICS_29 PED_FO_NAV_STNBY 

            Dim val29_fo_nav_stnby As String = "1" & PED_FO_NAV_STNBY.Value.ToString("X4")

            If _FO_NAV_STNBY <> val29_fo_nav_stnby Then

                _FO_NAV_STNBY = val29_fo_nav_stnby

                gridUpdate(38, _FO_NAV_STNBY)

                If row38.enable = True Then srlObject.setSrial(row38.port, "ZJ" & _FO_NAV_STNBY, 3, 3)

            End If

            'EICS_31 PED_FO_EXPNDR 

            Dim val31_fo_expndr As String = PED_FO_EXPNDR.Value.ToString("X4")

            ' The transponder is four hex digits with no "1" prefix, so &H1200 is shown as "1200"
            ' and sent as "ZK1200".
            If _TransPonder <> val31_fo_expndr Then

                _TransPonder = val31_fo_expndr

                gridUpdate(41, _TransPonder)

                If row41.enable = True Then srlObject.setSrial(row41.port, "ZK" & _TransPonder, 3, 3)

            End If

        Catch ex As FSUIPC.FSUIPCException
            ' Only the send-message error ends polling: the segment timer stops, the connection
            ' closes and the main form's state flag is cleared. Other FSUIPC errors fall through
            ' without any action.
            If ex.FSUIPCErrorCode = FSUIPCError.FSUIPC_ERR_SENDMSG Then
                MainClass.TimerSegOne.Stop()
                FSUIPC.FSUIPCConnection.Close()
                MainClass.SimConnnectState = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Delegate Sub mySementDelegate(ByVal segVal As String)

End Class
End Namespace
