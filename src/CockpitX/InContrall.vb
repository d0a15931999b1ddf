' Keeps display labels for multi-position cockpit switches, FSUIPC offsets for gear data, and the
' per-position annunciator flags. Key input from setKey goes straight to contrall, and grdInUpdate
' writes status text into the shared switch grid.
Imports FSUIPC

Imports CPTX_C_O
Namespace CockpitX
Partial Public Class InContrall

    Sub New()

    End Sub
    ''' <summary>
    ''' Each array is indexed by switch position, so in the three-position switches the middle entry
    ''' sits at index 1; for example, Gear(2) gives "DOWN".
    ''' </summary>
    Private Alternative_Flaps() As String = {"UP", "OFF", "DOWN"}

    Private RETRACT_LAND_LTS() As String = {"OFF", "RETRACT", "ON"}
    Private APU_GENARATOR_SWITCH() As String = {"OFF", "ON", "START"}
    Private ENGINE_STARTER_SWITCH() As String = {"GRD", "OFF", "CONT", "FLT"}
    Private ENGINE_IGNATAION_SWITCH() As String = {"IGN L", "OFF", "IGN R"}
    Private STROBE_LIGHT_SWITCH() As String = {"STROBE", "OFF", "STEADY"}
    Private Gear() As String = {"UP", "OFF", "DOWN"}
    Private FireOvhtDet() As String = {"A", "NORMAL", "B"}
    Private FireTEST() As String = {"INOP", "NORMAL", "OVHT"}
    Private FireTEST_2() As String = {"L", "NORMAL", "R"}


    Private Throttle_Valve_Switch() As String = {"IDEL", "CUTDOWN"}
    ''' <summary>
    ''' Indexes 0 to 8 map to the flap detents in order; for example, index 4 gives "10".
    ''' </summary>
    Private FLaps_Leaver() As String = {"0", "1", "2", "5", "10", "15", "25", "30", "40", ""}

    Private COM_IT_RT() As String = {"R/T", "..", "I/T"}
    Private COM_VBR() As String = {"V", "B", "R"}
    Private COM_MIC_SEL() As String = {"1", "2", "3", "4", "5", "6", "7", "8", "9"}
    Private COM_ALT_NORM() As String = {"ALT", "NORM"}
    Private COM_ADF_ANT() As String = {"ADF", "ANT"}
    Private COM_MASK_BOOM() As String = {"BOOM", "MASK"}

    Private CTRL_AILERON_RUDDER() As String = {"LEFT", "...", "RIGHT"}
    Private CTRL_STAB_TRIM() As String = {"NORM", "OVRD"}
    Private FDK_DOOR() As String = {"UNLOCKED", "AUTO", "DENY"}

    Private switchLabels As New CPTX_C_O.SwitchLabels
    Dim srlMonitorClassObject As Monitor
    ''' <summary>
    ''' These start empty, so they must be resized before any element is read or written.
    ''' </summary>
    Public AFT_Mic_Annun() As Boolean = {}
    Public AFT_Rec_Annun() As Boolean = {}


    ''' <summary>
    ''' eFS and LandingGear address the same offset, &amp;H3110.
    ''' </summary>
    Private eFS As New Offset(Of Long)("Toglle", &H3110)
    Private LandingGear As New Offset(Of Long)("gear", &H3110)
    Private LandingGearStatus As New Offset(Of Byte)("gear", &H6576)

    Dim MyMainClassObj As MainClass
    Dim roObj As Rotory = New Rotory

    Public Sub setKey(ByVal mKey As Char, ByVal sKey As Char, ByVal val As Integer)

        contrall(mKey, sKey, val)
    End Sub


    ''' <summary>
    ''' RowNo must be below the grid's row count, or the Rows indexer throws
    ''' ArgumentOutOfRangeException; the text goes into column index 3.
    ''' </summary>
    Private Sub grdInUpdate(ByVal RowNo As Integer, ByVal cellValue As String)
        MainClass.DataGridViewSwitches.Rows(RowNo).Cells(3).Value = cellValue
    End Sub

End Class
End Namespace
