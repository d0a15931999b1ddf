Namespace CPTX_C_O
''' <summary>
''' Label tables for the Switches grid: InContrall indexes each with a switch position and writes
''' the text to column 3 of the control's row. In three-position switches index 1 is the centre
''' detent; encoders send 0 for a step down and 1 for a step up.
''' </summary>
Public Class SwitchLabels
    ''' <summary>
    ''' The three entries take positions 0 to 2, so position 1 gives "[ CENTER ]"; a position of 3
    ''' or more throws IndexOutOfRangeException.
    ''' </summary>
    Public IRS_WLAN() As String = {"[ LEFT ]", "[ CENTER ]", "[ RIGHT ]"}
    ''' <summary>
    ''' Five entries give valid positions 0 to 4; position 2 gives "[ PPOS ]" and position 4 gives
    ''' "[ HDG/HTS ]".
    ''' </summary>
    Public IRS_DISPLAY_SEL() As String = {"[ TEST ]", "[ TK/GS ]", "[ PPOS ]", "[ WIND ]", "[ HDG/HTS ]"}
    Public IRS_SYS_DISPLAY_SEL() As String = {"[ LEFT ]", "[ RIGHT ]"}
    ''' <summary>
    ''' Each label's digit equals its index, so position 7 gives "[ 7 ]" and only 0 to 9 are in
    ''' range.
    ''' </summary>
    Public IRS_KEYBOARD() As String = {"[ 0 ]", "[ 1 ]", "[ 2 ]", "[ 3 ]", "[ 4 ]", "[ 5 ]", "[ 6 ]", "[ 7 ]", "[ 8 ]", "[ 9 ]"}
    Public IRS_MODE_SEL() As String = {"[ OFF ]", "[ ALIGN ]", "[ NAV ]", "[ ATT ]"}

    Public NAV_VHF_SEL() As String = {"[ BOTH ON 1 ]", "[ NORMAL ]", "[ BOTH ON 2 ]"}
    Public NAV_IRS_SEL() As String = {"[ BOTH ON L ]", "[ NORMAL ]", "[ BOTH ON R ]"}
    Public NAV_FMC_SEL() As String = {"[ BOTH ON L ]", "[ NORMAL ]", "[ BOTH ON R ]"}
    Public NAV_DISPLAY_SEL() As String = {"[ 1 ]", "[ AUTO ]", "[ 2 ]"}
    Public NAV_CTRL_PNEL_SEL() As String = {"[ BOTH ON 1 ]", "[ NORMAL ]", "[ BOTH ON 2 ]"}

    ''' <summary>
    ''' FLT_CONTRL_A and FLT_CONTRL_B hold the same labels in separate arrays, so changing an entry
    ''' of one leaves the other unchanged.
    ''' </summary>
    Public FLT_CONTRL_A() As String = {"[ STBY RUD ]", "[ OFF ]", "[ ON ]"}
    Public FLT_CONTRL_B() As String = {"[ STBY RUD ]", "[ OFF ]", "[ ON ]"}
    Public FLT_SPOILER() As String = {"[ OFF ]", "[ ON ]"}

    Public ELE_DC_SOURCE_SEL() As String = {"[ STBY PWR ]", "[ BAT BUS ]", "[ BAT ]", "[ AUX BAT ]", "[ TR 1 ]", "[ TR 2 ]", "[ TR 3 ]", "[ TEST ]"}
    ''' <summary>
    ''' This table has seven entries against eight in ELE_DC_SOURCE_SEL, so position 7, which gives
    ''' "[ TEST ]" there, is out of range here.
    ''' </summary>
    Public ELE_AC_SOURCE_SEL() As String = {"[ STBY PWR ]", "[ GRD PWR ]", "[ GEN 1 ]", "[ APU GEN ]", "[ GEN 2 ]", "[ INV ]", "[ TEST ]"}

    ''' <summary>
    ''' Positions 0 and 1 give the same text as SWITCH_OFF_ON; only this table also accepts position
    ''' 2.
    ''' </summary>
    Public SWITCH_ON_OFF() As String = {"[ OFF ]", "[ ON ]", "[ POS 2 ]"}
    Public SWITCH_OFF_ON() As String = {"[ OFF ]", "[ ON ]"}
    Public SWITCH_OFF_AUTO() As String = {"[ OFF ]", "[ AUTO ]"}
    Public SWITCH_OFF_AUTO_ON() As String = {"[ OFF ]", "[ AUTO ]", "[ ON ]"}
    Public SWITCH_OFF_ARMED_ON() As String = {"[ OFF ]", "[ ARMED ]", "[ ON ]"}
    ''' <summary>
    ''' Unlike the other tables that contain "[ OFF ]", this one has it at index 1, so position 0
    ''' gives "[ BAT ]".
    ''' </summary>
    Public SWITCH_BAT_OFF_AUTO() As String = {"[ BAT ]", "[ OFF ]", "[ AUTO ]"}
    Public SWITCH_CLOSED_OPEN() As String = {"[ CLOSED ]", "[ OPEN ]"}
    Public SWITCH_ACTIVE_DEACTIVE() As String = {"[ DEACTIVE ]", "[ ACTIVE ]"}
    Public SWITCH_PUSH_BTN() As String = {"[ OFF ]", "[ PRESSED ]"}
    Public SWITCH_WIPER() As String = {"[ PARK ]", "[ INT ]", "[ LOW ]", "[ HIGH ]"}
    Public SWITCH_VBR() As String = {"[ V ]", "[ B ]", "[ R ]"}
    Public SWITCH_AIR_TEMP_SOURCE() As String = {"[ SUPPLY CONT ]", "[ SUPPLY FWD ]", "[ SUPPLY AFT ]", "[ CABIN FWD ]", "[ CABIN AFT ]", "[ PACK L ]", "[ PACK R ]"}
    Public SWITCH_Enconder() As String = {"[ DOWN ]", "[ UP ]"}
    Public SWITCH_EncorderAnimation() As String = {"[ <<< ]", "[ >>> ]"}

    Public VOR_Selector_1() As String = {"[ VOR ]", "[ OFF ]", "[ ADF ]"}
    Public VOR_Selector_2() As String = {"[ VOR ]", "[ OFF ]", "[ ADF ]"}
    Public EFIS_MODE_Selector() As String = {"[ APP ]", "[ VOR ]", "[ MAP ]", "[ PLN ]"}
    ''' <summary>
    ''' Each label doubles the one before it: position n shows 5 times 2 to the power n, so position
    ''' 3 gives "[ 40 ]" and position 7 gives "[ 640 ]".
    ''' </summary>
    Public EFIS_RANGE_Selector() As String = {"[ 5 ]", "[ 10 ]", "[ 20 ]", "[ 40 ]", "[ 80 ]", "[ 160 ]", "[ 320 ]", "[ 640 ]"}

    Public LowerDU() As String = {"[ ENG PRI ]", "[ NORM ]", "[ ND ]"}
    Public MainPanelDUS() As String = {"[ OUTBD PFD ]", "[ NORM ]", "[ ENG PRI ]", "[ PFD ]", "[ MFD ]"}
    Public FMC_Tester() As String = {"[ TEST 1 ]", "[ OFF ]", "[ TEST 2 ]"}
    ''' <summary>
    ''' In this four-entry table index 1 is "[ 1 ]" and "[ AUTO ]" is at index 2.
    ''' </summary>
    Public N1Set() As String = {"[ 2 ]", "[ 1 ]", "[ AUTO ]", "[ BOTH ]"}
    Public SPD_REF() As String = {"[ AUTO ]", "[ V1 ]", "[ VR ]", "[ WT ]", "[ VREF ]", "[ BUG ]", "[ SET ]", "[ SET ]"}
    Public Fuel_Flow() As String = {"[ RESET ]", "[ RATE ]", "[ USED ]"}
    ''' <summary>
    ''' Position 0 gives "[ RTO ]" and "[ OFF ]" is at position 1; the six entries take positions 0
    ''' to 5.
    ''' </summary>
    Public AUTO_BreakSelector() As String = {"[ RTO ]", "[ OFF ]", "[ 1 ]", "[ 2 ]", "[ 3 ]", "[ MAX ]"}

    Public Cargo_FWD_AFT() As String = {"[ A ]", "[ NORM ]", "[ B ]"}
    Public Radar_1and2() As String = {"[ 1 ]", "[ 2 ]"}
    Public Radar_TCAS_Sel() As String = {"[ STBY ]", "[ ALT RPTG OFF ]", "[ XPNDR ]", "[ TA ONLY ]", "[ TA/RA ]"}
End Class
End Namespace
