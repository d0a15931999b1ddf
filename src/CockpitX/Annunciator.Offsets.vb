Imports FSUIPC
Imports CPTX_C_O
Namespace CockpitX
Partial Public Class Annunciator

    ''' <summary>
    ''' Class-level Dim fields are Private. These tables and the offsets below can be reached from
    ''' every part of the partial class Annunciator, but not from outside it. This table has two
    ''' entries, so only indexes 0 and 1 are valid; a larger index throws IndexOutOfRangeException.
    ''' </summary>
    Dim annunStat() As String = {"Normal", "Advisory"}
    ''' <summary>
    ''' Same two-entry rule as annunStat: index 0 gives "LOW", index 1 gives "HIGH", and any other
    ''' index is out of range.
    ''' </summary>
    Dim solnoid() As String = {"LOW", "HIGH"}
    ''' <summary>
    ''' Every colour table keeps White at index 0, so index 0 gives the same colour whichever table
    ''' is chosen. The tables differ only from index 1 upward, and two-entry tables accept only 0
    ''' and 1.
    ''' </summary>
    Dim annunColorWhite() As Color = {Color.White, Color.LightGoldenrodYellow}
    ''' <summary>
    ''' Orange sits at index 1 here; a Byte can hold any value from 0 to 255, and of those values
    ''' only 0 and 1 are in range for this table.
    ''' </summary>
    Dim annunColorOrange() As Color = {Color.White, Color.Orange}
    ''' <summary>
    ''' GreenYellow, not Green, is the colour at index 1. Like every colour table here, this is an
    ''' instance field, so each Annunciator gets its own array and replacing an entry in one
    ''' instance leaves the others unchanged.
    ''' </summary>
    Dim annunColorGreen() As Color = {Color.White, Color.GreenYellow}
    ''' <summary>
    ''' This table and annunColorRedWhiteYellow are the only ones with three entries, so only they
    ''' accept index 2. A value of 2 used with any two-entry colour table throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim annunColorBlue() As Color = {Color.White, Color.SkyBlue, Color.Blue}
    ''' <summary>
    ''' Red is at index 1 here and in annunColorRedWhiteYellow, so the two tables agree for 0 and 1
    ''' and differ only in that this one rejects 2.
    ''' </summary>
    Dim annunColorRed() As Color = {Color.White, Color.Red}
    ''' <summary>
    ''' Yellow is at index 1 here, while annunColorRedWhiteYellow keeps Yellow at index 2, so the
    ''' same value 1 gives Yellow from this table but Red from that one.
    ''' </summary>
    Dim annunColorYellow() As Color = {Color.White, Color.Yellow}
    ''' <summary>
    ''' Index 1 is Red and index 2 is Yellow. The position in the array, not the order of words in
    ''' the field name, decides which colour a value selects.
    ''' </summary>
    Dim annunColorRedWhiteYellow() As Color = {Color.White, Color.Red, Color.Yellow}

    ''' <summary>
    ''' Each light is one Offset(Of Byte) in the FSUIPC data group "Annun". It reads a single
    ''' unsigned byte (0 to 255) at the given address, and it is refreshed whenever that group is
    ''' processed, whether or not the light is used. The Integer on the same line belongs to the
    ''' same light and has the same name with a leading underscore. Every companion starts at 25,
    ''' which is not a valid index into any of the status or colour tables above.
    ''' </summary>
    Dim IRS_annunGPS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6422), _IRS_annunGPS As Integer = 25
    ''' <summary>
    ''' The IRS lights take consecutive addresses from &amp;H6422 to &amp;H642A, and each left light
    ''' is followed by its right one: ALIGN_L at &amp;H6423, ALIGN_R at &amp;H6424, and so on up to
    ''' DC_FAIL_R at &amp;H642A.
    ''' </summary>
    Dim IRS_annunALIGN_L As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6423), _IRS_annunALIGN_L As Integer = 25
    Dim IRS_annunALIGN_R As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6424), _IRS_annunALIGN_R As Integer = 25
    ''' <summary>
    ''' From ALIGN onward every _L light is at an odd address and its _R partner at the next even
    ''' one; GPS at &amp;H6422 is the only IRS light without a partner.
    ''' </summary>
    Dim IRS_annunON_DC_L As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6425), _IRS_annunON_DC_L As Integer = 25
    Dim IRS_annunON_DC_R As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6426), _IRS_annunON_DC_R As Integer = 25
    Dim IRS_annunFAULT_L As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6427), _IRS_annunFAULT_L As Integer = 25
    Dim IRS_annunFAULT_R As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6428), _IRS_annunFAULT_R As Integer = 25
    Dim IRS_annunDC_FAIL_L As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6429), _IRS_annunDC_FAIL_L As Integer = 25
    Dim IRS_annunDC_FAIL_R As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H642A), _IRS_annunDC_FAIL_R As Integer = 25
    ''' <summary>
    ''' Although named WARN_, this light is listed with the IRS block at &amp;H642D, apart from the
    ''' other WARN_ lights at &amp;H6504 to &amp;H6513; &amp;H642B and &amp;H642C have no field
    ''' here.
    ''' </summary>
    Dim WARN_annunPSEU As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H642D), _WARN_annunPSEU As Integer = 25

    ''' <summary>
    ''' Engine 1 and engine 2 alternate through &amp;H6430 to &amp;H6437, so each _2 light sits one
    ''' byte above its _1 partner.
    ''' </summary>
    Dim ENG_EECSwitch_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6430), _ENG_EECSwitch_1 As Integer = 25
    Dim ENG_EECSwitch_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6431), _ENG_EECSwitch_2 As Integer = 25
    Dim ENG_annunREVERSER_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6432), _ENG_annunREVERSER_1 As Integer = 25
    Dim ENG_annunREVERSER_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6433), _ENG_annunREVERSER_2 As Integer = 25
    ''' <summary>
    ''' ENGINE_CONTROL and ALTN continue the same alternation, _1 on the even address and _2 on the
    ''' odd one, from &amp;H6434 to &amp;H6437.
    ''' </summary>
    Dim ENG_annunENGINE_CONTROL_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6434), _ENG_annunENGINE_CONTROL_1 As Integer = 25
    Dim ENG_annunENGINE_CONTROL_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6435), _ENG_annunENGINE_CONTROL_2 As Integer = 25
    Dim ENG_annunALTN_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6436), _ENG_annunALTN_1 As Integer = 25
    Dim ENG_annunALTN_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6437), _ENG_annunALTN_2 As Integer = 25

    ''' <summary>
    ''' These two oxygen offsets have no underscore companion Integer, unlike most lights here. Code
    ''' that expects one companion per offset has nothing to use for them.
    ''' </summary>
    Dim OXY_SwNormal As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6439)
    ''' <summary>
    ''' With OXY_SwNormal at &amp;H6439 this fills the space between the engine block ending at
    ''' &amp;H6437 and the gear lights at &amp;H643B; &amp;H6438 has no field.
    ''' </summary>
    Dim OXY_annunPASS_OXY_ON As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643A)

    ''' <summary>
    ''' The three gear lights are ordered left, nose, right at &amp;H643B, &amp;H643C and
    ''' &amp;H643D.
    ''' </summary>
    Dim GEAR_annunOvhdLEFT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643B), _GEAR_annunOvhdLEFT As Integer = 25
    Dim GEAR_annunOvhdNOSE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643C), _GEAR_annunOvhdNOSE As Integer = 25
    Dim GEAR_annunOvhdRIGHT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643D), _GEAR_annunOvhdRIGHT As Integer = 25

    ''' <summary>
    ''' The flight recorder pair at &amp;H643E and &amp;H643F closes the run that resumes at
    ''' &amp;H6439 with the oxygen lights.
    ''' </summary>
    Dim FLTREC_SwNormal As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643E), _FLTREC_SwNormal As Integer = 25
    Dim FLTREC_annunOFF As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H643F), _FLTREC_annunOFF As Integer = 25

    ''' <summary>
    ''' The ten FCTL lights from here to FCTL_annunAUTO_SLAT_FAIL take &amp;H6447 to &amp;H6450
    ''' without a gap; the address after &amp;H644F is &amp;H6450, so the hex digits roll over at
    ''' the last one.
    ''' </summary>
    Dim FCTL_annunFC_LOW_PRESSURE_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6447), _FCTL_annunFC_LOW_PRESSURE_1 As Integer = 25
    Dim FCTL_annunFC_LOW_PRESSURE_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6448), _FCTL_annunFC_LOW_PRESSURE_2 As Integer = 25
    ''' <summary>
    ''' FCTL_annunYAW_DAMPER at &amp;H6449 and FCTL_YawDamper_Sw_Solnoid at &amp;H6444 are separate
    ''' bytes, each with its own companion Integer, so updating one leaves the other as it was.
    ''' </summary>
    Dim FCTL_annunYAW_DAMPER As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6449), _FCTL_annunYAW_DAMPER As Integer = 25
    ''' <summary>
    ''' FCTL_annunLOW_QUANTITY and FCTL_annunLOW_PRESSURE are single lights at &amp;H644A and
    ''' &amp;H644B, between the _1/_2 low-pressure pair at &amp;H6447 and &amp;H6448 and the later
    ''' trim lights.
    ''' </summary>
    Dim FCTL_annunLOW_QUANTITY As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644A), _FCTL_annunLOW_QUANTITY As Integer = 25
    Dim FCTL_annunLOW_PRESSURE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644B), _FCTL_annunLOW_PRESSURE As Integer = 25
    Dim FCTL_annunLOW_STBY_RUD_ON As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644C), _FCTL_annunLOW_STBY_RUD_ON As Integer = 25
    ''' <summary>
    ''' FEEL_DIFF_PRESS at &amp;H644D and the three trim and slat failure lights from &amp;H644E to
    ''' &amp;H6450 complete the block.
    ''' </summary>
    Dim FCTL_annunFEEL_DIFF_PRESS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644D), _FCTL_annunFEEL_DIFF_PRESS As Integer = 25
    Dim FCTL_annunSPEED_TRIM_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644E), _FCTL_annunSPEED_TRIM_FAIL As Integer = 25
    Dim FCTL_annunMACH_TRIM_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H644F), _FCTL_annunMACH_TRIM_FAIL As Integer = 25
    Dim FCTL_annunAUTO_SLAT_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6450), _FCTL_annunAUTO_SLAT_FAIL As Integer = 25
    ''' <summary>
    ''' This yaw damper offset at &amp;H6444 lies below the &amp;H6447 to &amp;H6450 block it is
    ''' listed with. The list is grouped by panel and is not sorted by address, so check a new
    ''' address against the whole list before adding it.
    ''' </summary>
    Dim FCTL_YawDamper_Sw_Solnoid As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6444), _FCTL_YawDamper_Sw_Solnoid As Integer = 25

    ''' <summary>
    ''' The thirteen fuel lights run without a gap from &amp;H6463 to &amp;H646F, and the electrical
    ''' block begins at the next address, &amp;H6470.
    ''' </summary>
    Dim FUEL_annunENG_VALVE_CLOSED_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6463), _FUEL_annunENG_VALVE_CLOSED_1 As Integer = 25
    Dim FUEL_annunENG_VALVE_CLOSED_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6464), _FUEL_annunENG_VALVE_CLOSED_2 As Integer = 25
    Dim FUEL_annunSPAR_VALVE_CLOSED_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6465), _FUEL_annunSPAR_VALVE_CLOSED_1 As Integer = 25
    ''' <summary>
    ''' The spar valve pair at &amp;H6465 and &amp;H6466 sits between the engine valve pair and the
    ''' filter bypass pair, each pair ordered _1 then _2.
    ''' </summary>
    Dim FUEL_annunSPAR_VALVE_CLOSED_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6466), _FUEL_annunSPAR_VALVE_CLOSED_2 As Integer = 25
    Dim FUEL_annunFILTER_BYPASS_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6467), _FUEL_annunFILTER_BYPASS_1 As Integer = 25
    Dim FUEL_annunFILTER_BYPASS_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6468), _FUEL_annunFILTER_BYPASS_2 As Integer = 25
    Dim FUEL_annunXFEED_VALVE_OPEN As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6469), _FUEL_annunXFEED_VALVE_OPEN As Integer = 25
    ''' <summary>
    ''' The low-pressure lights come in pairs, forward, aft and centre, with each _2 light one byte
    ''' above its _1 partner.
    ''' </summary>
    Dim FUEL_annunLOWPRESS_Fwd_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646A), _FUEL_annunLOWPRESS_Fwd_1 As Integer = 25
    Dim FUEL_annunLOWPRESS_Fwd_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646B), _FUEL_annunLOWPRESS_Fwd_2 As Integer = 25
    Dim FUEL_annunLOWPRESS_Aft_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646C), _FUEL_annunLOWPRESS_Aft_1 As Integer = 25
    Dim FUEL_annunLOWPRESS_Aft_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646D), _FUEL_annunLOWPRESS_Aft_2 As Integer = 25
    Dim FUEL_annunLOWPRESS_Ctr_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646E), _FUEL_annunLOWPRESS_Ctr_1 As Integer = 25
    Dim FUEL_annunLOWPRESS_Ctr_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H646F), _FUEL_annunLOWPRESS_Ctr_2 As Integer = 25


    ''' <summary>
    ''' The electrical lights are not contiguous: &amp;H6470 to &amp;H6472, &amp;H6478 to
    ''' &amp;H647A, &amp;H647E, and &amp;H6485 to &amp;H648B are declared, and the addresses between
    ''' these runs have no field.
    ''' </summary>
    Dim ELEC_annunBAT_DISCHARGE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6470), _ELEC_annunBAT_DISCHARGE As Integer = 25
    Dim ELEC_annunTR_UNIT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6471), _ELEC_annunTR_UNIT As Integer = 25
    Dim ELEC_annunELEC As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6472), _ELEC_annunELEC As Integer = 25
    Dim ELEC_annunDRIVE_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6478), _ELEC_annunDRIVE_1 As Integer = 25
    Dim ELEC_annunDRIVE_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6479), _ELEC_annunDRIVE_2 As Integer = 25
    Dim ELEC_annunSTANDBY_POWER_OFF As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H647A), _ELEC_annunSTANDBY_POWER_OFF As Integer = 25
    Dim ELEC_annunGRD_POWER_AVAILABLE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H647E), _ELEC_annunGRD_POWER_AVAILABLE As Integer = 25
    ''' <summary>
    ''' From here the paired bus lights alternate _1 and _2 through &amp;H6485 to &amp;H648A,
    ''' followed by the APU generator light at &amp;H648B.
    ''' </summary>
    Dim ELEC_annunTRANSFER_BUS_OFF_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6485), _ELEC_annunTRANSFER_BUS_OFF_1 As Integer = 25
    Dim ELEC_annunTRANSFER_BUS_OFF_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6486), _ELEC_annunTRANSFER_BUS_OFF_2 As Integer = 25
    Dim ELEC_annunSOURCE_OFF_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6487), _ELEC_annunSOURCE_OFF_1 As Integer = 25
    Dim ELEC_annunSOURCE_OFF_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6488), _ELEC_annunSOURCE_OFF_2 As Integer = 25
    Dim ELEC_annunGEN_BUS_OFF_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6489), _ELEC_annunGEN_BUS_OFF_1 As Integer = 25
    Dim ELEC_annunGEN_BUS_OFF_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H648A), _ELEC_annunGEN_BUS_OFF_2 As Integer = 25
    Dim ELEC_annunAPU_GEN_OFF_BUS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H648B), _ELEC_annunAPU_GEN_OFF_BUS As Integer = 25

    ''' <summary>
    ''' The four APU lights take &amp;H6490 to &amp;H6493 in sequence.
    ''' </summary>
    Dim APU_annunMAINT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6490), _APU_annunMAINT As Integer = 25
    Dim APU_annunLOW_OIL_PRESSURE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6491), _APU_annunLOW_OIL_PRESSURE As Integer = 25
    Dim APU_annunFAULT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6492), _APU_annunFAULT As Integer = 25
    Dim APU_annunOVERSPEED As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6493), _APU_annunOVERSPEED As Integer = 25

    ''' <summary>
    ''' These two cooling lights at &amp;H649A and &amp;H649B are apart from the other AIR_ lights
    ''' at &amp;H64CD and above and at &amp;H6C20 and above.
    ''' </summary>
    Dim AIR_annunEquipCoolingSupplyOFF As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H649A), _AIR_annunEquipCoolingSupplyOFF As Integer = 25
    Dim AIR_annunEquipCoolingExhaustOFF As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H649B), _AIR_annunEquipCoolingExhaustOFF As Integer = 25

    ''' <summary>
    ''' This single emergency lights entry sits at &amp;H649C, between the cooling pair and the
    ''' communication lights at &amp;H64A0.
    ''' </summary>
    Dim LTS_annunEmerNOT_ARMED As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H649C), _LTS_annunEmerNOT_ARMED As Integer = 25

    Dim COMM_annunCALL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A0), _COMM_annunCALL As Integer = 25
    ''' <summary>
    ''' The two communication lights are at &amp;H64A0 and &amp;H64A1, just before the first ice
    ''' light at &amp;H64A2.
    ''' </summary>
    Dim COMM_annunPA_IN_USE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A1), _COMM_annunPA_IN_USE As Integer = 25

    ''' <summary>
    ''' Each ICE_annunOVERHEAT_n at &amp;H64A2 to &amp;H64A5 lies four bytes below the ICE_annun_n
    ''' with the same number; for n = 3, &amp;H64A4 plus 4 gives &amp;H64A8.
    ''' </summary>
    Dim ICE_annunOVERHEAT_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A2), _ICE_annunOVERHEAT_1 As Integer = 25
    Dim ICE_annunOVERHEAT_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A3), _ICE_annunOVERHEAT_2 As Integer = 25
    Dim ICE_annunOVERHEAT_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A4), _ICE_annunOVERHEAT_3 As Integer = 25
    Dim ICE_annunOVERHEAT_4 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A5), _ICE_annunOVERHEAT_4 As Integer = 25
    Dim ICE_annun_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A6), _ICE_annun_1 As Integer = 25
    Dim ICE_annun_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A7), _ICE_annun_2 As Integer = 25
    Dim ICE_annun_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A8), _ICE_annun_3 As Integer = 25
    Dim ICE_annun_4 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64A9), _ICE_annun_4 As Integer = 25
    ''' <summary>
    ''' The probe lights fill &amp;H64AE to &amp;H64B5 in two groups of four; the captain and
    ''' left-side lights in the first group are each four bytes below the matching first officer or
    ''' right-side light in the second, e.g. L_ELEV_PITOT &amp;H64AF and R_ELEV_PITOT &amp;H64B3,
    ''' while the fourth slots hold L_TEMP_PROBE and AUX_PITOT.
    ''' </summary>
    Dim ICE_annunCAPT_PITOT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64AE), _ICE_annunCAPT_PITOT As Integer = 25
    Dim ICE_annunL_ELEV_PITOT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64AF), _ICE_annunL_ELEV_PITOT As Integer = 25
    Dim ICE_annunL_ALPHA_VANE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B0), _ICE_annunL_ALPHA_VANE As Integer = 25
    Dim ICE_annunL_TEMP_PROBE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B1), _ICE_annunL_TEMP_PROBE As Integer = 25
    Dim ICE_annunFO_PITOT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B2), _ICE_annunFO_PITOT As Integer = 25
    Dim ICE_annunR_ELEV_PITOT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B3), _ICE_annunR_ELEV_PITOT As Integer = 25
    Dim ICE_annunR_ALPHA_VANE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B4), _ICE_annunR_ALPHA_VANE As Integer = 25
    Dim ICE_annunAUX_PITOT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B5), _ICE_annunAUX_PITOT As Integer = 25
    ''' <summary>
    ''' Valve, cowl anti-ice and cowl valve lights follow as _1 and _2 pairs on consecutive
    ''' addresses &amp;H64B8 to &amp;H64BD.
    ''' </summary>
    Dim ICE_annunVALVE_OPEN_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B8), _ICE_annunVALVE_OPEN_1 As Integer = 25
    Dim ICE_annunVALVE_OPEN_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64B9), _ICE_annunVALVE_OPEN_2 As Integer = 25
    Dim ICE_annunCOWL_ANTI_ICE_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64BA), _ICE_annunCOWL_ANTI_ICE_1 As Integer = 25
    Dim ICE_annunCOWL_ANTI_ICE_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64BB), _ICE_annunCOWL_ANTI_ICE_2 As Integer = 25
    Dim ICE_annunCOWL_VALVE_OPEN_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64BC), _ICE_annunCOWL_VALVE_OPEN_1 As Integer = 25
    Dim ICE_annunCOWL_VALVE_OPEN_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64BD), _ICE_annunCOWL_VALVE_OPEN_2 As Integer = 25

    ''' <summary>
    ''' The six hydraulic lights at &amp;H64C1 to &amp;H64C6 form three _1/_2 pairs: engine low
    ''' pressure, electric low pressure, then electric overheat.
    ''' </summary>
    Dim HYD_annunLOW_PRESS_eng_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C1), _HYD_annunLOW_PRESS_eng_1 As Integer = 25
    Dim HYD_annunLOW_PRESS_eng_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C2), _HYD_annunLOW_PRESS_eng_2 As Integer = 25
    Dim HYD_annunLOW_PRESS_elec_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C3), _HYD_annunLOW_PRESS_elec_1 As Integer = 25
    Dim HYD_annunLOW_PRESS_elec_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C4), _HYD_annunLOW_PRESS_elec_2 As Integer = 25
    Dim HYD_annunOVERHEAT_elec_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C5), _HYD_annunOVERHEAT_elec_1 As Integer = 25
    ''' <summary>
    ''' The hydraulic block ends at &amp;H64C6; the door lights that follow are at &amp;H6C14, not
    ''' at the next address.
    ''' </summary>
    Dim HYD_annunOVERHEAT_elec_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64C6), _HYD_annunOVERHEAT_elec_2 As Integer = 25

    ''' <summary>
    ''' The door lights use the &amp;H6C14 to &amp;H6C1F range, even though they are listed among
    ''' the &amp;H64xx lights. The air-conditioning lights further down continue this range at
    ''' &amp;H6C20.
    ''' </summary>
    Dim DOOR_annunFWD_ENTRY As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C14), _DOOR_annunFWD_ENTRY As Integer = 25
    ''' <summary>
    ''' This and every later door light take the next address in turn, ending at
    ''' DOOR_annunAFT_SERVICE at &amp;H6C1F, so the block holds twelve lights.
    ''' </summary>
    Dim DOOR_annunFWD_SERVICE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C15), _DOOR_annunFWD_SERVICE As Integer = 25
    ''' <summary>
    ''' The airstair offset has no underscore companion Integer, unlike every other door light in
    ''' this block.
    ''' </summary>
    Dim DOOR_annunAIRSTAIR As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C16)
    ''' <summary>
    ''' The overwing lights are split forward and aft, and the left one of each pair is always one
    ''' byte below the right: &amp;H6C17/&amp;H6C18 forward, &amp;H6C1B/&amp;H6C1C aft.
    ''' </summary>
    Dim DOOR_annunLEFT_FWD_OVERWING As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C17), _DOOR_annunLEFT_FWD_OVERWING As Integer = 25
    Dim DOOR_annunRIGHT_FWD_OVERWING As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C18), _DOOR_annunRIGHT_FWD_OVERWING As Integer = 25
    Dim DOOR_annunFWD_CARGO As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C19), _DOOR_annunFWD_CARGO As Integer = 25
    ''' <summary>
    ''' DOOR_annunEQUIP at &amp;H6C1A lies between the forward cargo light and the aft overwing
    ''' pair.
    ''' </summary>
    Dim DOOR_annunEQUIP As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1A), _DOOR_annunEQUIP As Integer = 25
    Dim DOOR_annunLEFT_AFT_OVERWING As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1B), _DOOR_annunLEFT_AFT_OVERWING As Integer = 25
    Dim DOOR_annunRIGHT_AFT_OVERWING As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1C), _DOOR_annunRIGHT_AFT_OVERWING As Integer = 25
    Dim DOOR_annunAFT_CARGO As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1D), _DOOR_annunAFT_CARGO As Integer = 25
    ''' <summary>
    ''' The entry and service lights come in forward and aft pairs: FWD_ENTRY &amp;H6C14 and
    ''' AFT_ENTRY &amp;H6C1E are ten bytes apart, as are FWD_SERVICE &amp;H6C15 and AFT_SERVICE
    ''' &amp;H6C1F.
    ''' </summary>
    Dim DOOR_annunAFT_ENTRY As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1E), _DOOR_annunAFT_ENTRY As Integer = 25
    Dim DOOR_annunAFT_SERVICE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C1F), _DOOR_annunAFT_SERVICE As Integer = 25

    ''' <summary>
    ''' The air-conditioning lights here use two runs, &amp;H64CD to &amp;H64D2 and &amp;H64DB to
    ''' &amp;H64E0, with no field for the addresses in between.
    ''' </summary>
    Dim AIR_annunZoneTemp_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64CD), _AIR_annunZoneTemp_1 As Integer = 25
    Dim AIR_annunZoneTemp_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64CE), _AIR_annunZoneTemp_2 As Integer = 25
    Dim AIR_annunZoneTemp_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64CF), _AIR_annunZoneTemp_3 As Integer = 25
    Dim AIR_annunDualBleed As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64D0), _AIR_annunDualBleed As Integer = 25
    Dim AIR_annunRamDoorL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64D1), _AIR_annunRamDoorL As Integer = 25
    Dim AIR_annunRamDoorR As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64D2), _AIR_annunRamDoorR As Integer = 25
    ''' <summary>
    ''' From here, pack trip, wing-body overheat and bleed trip lights each come as a _1/_2 pair on
    ''' adjacent addresses.
    ''' </summary>
    Dim AIR_annunPackTripOff_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64DB), _AIR_annunPackTripOff_1 As Integer = 25
    Dim AIR_annunPackTripOff_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64DC), _AIR_annunPackTripOff_2 As Integer = 25
    Dim AIR_annunWingBodyOverheat_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64DD), _AIR_annunWingBodyOverheat_1 As Integer = 25
    Dim AIR_annunWingBodyOverheat_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64DE), _AIR_annunWingBodyOverheat_2 As Integer = 25
    Dim AIR_annunBleedTripOff_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64DF), _AIR_annunBleedTripOff_1 As Integer = 25
    ''' <summary>
    ''' The bleed trip pair ends the &amp;H64xx air lights at &amp;H64E0; the remaining AIR_ lights
    ''' are at &amp;H6C20 to &amp;H6C23 below.
    ''' </summary>
    Dim AIR_annunBleedTripOff_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H64E0), _AIR_annunBleedTripOff_2 As Integer = 25

    ''' <summary>
    ''' These four air-conditioning lights continue the &amp;H6C range directly after the last door
    ''' light at &amp;H6C1F.
    ''' </summary>
    Dim AIR_annunAUTO_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C20), _AIR_annunAUTO_FAIL As Integer = 25
    ''' <summary>
    ''' Both this offset and its companion use the AAIR_ prefix, so a search for names starting with
    ''' AIR_ misses them.
    ''' </summary>
    Dim AAIR_annunOFFSCHED_DESCENT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C21), _AAIR_annunOFFSCHED_DESCENT As Integer = 25
    ''' <summary>
    ''' This and AIR_annunMANUAL at &amp;H6C23 are the last entries of the &amp;H6C range in this
    ''' list.
    ''' </summary>
    Dim AIR_annunALTN As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C22), _AIR_annunALTN As Integer = 25
    Dim AIR_annunMANUAL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6C23), _AIR_annunMANUAL As Integer = 25

    ''' <summary>
    ''' The sixteen WARN_ lights from here fill &amp;H6504 to &amp;H6513 without a gap; the fire
    ''' warning and master caution lights take their _1 and _2 on adjacent bytes.
    ''' </summary>
    Dim WARN_annunFIRE_WARN_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6504), _WARN_annunFIRE_WARN_1 As Integer = 25
    Dim WARN_annunFIRE_WARN_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6505), _WARN_annunFIRE_WARN_2 As Integer = 25
    Dim WARN_annunMASTER_CAUTION_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6506), _WARN_annunMASTER_CAUTION_1 As Integer = 25
    Dim WARN_annunMASTER_CAUTION_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6507), _WARN_annunMASTER_CAUTION_2 As Integer = 25
    Dim WARN_annunFLT_CONT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6508), _WARN_annunFLT_CONT As Integer = 25
    Dim WARN_annunIRS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6509), _WARN_annunIRS As Integer = 25
    Dim WARN_annunFUEL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650A), _WARN_annunFUEL As Integer = 25
    Dim WARN_annunELEC As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650B), _WARN_annunELEC As Integer = 25
    Dim WARN_annunAPU As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650C), _WARN_annunAPU As Integer = 25
    Dim WARN_annunOVHT_DET As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650D), _WARN_annunOVHT_DET As Integer = 25
    Dim WARN_annunANTI_ICE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650E), _WARN_annunANTI_ICE As Integer = 25
    Dim WARN_annunHYD As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H650F), _WARN_annunHYD As Integer = 25
    Dim WARN_annunDOORS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6510), _WARN_annunDOORS As Integer = 25
    Dim WARN_annunENG As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6511), _WARN_annunENG As Integer = 25
    Dim WARN_annunOVERHEAD As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6512), _WARN_annunOVERHEAD As Integer = 25
    Dim WARN_annunAIR_COND As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6513), _WARN_annunAIR_COND As Integer = 25

    ''' <summary>
    ''' The thirteen mode lights run from &amp;H653C to &amp;H6548 with no gap.
    ''' </summary>
    Dim MCP_annunSPEED As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653C), _MCP_annunSPEED As Integer = 25
    Dim MCP_annunVNAV As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653D), _MCP_annunVNAV As Integer = 25
    Dim MCP_annunLVL_CHG As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653E), _MCP_annunLVL_CHG As Integer = 25
    Dim MCP_annunHDG_SEL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653F), _MCP_annunHDG_SEL As Integer = 25
    Dim MCP_annunLNAV As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6540), _MCP_annunLNAV As Integer = 25
    Dim MCP_annunVOR_LOC As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6541), _MCP_annunVOR_LOC As Integer = 25
    Dim MCP_annunAPP As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6542), _MCP_annunAPP As Integer = 25
    Dim MCP_annunALT_HOLD As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6543), _MCP_annunALT_HOLD As Integer = 25
    Dim MCP_annunVS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6544), _MCP_annunVS As Integer = 25
    ''' <summary>
    ''' CMD and CWS alternate by autopilot: CMD_A &amp;H6545, CWS_A &amp;H6546, CMD_B &amp;H6547,
    ''' CWS_B &amp;H6548.
    ''' </summary>
    Dim MCP_annunCMD_A As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6545), _MCP_annunCMD_A As Integer = 25
    Dim MCP_annunCWS_A As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6546), _MCP_annunCWS_A As Integer = 25
    Dim MCP_annunCMD_B As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6547), _MCP_annunCMD_B As Integer = 25
    Dim MCP_annunCWS_B As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6548), _MCP_annunCWS_B As Integer = 25
    ''' <summary>
    ''' The flight director, autothrottle arm and N1 lights at &amp;H6538 to &amp;H653B come before
    ''' the &amp;H653C block by address but are listed after it.
    ''' </summary>
    Dim MCP_annunFD_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6538), _MCP_annunFD_1 As Integer = 25
    ''' <summary>
    ''' Together with the block above, the MCP lights cover every address from &amp;H6538 to
    ''' &amp;H6548.
    ''' </summary>
    Dim MCP_annunFD_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6539), _MCP_annunFD_2 As Integer = 25
    Dim MCP_annunATArm As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653A), _MCP_annunATArm As Integer = 25
    Dim MCP_annunN1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H653B), _MCP_annunN1 As Integer = 25

    ''' <summary>
    ''' The below-glideslope pair at &amp;H654A and &amp;H654B sits between the MCP block ending at
    ''' &amp;H6548 and the autopilot lights at &amp;H6550.
    ''' </summary>
    Dim MAIN_annunBELOW_GS_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H654A), _MAIN_annunBELOW_GS_1 As Integer = 25
    Dim MAIN_annunBELOW_GS_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H654B), _MAIN_annunBELOW_GS_2 As Integer = 25

    ''' <summary>
    ''' The autopilot, autothrottle and FMC lights alternate _1 and _2 over &amp;H6550 to
    ''' &amp;H6555.
    ''' </summary>
    Dim MAIN_annunAP_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6550), _MAIN_annunAP_1 As Integer = 25
    Dim MAIN_annunAP_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6551), _MAIN_annunAP_2 As Integer = 25
    Dim MAIN_annunAT_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6552), _MAIN_annunAT_1 As Integer = 25
    Dim MAIN_annunAT_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6553), _MAIN_annunAT_2 As Integer = 25
    Dim MAIN_annunFMC_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6554), _MAIN_annunFMC_1 As Integer = 25
    Dim MAIN_annunFMC_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6555), _MAIN_annunFMC_2 As Integer = 25
    ''' <summary>
    ''' The speedbrake and stabiliser lights take &amp;H6558 to &amp;H655B;
    ''' MAIN_DisengageTestSelector, declared further down in the "sw" group, uses &amp;H6556, which
    ''' lies between this run and the one above it.
    ''' </summary>
    Dim MAIN_annunSPEEDBRAKE_ARMED As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6558), _MAIN_annunSPEEDBRAKE_ARMED As Integer = 25
    Dim MAIN_annunSPEEDBRAKE_DO_NOT_ARM As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6559), _MAIN_annunSPEEDBRAKE_DO_NOT_ARM As Integer = 25
    Dim MAIN_annunSPEEDBRAKE_EXTENDED As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H655A), _MAIN_annunSPEEDBRAKE_EXTENDED As Integer = 25
    Dim MAIN_annunSTAB_OUT_OF_TRIM As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H655B), _MAIN_annunSTAB_OUT_OF_TRIM As Integer = 25
    ''' <summary>
    ''' The last MAIN_ annunciator run, anti-skid to leading-edge flaps, takes &amp;H6563 to
    ''' &amp;H6566.
    ''' </summary>
    Dim MAIN_annunANTI_SKID_INOP As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6563), _MAIN_annunANTI_SKID_INOP As Integer = 25
    Dim MAIN_annunAUTO_BRAKE_DISARM As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6564), _MAIN_annunAUTO_BRAKE_DISARM As Integer = 25
    Dim MAIN_annunLE_FLAPS_TRANSIT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6565), _MAIN_annunLE_FLAPS_TRANSIT As Integer = 25
    ''' <summary>
    ''' &amp;H6566 ends these MAIN_ lights before the gear indicators at &amp;H6570.
    ''' </summary>
    Dim MAIN_annunLE_FLAPS_EXT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6566), _MAIN_annunLE_FLAPS_EXT As Integer = 25

    ''' <summary>
    ''' Each MAIN_annunGEAR_locked_n sits three bytes above MAIN_annunGEAR_transit_n; for gear 2,
    ''' &amp;H6571 plus 3 gives &amp;H6574.
    ''' </summary>
    Dim MAIN_annunGEAR_transit_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6570), _MAIN_annunGEAR_transit_1 As Integer = 25
    Dim MAIN_annunGEAR_transit_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6571), _MAIN_annunGEAR_transit_2 As Integer = 25
    Dim MAIN_annunGEAR_transit_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6572), _MAIN_annunGEAR_transit_3 As Integer = 25
    Dim MAIN_annunGEAR_locked_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6573), _MAIN_annunGEAR_locked_1 As Integer = 25
    Dim MAIN_annunGEAR_locked_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6574), _MAIN_annunGEAR_locked_2 As Integer = 25
    Dim MAIN_annunGEAR_locked_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6575), _MAIN_annunGEAR_locked_3 As Integer = 25

    ''' <summary>
    ''' The twelve HGS_annun_ lights fill &amp;H657C to &amp;H6587 without a gap. A search for the
    ''' prefix HGS_annun_ with its trailing underscore does not match the HGS_annunRWY block further
    ''' down.
    ''' </summary>
    Dim HGS_annun_AIII As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H657C), _HGS_annun_AIII As Integer = 25
    Dim HGS_annun_NO_AIII As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H657D), _HGS_annun_NO_AIII As Integer = 25
    Dim HGS_annun_FLARE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H657E), _HGS_annun_FLARE As Integer = 25
    Dim HGS_annun_RO As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H657F), _HGS_annun_RO As Integer = 25
    Dim HGS_annun_RO_CTN As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6580), _HGS_annun_RO_CTN As Integer = 25
    Dim HGS_annun_RO_ARM As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6581), _HGS_annun_RO_ARM As Integer = 25
    ''' <summary>
    ''' HGS_annun_TO and HGS_annun_TO_CTN are adjacent at &amp;H6582 and &amp;H6583, as are RO and
    ''' RO_CTN at &amp;H657F and &amp;H6580, while HGS_annun_TO_WARN comes later at &amp;H6585.
    ''' </summary>
    Dim HGS_annun_TO As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6582), _HGS_annun_TO As Integer = 25
    Dim HGS_annun_TO_CTN As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6583), _HGS_annun_TO_CTN As Integer = 25
    Dim HGS_annun_APCH As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6584), _HGS_annun_APCH As Integer = 25
    Dim HGS_annun_TO_WARN As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6585), _HGS_annun_TO_WARN As Integer = 25
    Dim HGS_annun_Bar As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6586), _HGS_annun_Bar As Integer = 25
    Dim HGS_annun_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H6587), _HGS_annun_FAIL As Integer = 25

    ''' <summary>
    ''' The parking brake light is named PED_ but sits at &amp;H65A7, well apart from the other PED_
    ''' lights at &amp;H65D2 and &amp;H65D3.
    ''' </summary>
    Dim PED_annunParkingBrake As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65A7), _PED_annunParkingBrake As Integer = 25

    ''' <summary>
    ''' The fire lights are not contiguous: overheat at &amp;H65AA and &amp;H65AB, then handles at
    ''' &amp;H65B0 to &amp;H65B2, followed directly by the wheel well to bottle discharge lights up
    ''' to &amp;H65B8.
    ''' </summary>
    Dim FIRE_annunENG_OVERHEAT_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65AA), _FIRE_annunENG_OVERHEAT_1 As Integer = 25
    Dim FIRE_annunENG_OVERHEAT_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65AB), _FIRE_annunENG_OVERHEAT_2 As Integer = 25
    ''' <summary>
    ''' The three handle lights are numbered 1 to 3 on consecutive addresses &amp;H65B0 to
    ''' &amp;H65B2.
    ''' </summary>
    Dim FIRE_HandleIlluminated_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B0), _FIRE_HandleIlluminated_1 As Integer = 25
    Dim FIRE_HandleIlluminated_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B1), _FIRE_HandleIlluminated_2 As Integer = 25
    Dim FIRE_HandleIlluminated_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B2), _FIRE_HandleIlluminated_3 As Integer = 25
    Dim FIRE_annunWHEEL_WELL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B3), _FIRE_annunWHEEL_WELL As Integer = 25
    Dim FIRE_annunFAULT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B4), _FIRE_annunFAULT As Integer = 25
    Dim FIRE_annunAPU_DET_INOP As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B5), _FIRE_annunAPU_DET_INOP As Integer = 25
    ''' <summary>
    ''' The APU bottle discharge light at &amp;H65B6 precedes the numbered bottle discharge pair at
    ''' &amp;H65B7 and &amp;H65B8.
    ''' </summary>
    Dim FIRE_annunAPU_BOTTLE_DISCHARGE As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B6), _FIRE_annunAPU_BOTTLE_DISCHARGE As Integer = 25
    Dim FIRE_annunBOTTLE_DISCHARGE_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B7), _FIRE_annunBOTTLE_DISCHARGE_1 As Integer = 25
    Dim FIRE_annunBOTTLE_DISCHARGE_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65B8), _FIRE_annunBOTTLE_DISCHARGE_2 As Integer = 25
    ''' <summary>
    ''' The two extinguisher test lights at &amp;H65BB and &amp;H65BC are followed directly by the
    ''' cargo extinguisher test lights at &amp;H65BD and &amp;H65BE, so the four test lights form
    ''' one run.
    ''' </summary>
    Dim FIRE_annunExtinguisherTest_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65BB), _FIRE_annunExtinguisherTest_2 As Integer = 25
    Dim FIRE_annunExtinguisherTest_3 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65BC), _FIRE_annunExtinguisherTest_3 As Integer = 25


    Dim CARGO_annunExtTest_1 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65BD), _CARGO_annunExtTest_1 As Integer = 25
    Dim CARGO_annunExtTest_2 As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65BE), _CARGO_annunExtTest_2 As Integer = 25
    ''' <summary>
    ''' The cargo fire lights at &amp;H65C3 to &amp;H65C6 lead straight into HGS_annunRWY at
    ''' &amp;H65C7.
    ''' </summary>
    Dim CARGO_annunFWD As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C3), _CARGO_annunFWD As Integer = 25
    Dim CARGO_annunAFT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C4), _CARGO_annunAFT As Integer = 25
    Dim CARGO_annunDETECTOR_FAULT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C5), _CARGO_annunDETECTOR_FAULT As Integer = 25
    Dim CARGO_annunDISCH As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C6), _CARGO_annunDISCH As Integer = 25

    ''' <summary>
    ''' These four HGS lights at &amp;H65C7 to &amp;H65CA are a separate block from the HGS_annun_
    ''' lights at &amp;H657C to &amp;H6587.
    ''' </summary>
    Dim HGS_annunRWY As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C7), _HGS_annunRWY As Integer = 25
    Dim HGS_annunGS As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C8), _HGS_annunGS As Integer = 25
    Dim HGS_annunFAULT As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65C9), _HGS_annunFAULT As Integer = 25
    Dim HGS_annunCLR As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65CA), _HGS_annunCLR As Integer = 25

    ''' <summary>
    ''' The transponder light at &amp;H65CE stands alone; the addresses between it and &amp;H65CA
    ''' have no field.
    ''' </summary>
    Dim XPDR_annunFAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65CE), _XPDR_annunFAIL As Integer = 25

    ''' <summary>
    ''' &amp;H65D2 and &amp;H65D3 are the highest addresses declared here outside the &amp;H6C
    ''' range.
    ''' </summary>
    Dim PED_annunLOCK_FAIL As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65D2), _PED_annunLOCK_FAIL As Integer = 25
    Dim PED_annunAUTO_UNLK As Offset(Of Byte) = New Offset(Of Byte)("Annun", &H65D3), _PED_annunAUTO_UNLK As Integer = 25

    ''' <summary>
    ''' This offset is in the data group "sw", not "Annun". Processing the "Annun" group leaves its
    ''' value unchanged; it is refreshed only when "sw" is processed.
    ''' </summary>
    Dim MAIN_DisengageTestSelector As Offset(Of Byte) = New Offset(Of Byte)("sw", &H6556), _MAIN_DisengageTestSelector As Integer = 25

    ''' <summary>
    ''' The field initializer runs each time an Annunciator is constructed, so every instance
    ''' creates and holds its own SerialCommunication object.
    ''' </summary>
    Dim srlObject As New SerialCommunication

End Class
End Namespace
