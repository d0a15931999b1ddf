Namespace CockpitX
Partial Public Class gridSetup
    ''' <summary>
    ''' Rows and columns are reached by fixed index and never created here, so each grid must
    ''' already be large enough. The highest index written sets the minimum size: the annunciator
    ''' grid needs 269 rows (index 268), the switch grid 448 (index 447), the segment grid 45 (index
    ''' 44) and the gauge grid 25 (index 24). Every grid also needs at least five columns, because
    ''' column 4 is written. If a grid is too small, Rows.Item or Cells throws
    ''' ArgumentOutOfRangeException partway through the method. The cells already written stay
    ''' filled and every later cell in every later grid stays as it was.
    ''' </summary>
    Sub fillData()
        ' The annunciator grid starts at row 1, one row lower than the other three grids, which
        ' start at row 0. Row 0 of this grid is never written. As a result the same panel item has
        ' different row numbers in different grids: "OH Fual " is row 53 here and row 67 in the
        ' switch grid.
        MainClass.DataGridViewMain_Annun.Rows.Item(1).Cells(2).Value = "Overhead"
        ' Rows 1 and 2 are both headings, the grid title and the IRS sub-heading, and the code
        ' pass gives each of them a single space. The IRS body is therefore rows 3 to 11. Its
        ' numbered pairs always sit on adjacent rows with consecutive codes: Align _1 and _2 are
        ' rows 4 and 5 with AD and AE, and the DC Faild pair is rows 10 and 11 with AJ and AK.
        MainClass.DataGridViewMain_Annun.Rows.Item(2).Cells(2).Value = "IRS Pannel"
        MainClass.DataGridViewMain_Annun.Rows.Item(3).Cells(2).Value = "Irs GPS Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(4).Cells(2).Value = "IRS Align Annunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(5).Cells(2).Value = "IRS Align Annunciator_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(6).Cells(2).Value = "IRS On DC anunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(7).Cells(2).Value = "IRS On DC annunciator_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(8).Cells(2).Value = "IRS Fault Annunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(9).Cells(2).Value = "IRS Fault Annunciator_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(10).Cells(2).Value = "IRS DC Faild Annunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(11).Cells(2).Value = "IRS DC Faild Annunciator_2"
        ' An empty label marks a gap between panel sections. The code cell for such a row holds
        ' only whitespace, so blank rows and heading rows carry no hardware code.
        MainClass.DataGridViewMain_Annun.Rows.Item(12).Cells(2).Value = ""
        ' "AFT Genaral" on row 13 starts the pattern that every later overhead section follows: a
        ' blank row, then a heading row, then the items. Here the pair is rows 12 and 13; later
        ' pairs include 22 and 23, 30 and 31, and so on down to 158 and 159. Each section's first
        ' item always sits two rows below its blank separator, for example row 14 here, row 24 for
        ' the engine and row 160 for pressurization.
        MainClass.DataGridViewMain_Annun.Rows.Item(13).Cells(2).Value = "AFT Genaral"
        MainClass.DataGridViewMain_Annun.Rows.Item(14).Cells(2).Value = "AFT Le Device_Left"
        MainClass.DataGridViewMain_Annun.Rows.Item(15).Cells(2).Value = "AFT Le Device_Right"
        MainClass.DataGridViewMain_Annun.Rows.Item(16).Cells(2).Value = "AFT Flight Recoder"
        MainClass.DataGridViewMain_Annun.Rows.Item(17).Cells(2).Value = "AFT Pass OXY Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(18).Cells(2).Value = "AFT Pasu Annunciator"
        ' The gear lights carry both a number and a side letter in the suffix (_1-L, _2-R, _3-N).
        ' Their codes BQ, BR and BS follow that same order.
        MainClass.DataGridViewMain_Annun.Rows.Item(19).Cells(2).Value = "AFT Gear Annunciator_1-L"
        MainClass.DataGridViewMain_Annun.Rows.Item(20).Cells(2).Value = "AFT Gear Annunciator_2-R"
        MainClass.DataGridViewMain_Annun.Rows.Item(21).Cells(2).Value = "AFT Gear Annunciator_3-N"
        MainClass.DataGridViewMain_Annun.Rows.Item(22).Cells(2).Value = ""
        ' The engine section holds six lights on rows 24 to 29. The switch grid's "AFT Engine"
        ' section holds only two switches, so the two grids' sections do not line up row for row.
        ' The two reversers and the two Contrall lights take BK to BN, left to right by suffix.
        MainClass.DataGridViewMain_Annun.Rows.Item(23).Cells(2).Value = "AFT Engine"
        MainClass.DataGridViewMain_Annun.Rows.Item(24).Cells(2).Value = "AFT Engine Reverser_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(25).Cells(2).Value = "AFT Engine Reverser_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(26).Cells(2).Value = "AFT Engine Contrall_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(27).Cells(2).Value = "AFT Engine Contrall_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(28).Cells(2).Value = "AFT Engine Align_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(29).Cells(2).Value = "AFT Engine Align_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(30).Cells(2).Value = ""
        ' The eight mic selector lights are numbered _1 to _8 and take AN to AU in suffix order,
        ' so suffix n lives on row 31 + n. For n = 5 that is row 36 with code AR. The switch grid
        ' names its mic selectors by radio (VHF_1, HF_1, FLT and so on) rather than by number, so
        ' these labels cannot be matched to switch labels as text.
        MainClass.DataGridViewMain_Annun.Rows.Item(31).Cells(2).Value = "AFT COM"
        MainClass.DataGridViewMain_Annun.Rows.Item(32).Cells(2).Value = "AFT Mic Selector_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(33).Cells(2).Value = "AFT Mic Selector_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(34).Cells(2).Value = "AFT Mic Selector_3"
        MainClass.DataGridViewMain_Annun.Rows.Item(35).Cells(2).Value = "AFT Mic Selector_4"
        MainClass.DataGridViewMain_Annun.Rows.Item(36).Cells(2).Value = "AFT Mic Selector_5"
        MainClass.DataGridViewMain_Annun.Rows.Item(37).Cells(2).Value = "AFT Mic Selector_6"
        MainClass.DataGridViewMain_Annun.Rows.Item(38).Cells(2).Value = "AFT Mic Selector_7"
        MainClass.DataGridViewMain_Annun.Rows.Item(39).Cells(2).Value = "AFT Mic Selector_8"
        MainClass.DataGridViewMain_Annun.Rows.Item(40).Cells(2).Value = ""

        ' This heading is spelled "OH Flight Contral", and the switch grid's matching heading on
        ' its row 51 is "OH Flight Contrall", so an exact text comparison between the two grids
        ' does not pair them. The ten lights under this heading fill rows 42 to 51.
        MainClass.DataGridViewMain_Annun.Rows.Item(41).Cells(2).Value = "OH Flight Contral"
        MainClass.DataGridViewMain_Annun.Rows.Item(42).Cells(2).Value = "Stanby HYD Low Quantity"
        MainClass.DataGridViewMain_Annun.Rows.Item(43).Cells(2).Value = "Stanby HYD Low Pressure"
        MainClass.DataGridViewMain_Annun.Rows.Item(44).Cells(2).Value = "Stanby HYD Low STBY Rud On"
        MainClass.DataGridViewMain_Annun.Rows.Item(45).Cells(2).Value = "FLT CTRL Low Pressure_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(46).Cells(2).Value = "FLT CTRL Low Pressure_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(47).Cells(2).Value = "Feel Dip Pressure"
        MainClass.DataGridViewMain_Annun.Rows.Item(48).Cells(2).Value = "Speed Trim Failed"
        MainClass.DataGridViewMain_Annun.Rows.Item(49).Cells(2).Value = "Mach Trim Filed"
        MainClass.DataGridViewMain_Annun.Rows.Item(50).Cells(2).Value = "Auto  Slat Fail"
        MainClass.DataGridViewMain_Annun.Rows.Item(51).Cells(2).Value = "Yaw Damper"
        MainClass.DataGridViewMain_Annun.Rows.Item(52).Cells(2).Value = ""
        ' The label keeps its trailing space, so it is eight characters long, and switch grid row
        ' 67 holds the identical string. The fuel section after it has 13 lights on rows 54 to 66
        ' and 13 codes, CF to CR, with no letter skipped. Row r therefore carries the pair r − 54
        ' steps after CF: row 60, "Valve Open", is six steps on, which is CL.
        MainClass.DataGridViewMain_Annun.Rows.Item(53).Cells(2).Value = "OH Fual "
        MainClass.DataGridViewMain_Annun.Rows.Item(54).Cells(2).Value = "Engine Valve_Closed_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(55).Cells(2).Value = "Engine Valve_Closed_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(56).Cells(2).Value = "SPAR Valve Closed_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(57).Cells(2).Value = "SPAR Valve Closed_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(58).Cells(2).Value = "Filter By Pass_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(59).Cells(2).Value = "Filter By Pass_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(60).Cells(2).Value = "Valve Open"
        MainClass.DataGridViewMain_Annun.Rows.Item(61).Cells(2).Value = "Fuel Pump Low Pressure_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(62).Cells(2).Value = "Fuel Pump Low Pressure_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(63).Cells(2).Value = "AFT Low Pressure_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(64).Cells(2).Value = "AFT Low Pressure_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(65).Cells(2).Value = "FWD Low Pressure_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(66).Cells(2).Value = "FWD Low Pressure_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(67).Cells(2).Value = ""
        ' "OH Electrical " also ends in a space and is written identically to switch row 76 and
        ' segment row 5. Its 14 lights on rows 69 to 82 take CY to DL, one per row. The letters
        ' just before CY (CS to CX) are the segment grid's metering displays for this same panel.
        MainClass.DataGridViewMain_Annun.Rows.Item(68).Cells(2).Value = "OH Electrical "
        MainClass.DataGridViewMain_Annun.Rows.Item(69).Cells(2).Value = "Bat Discharge Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(70).Cells(2).Value = "TR Unit Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(71).Cells(2).Value = "ELEC Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(72).Cells(2).Value = "STABY PWR OFF Annunciator"
        ' "Drive_1" and "Drive_2" are also labels on switch grid rows 85 and 86. They are separate
        ' items with separate codes: DC and DD here, IT and IU in the switch grid.
        MainClass.DataGridViewMain_Annun.Rows.Item(73).Cells(2).Value = "Drive_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(74).Cells(2).Value = "Drive_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(75).Cells(2).Value = "Ground Power Avalable"
        MainClass.DataGridViewMain_Annun.Rows.Item(76).Cells(2).Value = "Transfer Bus Off_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(77).Cells(2).Value = "Transfer Bus Off_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(78).Cells(2).Value = "Slource off _1"
        MainClass.DataGridViewMain_Annun.Rows.Item(79).Cells(2).Value = "Slource off _2"
        MainClass.DataGridViewMain_Annun.Rows.Item(80).Cells(2).Value = "Gen Off Bus_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(81).Cells(2).Value = "Gen Off Bus_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(82).Cells(2).Value = "APU Gen Off Bus"
        MainClass.DataGridViewMain_Annun.Rows.Item(83).Cells(2).Value = ""
        ' "OH APU  Area" has two spaces before "Area", and the same spacing is written to switch
        ' row 96 and gauge row 7. The four APU lights on rows 85 to 88 take DM to DP in row order.
        ' The single APU switch is the space-padded "Jr" in the switch grid, and the APU EGT gauge
        ' is $C.
        MainClass.DataGridViewMain_Annun.Rows.Item(84).Cells(2).Value = "OH APU  Area"
        MainClass.DataGridViewMain_Annun.Rows.Item(85).Cells(2).Value = "Apu Maint"
        MainClass.DataGridViewMain_Annun.Rows.Item(86).Cells(2).Value = "Low Oil Pressure"
        MainClass.DataGridViewMain_Annun.Rows.Item(87).Cells(2).Value = "Fault "
        MainClass.DataGridViewMain_Annun.Rows.Item(88).Cells(2).Value = "Over Speed"
        MainClass.DataGridViewMain_Annun.Rows.Item(89).Cells(2).Value = ""
        ' The four window-heat overheat lights (DW to DZ) share their first two labels with the
        ' hydraulic overheat lights on rows 124 and 125 (ES, ET). Only the row index and the code
        ' tell them apart.
        MainClass.DataGridViewMain_Annun.Rows.Item(90).Cells(2).Value = "OH Center Overhead Area"
        ' "EQP Cooling Supply" and "EQP Cooling Exhut" on rows 91 and 92 sit in the same section
        ' as the switch grid's "Equip Supply " and "Equip Exhaust" on its rows 100 and 101.
        ' Because the wording differs, the lights and switches can be related only by section and
        ' order, never by label text.
        MainClass.DataGridViewMain_Annun.Rows.Item(91).Cells(2).Value = "EQP Cooling Supply"
        MainClass.DataGridViewMain_Annun.Rows.Item(92).Cells(2).Value = "EQP Cooling Exhut"
        MainClass.DataGridViewMain_Annun.Rows.Item(93).Cells(2).Value = "Emergency Exit Not Armed"
        MainClass.DataGridViewMain_Annun.Rows.Item(94).Cells(2).Value = "Call"
        MainClass.DataGridViewMain_Annun.Rows.Item(95).Cells(2).Value = "Pa In use "
        MainClass.DataGridViewMain_Annun.Rows.Item(96).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(97).Cells(2).Value = "OH window heat   Area"
        MainClass.DataGridViewMain_Annun.Rows.Item(98).Cells(2).Value = "Over Heat_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(99).Cells(2).Value = "Over Heat_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(100).Cells(2).Value = "Over Heat_3"
        MainClass.DataGridViewMain_Annun.Rows.Item(101).Cells(2).Value = "Over Heat_4"
        ' The window heat section runs from row 98 to row 113: four Over Heat lights, four WH On
        ' lights, then eight probe heat lights. That is 16 rows with 16 codes, DW to EL, and none
        ' is skipped. The WH On labels keep a space before the underscore, so "WH On _1" does not
        ' match a search for "WH On_1".
        MainClass.DataGridViewMain_Annun.Rows.Item(102).Cells(2).Value = "WH On _1"
        MainClass.DataGridViewMain_Annun.Rows.Item(103).Cells(2).Value = "WH On _2"
        MainClass.DataGridViewMain_Annun.Rows.Item(104).Cells(2).Value = "WH On _3"
        MainClass.DataGridViewMain_Annun.Rows.Item(105).Cells(2).Value = "WH On _4"
        ' The probe heat lights form a left group on rows 106 to 109 and a right group on rows 110
        ' to 113, in parallel order. Each right item is four rows and four letters after its left
        ' partner. For example, L Alpha Vane is row 108 with EG, and R Alpha Vane is row 112 with
        ' EK.
        MainClass.DataGridViewMain_Annun.Rows.Item(106).Cells(2).Value = "CAP PTIOT"
        MainClass.DataGridViewMain_Annun.Rows.Item(107).Cells(2).Value = "L ELEV PITOT"
        MainClass.DataGridViewMain_Annun.Rows.Item(108).Cells(2).Value = "L Alpha Vane"
        MainClass.DataGridViewMain_Annun.Rows.Item(109).Cells(2).Value = "Temp Probe"
        MainClass.DataGridViewMain_Annun.Rows.Item(110).Cells(2).Value = "F/O Ptiot"
        MainClass.DataGridViewMain_Annun.Rows.Item(111).Cells(2).Value = "R LELEV PTIOT"
        MainClass.DataGridViewMain_Annun.Rows.Item(112).Cells(2).Value = "R Alpha Vane"
        MainClass.DataGridViewMain_Annun.Rows.Item(113).Cells(2).Value = "AUX Ptiot"
        MainClass.DataGridViewMain_Annun.Rows.Item(114).Cells(2).Value = ""

        MainClass.DataGridViewMain_Annun.Rows.Item(115).Cells(2).Value = "OH Anti Ice  Area"
        ' Five rows of this grid contain "Valve Open": fuel row 60 and anti-ice rows 118 to 121. A
        ' substring search on that text therefore spans two sections, so either the section or the
        ' code is needed to pick one row. The six anti-ice lights on rows 116 to 121 take EM to
        ' ER.
        MainClass.DataGridViewMain_Annun.Rows.Item(116).Cells(2).Value = "Cowl Anti ice_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(117).Cells(2).Value = "Cowl Anti ice_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(118).Cells(2).Value = "L_Valve Open"
        MainClass.DataGridViewMain_Annun.Rows.Item(119).Cells(2).Value = "R_Valve Open"
        MainClass.DataGridViewMain_Annun.Rows.Item(120).Cells(2).Value = "Cowl Valve Open_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(121).Cells(2).Value = "Cowl Valve Open_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(122).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(123).Cells(2).Value = "OH Hydrolics  Area"
        MainClass.DataGridViewMain_Annun.Rows.Item(124).Cells(2).Value = "Over Heat_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(125).Cells(2).Value = "Over Heat_2"
        ' The hydraulics section on rows 124 to 129 takes ES to EX. The engine-pump pair is on
        ' rows 126 and 127 and the electric-pump pair on rows 128 and 129. The switch grid lists
        ' its hydraulic switches (rows 123 to 126, JU to JX) in the same engine-then-electric
        ' order, each _1 directly above its _2.
        MainClass.DataGridViewMain_Annun.Rows.Item(126).Cells(2).Value = "Low Pressure Eng_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(127).Cells(2).Value = "Low Pressure Eng_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(128).Cells(2).Value = "Low Pressure Elec_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(129).Cells(2).Value = "Low Pressure Elec_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(130).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(131).Cells(2).Value = "OH Door  Area"
        ' The door section has 12 lights on rows 132 to 143, coded EY to FJ in row order. After
        ' FJ, the next annunciator code is FO on row 146. No grid in this method writes FK, FL, FM
        ' or FN.
        MainClass.DataGridViewMain_Annun.Rows.Item(132).Cells(2).Value = "Fwd Entry"
        MainClass.DataGridViewMain_Annun.Rows.Item(133).Cells(2).Value = "Fwd Service"
        MainClass.DataGridViewMain_Annun.Rows.Item(134).Cells(2).Value = "Air Star"
        MainClass.DataGridViewMain_Annun.Rows.Item(135).Cells(2).Value = "Left Fwd Over Wing"
        MainClass.DataGridViewMain_Annun.Rows.Item(136).Cells(2).Value = "Right Over Wing"
        MainClass.DataGridViewMain_Annun.Rows.Item(137).Cells(2).Value = "Fwd Cargo"
        MainClass.DataGridViewMain_Annun.Rows.Item(138).Cells(2).Value = "Equip"
        MainClass.DataGridViewMain_Annun.Rows.Item(139).Cells(2).Value = "Left Aft Overwing"
        MainClass.DataGridViewMain_Annun.Rows.Item(140).Cells(2).Value = "Right Aft Overwing"
        MainClass.DataGridViewMain_Annun.Rows.Item(141).Cells(2).Value = "Aft Cargo"
        MainClass.DataGridViewMain_Annun.Rows.Item(142).Cells(2).Value = "Aft Entry"
        MainClass.DataGridViewMain_Annun.Rows.Item(143).Cells(2).Value = "Aft Service"
        MainClass.DataGridViewMain_Annun.Rows.Item(144).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(145).Cells(2).Value = "OH A/C  Area"
        ' The A/C section on rows 146 to 157 has 12 lights coded FO to FZ. Its numbered pairs (Ram
        ' Door, Pack Trip Off, Wing Body Over Heat and Bleed Trip Off) each sit on adjacent rows
        ' with _1 first. For example, Pack Trip Off_1 is row 152 with FU and Pack Trip Off_2 is
        ' row 153 with FV.
        MainClass.DataGridViewMain_Annun.Rows.Item(146).Cells(2).Value = "Zone Temp_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(147).Cells(2).Value = "Zone Temp_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(148).Cells(2).Value = "Zone Temp_3"
        MainClass.DataGridViewMain_Annun.Rows.Item(149).Cells(2).Value = "Dual Bleed "
        MainClass.DataGridViewMain_Annun.Rows.Item(150).Cells(2).Value = "Ram Door Full Open_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(151).Cells(2).Value = "Ram Door Full Open_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(152).Cells(2).Value = "Pack Trip Off_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(153).Cells(2).Value = "Pack Trip Off_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(154).Cells(2).Value = "Wing Body Over Heat_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(155).Cells(2).Value = "Wing Body Over Heat_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(156).Cells(2).Value = "Bleed Trip Off_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(157).Cells(2).Value = "Bleed Trip Off_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(158).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(159).Cells(2).Value = "OH Presarization  Area"
        ' Pressurization is the last overhead section, rows 160 to 163. Row 164 is skipped by both
        ' passes, so whatever that row held before the call stays there. The front panel then
        ' begins on row 165, and no blank separator is written between the two panels.
        MainClass.DataGridViewMain_Annun.Rows.Item(160).Cells(2).Value = "Auto Faild"
        MainClass.DataGridViewMain_Annun.Rows.Item(161).Cells(2).Value = "Off Sched Desent"
        MainClass.DataGridViewMain_Annun.Rows.Item(162).Cells(2).Value = "Altn"
        MainClass.DataGridViewMain_Annun.Rows.Item(163).Cells(2).Value = "Manual"
        ' The front panel heading is row 165. Everything from this row down uses the space-padded
        ' code form set in the code pass below.
        MainClass.DataGridViewMain_Annun.Rows.Item(165).Cells(2).Value = "Front Pannel"
        ' The captain block is this sub-heading plus eight lights on rows 167 to 174, coded KR to
        ' KY. The matching buttons sit in the switch grid on rows 219 to 221 under a differently
        ' worded, tab-wrapped heading, "Caption Side Master Worning ". The two grids therefore
        ' cannot be joined on heading text.
        MainClass.DataGridViewMain_Annun.Rows.Item(166).Cells(2).Value = "Master Caution Caption side"
        MainClass.DataGridViewMain_Annun.Rows.Item(167).Cells(2).Value = "Fire Warning_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(168).Cells(2).Value = "Master Caution_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(169).Cells(2).Value = "FLT CONT_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(170).Cells(2).Value = "ELEC_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(171).Cells(2).Value = "IRS_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(172).Cells(2).Value = "APU_CPT"
        MainClass.DataGridViewMain_Annun.Rows.Item(173).Cells(2).Value = "FUEL_CPT"
        ' A slash has no special meaning in a Visual Basic string literal, so this label is nine
        ' characters containing two slashes. It is the last captain light, KY. Its positional twin
        ' on the first-officer side is row 184, "AIR COND", which is Ky.
        MainClass.DataGridViewMain_Annun.Rows.Item(174).Cells(2).Value = "OVHT//DET"
        MainClass.DataGridViewMain_Annun.Rows.Item(175).Cells(2).Value = ""
        ' The F/O master caution block uses the same row layout as the captain block, 10 rows
        ' later: row 166 to row 176, and row 174 to row 184.
        MainClass.DataGridViewMain_Annun.Rows.Item(176).Cells(2).Value = "Master Caution F/O Side"
        MainClass.DataGridViewMain_Annun.Rows.Item(177).Cells(2).Value = "Fire Warning_F/O"
        MainClass.DataGridViewMain_Annun.Rows.Item(178).Cells(2).Value = "Master Caution_F/O"
        MainClass.DataGridViewMain_Annun.Rows.Item(179).Cells(2).Value = "Aniti -ICE"
        MainClass.DataGridViewMain_Annun.Rows.Item(180).Cells(2).Value = "ENG"
        MainClass.DataGridViewMain_Annun.Rows.Item(181).Cells(2).Value = "HYD"
        MainClass.DataGridViewMain_Annun.Rows.Item(182).Cells(2).Value = "OVERHEAD"
        MainClass.DataGridViewMain_Annun.Rows.Item(183).Cells(2).Value = "DOORS"
        MainClass.DataGridViewMain_Annun.Rows.Item(184).Cells(2).Value = "AIR COND"
        MainClass.DataGridViewMain_Annun.Rows.Item(185).Cells(2).Value = ""
        ' "MCP" heads 17 lights on rows 187 to 203, coded LH to MB. The same three letters head
        ' the MCP sections of the segment grid (row 17) and the switch grid (row 228, wrapped in
        ' tabs). Heading text alone therefore does not tell which grid a row came from.
        MainClass.DataGridViewMain_Annun.Rows.Item(186).Cells(2).Value = "MCP"

        ' The label "MA_Annunciator" on row 187 has the code LH. The code "MA" belongs to row 202,
        ' "CWSHolding Annunciator_2". Letters inside a label say nothing about its code. The CMD
        ' and CWS pairs sit on rows 199 to 202 as LX, LY, LZ and MA, each _1 directly above its
        ' _2.
        MainClass.DataGridViewMain_Annun.Rows.Item(187).Cells(2).Value = "MA_Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(188).Cells(2).Value = "N1 Hold Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(189).Cells(2).Value = "A/T ARM Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(190).Cells(2).Value = "Speed Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(191).Cells(2).Value = "VNAV Holding Annunciator"
        ' Several MCP labels are spelled irregularly: "Annulnciator" on this row and
        ' "Annunciatior" on row 196, and row 6 uses "anunciator". A Contains search for
        ' "Annunciator" misses all three, so look MCP lights up by code or by row.
        MainClass.DataGridViewMain_Annun.Rows.Item(192).Cells(2).Value = "LNAV Holding Annulnciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(193).Cells(2).Value = "VOR LOC Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(194).Cells(2).Value = "LVL CHG Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(195).Cells(2).Value = "HDG SEL Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(196).Cells(2).Value = "APP Holding Annunciatior"
        MainClass.DataGridViewMain_Annun.Rows.Item(197).Cells(2).Value = "ALT HLD Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(198).Cells(2).Value = "V/S Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(199).Cells(2).Value = "CMD Holding Annunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(200).Cells(2).Value = "CMD Holding Annunciator_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(201).Cells(2).Value = "CWSHolding Annunciator_1"
        MainClass.DataGridViewMain_Annun.Rows.Item(202).Cells(2).Value = "CWSHolding Annunciator_2"
        MainClass.DataGridViewMain_Annun.Rows.Item(203).Cells(2).Value = "MA Holding Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(204).Cells(2).Value = ""

        ' "Front Panel Lower Area" heads 23 lights on rows 206 to 228. Captain and first-officer
        ' items are not adjacent here. The captain Below GS and PRESET lights are rows 206 to 209,
        ' while their F/O versions are further down, on row 227 and on rows 223 to 225.
        MainClass.DataGridViewMain_Annun.Rows.Item(205).Cells(2).Value = "Front Panel Lower Area"
        MainClass.DataGridViewMain_Annun.Rows.Item(206).Cells(2).Value = "Below GS - INHABIT"
        ' The three captain PRESET lights on rows 207 to 209 are PL to PN. The three F/O lights on
        ' rows 223 to 225 are QD to QF, 16 rows lower. The switch grid repeats these six labels on
        ' rows 259 to 261 and 270 to 272, but wrapped in tabs, so an exact comparison across grids
        ' fails unless the tabs are removed first.
        MainClass.DataGridViewMain_Annun.Rows.Item(207).Cells(2).Value = "A/P PRESET Caption side"
        MainClass.DataGridViewMain_Annun.Rows.Item(208).Cells(2).Value = "A/T PRESET Caption side"
        MainClass.DataGridViewMain_Annun.Rows.Item(209).Cells(2).Value = "FMC PRESET Caption side"
        MainClass.DataGridViewMain_Annun.Rows.Item(210).Cells(2).Value = "APEED BREAK ARMED "
        MainClass.DataGridViewMain_Annun.Rows.Item(211).Cells(2).Value = "SPEED BREAK DO NOT ARMED"
        MainClass.DataGridViewMain_Annun.Rows.Item(212).Cells(2).Value = "STAB OUT OF TRIM "
        MainClass.DataGridViewMain_Annun.Rows.Item(213).Cells(2).Value = "AUTO BREAK DISARM"
        MainClass.DataGridViewMain_Annun.Rows.Item(214).Cells(2).Value = "ANTI SKID - INOP"
        MainClass.DataGridViewMain_Annun.Rows.Item(215).Cells(2).Value = "LE FLAPS TRANSIT"
        MainClass.DataGridViewMain_Annun.Rows.Item(216).Cells(2).Value = "LE FLAPS EXIT"
        ' The gear lights come as Progress then Locked for each gear: nose on rows 217 and 218
        ' (PW, PX), left on 219 and 220 (PY, PZ), right on 221 and 222 (QA, QB). They are separate
        ' from the AFT gear lights BQ to BS on rows 19 to 21, which use a numeric-and-letter
        ' suffix instead of a word.
        MainClass.DataGridViewMain_Annun.Rows.Item(217).Cells(2).Value = "NOSE GEAR Progress"
        MainClass.DataGridViewMain_Annun.Rows.Item(218).Cells(2).Value = "NOSE GEAR Locked"
        MainClass.DataGridViewMain_Annun.Rows.Item(219).Cells(2).Value = "LEFT GEAR Progress"
        MainClass.DataGridViewMain_Annun.Rows.Item(220).Cells(2).Value = "LEFT GEAR Locked"
        MainClass.DataGridViewMain_Annun.Rows.Item(221).Cells(2).Value = "RIGHT GEAR Progress"
        MainClass.DataGridViewMain_Annun.Rows.Item(222).Cells(2).Value = "RIGHT GEAR Locked"
        MainClass.DataGridViewMain_Annun.Rows.Item(223).Cells(2).Value = "A/P PRESET F/O side"
        MainClass.DataGridViewMain_Annun.Rows.Item(224).Cells(2).Value = "A/T PRESET F/O side"
        MainClass.DataGridViewMain_Annun.Rows.Item(225).Cells(2).Value = "FMC PRESET F/O side"
        MainClass.DataGridViewMain_Annun.Rows.Item(226).Cells(2).Value = "SPEED BREAK  EXTENDED"
        MainClass.DataGridViewMain_Annun.Rows.Item(227).Cells(2).Value = "Below GS - INHABIT F/O Side"
        ' "INOP (GPWS)" on row 228 is the last front-panel light, with code QI. Row 229, after it,
        ' is written by neither pass, so whatever that row held before the call stays there.
        MainClass.DataGridViewMain_Annun.Rows.Item(228).Cells(2).Value = "INOP (GPWS)"
        ' "Pedestal Pannel " keeps a trailing space. Row 231, "Throttle Quodrant Area", is a
        ' second heading directly under it, and both rows get the two-tab value in the code pass.
        ' The same two headings appear, with the same spelling and spacing, on switch grid rows
        ' 282 and 283.
        MainClass.DataGridViewMain_Annun.Rows.Item(230).Cells(2).Value = "Pedestal Pannel "
        MainClass.DataGridViewMain_Annun.Rows.Item(231).Cells(2).Value = "Throttle Quodrant Area"
        ' The parking brake light is SB. Its switch, "Parking Break Switch", is TQ on row 295 of
        ' the switch grid.
        MainClass.DataGridViewMain_Annun.Rows.Item(232).Cells(2).Value = "Parking Break Light"
        MainClass.DataGridViewMain_Annun.Rows.Item(233).Cells(2).Value = ""
        ' "Fire Contrall Area" (the switch grid uses the same text on row 298) heads 14 fire
        ' lights on rows 235 to 248. They take SC to SP, one code per row. Three of them, on rows
        ' 243 to 245, have the one-word labels "L", "R" and "APU".
        MainClass.DataGridViewMain_Annun.Rows.Item(234).Cells(2).Value = "Fire Contrall Area"

        MainClass.DataGridViewMain_Annun.Rows.Item(235).Cells(2).Value = "ENG 1 OVER HEAT"
        ' The fire handle lights are SN, SO and SP. The handles themselves are TW, TX and TY on
        ' switch rows 303 to 305.
        MainClass.DataGridViewMain_Annun.Rows.Item(236).Cells(2).Value = "ENG 2 OVER HEAT"
        MainClass.DataGridViewMain_Annun.Rows.Item(237).Cells(2).Value = "WHEEL WELL"
        MainClass.DataGridViewMain_Annun.Rows.Item(238).Cells(2).Value = "FALULT"
        MainClass.DataGridViewMain_Annun.Rows.Item(239).Cells(2).Value = "APU DET INOP"
        MainClass.DataGridViewMain_Annun.Rows.Item(240).Cells(2).Value = "APU BOTTLE DISCHARGE"
        MainClass.DataGridViewMain_Annun.Rows.Item(241).Cells(2).Value = "L BOTTLE DISCHARGE"
        MainClass.DataGridViewMain_Annun.Rows.Item(242).Cells(2).Value = "R BOTTLE DISCHARGE"
        ' A Contains or InStr test for "L" or "R" matches most labels in this grid. The rows
        ' labelled exactly "L" and "R" are therefore found reliably only by an exact comparison or
        ' by their codes, SK and SL.
        MainClass.DataGridViewMain_Annun.Rows.Item(243).Cells(2).Value = "L"
        MainClass.DataGridViewMain_Annun.Rows.Item(244).Cells(2).Value = "R"
        MainClass.DataGridViewMain_Annun.Rows.Item(245).Cells(2).Value = "APU"
        MainClass.DataGridViewMain_Annun.Rows.Item(246).Cells(2).Value = "Fire Handle 1"
        MainClass.DataGridViewMain_Annun.Rows.Item(247).Cells(2).Value = "Fire Handle 2"
        MainClass.DataGridViewMain_Annun.Rows.Item(248).Cells(2).Value = "Fire Handle APU"

        MainClass.DataGridViewMain_Annun.Rows.Item(249).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(250).Cells(2).Value = "Caption side com panel"
        MainClass.DataGridViewMain_Annun.Rows.Item(251).Cells(2).Value = "MiC Selector"
        ' "COMM_ReceiverSwitches" appears on rows 252 and 256, with codes SR and ST. Each com
        ' panel is a heading followed by the selector row and the receiver row. The F/O items are
        ' therefore exactly four rows and two letters after the captain's: row 251 SQ becomes row
        ' 255 SS.
        MainClass.DataGridViewMain_Annun.Rows.Item(252).Cells(2).Value = "COMM_ReceiverSwitches"
        MainClass.DataGridViewMain_Annun.Rows.Item(253).Cells(2).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(254).Cells(2).Value = "F/O side com panel"
        MainClass.DataGridViewMain_Annun.Rows.Item(255).Cells(2).Value = "MiC Selector"
        MainClass.DataGridViewMain_Annun.Rows.Item(256).Cells(2).Value = "COMM_ReceiverSwitches"
        MainClass.DataGridViewMain_Annun.Rows.Item(257).Cells(2).Value = ""
        ' "Cargo " has a trailing space and heads the last ten rows, 259 to 268, coded SU to TD.
        ' The grid holds three differently written fault labels: "Fault " with a trailing space on
        ' row 87, "FALULT" on row 238 and "Fault" on row 267. No two of them are equal strings.
        MainClass.DataGridViewMain_Annun.Rows.Item(258).Cells(2).Value = "Cargo "
        MainClass.DataGridViewMain_Annun.Rows.Item(259).Cells(2).Value = "Test-FWD Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(260).Cells(2).Value = "Test-AFT Annunciator"
        MainClass.DataGridViewMain_Annun.Rows.Item(261).Cells(2).Value = "FWD"
        MainClass.DataGridViewMain_Annun.Rows.Item(262).Cells(2).Value = "AFT"
        MainClass.DataGridViewMain_Annun.Rows.Item(263).Cells(2).Value = "Detector Fault"
        MainClass.DataGridViewMain_Annun.Rows.Item(264).Cells(2).Value = "Disch"
        ' "RWY", "GS", "Fault" and "CLR" on rows 265 to 268 have no heading of their own and sit
        ' under "Cargo " only by position. Their codes TA to TD continue the cargo run without a
        ' gap, so moving them under a new heading row would shift every index below.
        MainClass.DataGridViewMain_Annun.Rows.Item(265).Cells(2).Value = "RWY"
        MainClass.DataGridViewMain_Annun.Rows.Item(266).Cells(2).Value = "GS"
        MainClass.DataGridViewMain_Annun.Rows.Item(267).Cells(2).Value = "Fault"
        ' Row 268 is the index that fixes this grid's 269-row minimum. With exactly 268 rows,
        ' every label write up to row 267 succeeds and this write throws. None of the codes in the
        ' pass below would then be written, and nor would anything in the other three grids.
        MainClass.DataGridViewMain_Annun.Rows.Item(268).Cells(2).Value = "CLR"

        ' Codes are written in a second pass over the same row numbers as the labels above. A
        ' label and its code are linked only by sharing a row index. If you insert or remove an
        ' item, shift the indices in both passes together. Shifting only one pass pairs every
        ' later label with a neighbour's code.
        MainClass.DataGridViewMain_Annun.Rows.Item(1).Cells(4).Value = " "
        ' The code pass revisits rows 1 to 268 in the same order as the label pass. Rows 164 and
        ' 229 are the exception: neither pass writes them. Only column 4 is written here. Across
        ' all four grids this method writes columns 2 and 4 only, never columns 0, 1 or 3.
        MainClass.DataGridViewMain_Annun.Rows.Item(2).Cells(4).Value = " "
        ' The codes here are bare capital pairs in row order, AC on row 3 to AK on row 11. They
        ' are not computed from the row number, so each one is edited by hand when rows move.
        MainClass.DataGridViewMain_Annun.Rows.Item(3).Cells(4).Value = "AC"
        ' AC onward continues directly from the segment grid's AA and AB, the IRS displays on its
        ' rows 2 and 3. The upper-case A run therefore spans two grids and continues without a gap
        ' through AM on row 15, then AN to AU on rows 32 to 39.
        MainClass.DataGridViewMain_Annun.Rows.Item(4).Cells(4).Value = "AD"
        MainClass.DataGridViewMain_Annun.Rows.Item(5).Cells(4).Value = "AE"
        MainClass.DataGridViewMain_Annun.Rows.Item(6).Cells(4).Value = "AF"
        MainClass.DataGridViewMain_Annun.Rows.Item(7).Cells(4).Value = "AG"
        MainClass.DataGridViewMain_Annun.Rows.Item(8).Cells(4).Value = "AH"
        MainClass.DataGridViewMain_Annun.Rows.Item(9).Cells(4).Value = "AI"
        MainClass.DataGridViewMain_Annun.Rows.Item(10).Cells(4).Value = "AJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(11).Cells(4).Value = "AK"
        MainClass.DataGridViewMain_Annun.Rows.Item(12).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(13).Cells(4).Value = " "
        ' The switch grid's lighting block writes "Ac" to "Aq" on its rows 155 to 169, and "Ar" to
        ' "Au" on rows 444 to 447. Ignoring case, these equal this grid's AC to AK, AL, AM and AN
        ' to AU. For example, "Ae" on switch row 157 matches "AE" on row 5, so lookups that span
        ' grids must compare case-sensitively.
        MainClass.DataGridViewMain_Annun.Rows.Item(14).Cells(4).Value = "AL"
        MainClass.DataGridViewMain_Annun.Rows.Item(15).Cells(4).Value = "AM"
        ' From here on, codes do not follow row order. BJ to BS sit on rows 16 to 21, while BK to
        ' BN come later on rows 24 to 27. You cannot find the next free code by reading the last
        ' row.
        MainClass.DataGridViewMain_Annun.Rows.Item(16).Cells(4).Value = "BJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(17).Cells(4).Value = "BO"
        MainClass.DataGridViewMain_Annun.Rows.Item(18).Cells(4).Value = "BP"
        MainClass.DataGridViewMain_Annun.Rows.Item(19).Cells(4).Value = "BQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(20).Cells(4).Value = "BR"
        MainClass.DataGridViewMain_Annun.Rows.Item(21).Cells(4).Value = "BS"
        MainClass.DataGridViewMain_Annun.Rows.Item(22).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(23).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(24).Cells(4).Value = "BK"
        MainClass.DataGridViewMain_Annun.Rows.Item(25).Cells(4).Value = "BL"
        MainClass.DataGridViewMain_Annun.Rows.Item(26).Cells(4).Value = "BM"
        MainClass.DataGridViewMain_Annun.Rows.Item(27).Cells(4).Value = "BN"
        ' Both Align rows get "##": two characters with no letters. The code column therefore
        ' holds the same value on rows 28 and 29, and only the row index separates Align_1 from
        ' Align_2. Trimming leaves "##" unchanged.
        MainClass.DataGridViewMain_Annun.Rows.Item(28).Cells(4).Value = "##"
        MainClass.DataGridViewMain_Annun.Rows.Item(29).Cells(4).Value = "##"
        MainClass.DataGridViewMain_Annun.Rows.Item(30).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(31).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(32).Cells(4).Value = "AN"
        MainClass.DataGridViewMain_Annun.Rows.Item(33).Cells(4).Value = "AO"
        MainClass.DataGridViewMain_Annun.Rows.Item(34).Cells(4).Value = "AP"
        MainClass.DataGridViewMain_Annun.Rows.Item(35).Cells(4).Value = "AQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(36).Cells(4).Value = "AR"
        MainClass.DataGridViewMain_Annun.Rows.Item(37).Cells(4).Value = "AS"
        MainClass.DataGridViewMain_Annun.Rows.Item(38).Cells(4).Value = "AT"
        MainClass.DataGridViewMain_Annun.Rows.Item(39).Cells(4).Value = "AU"
        MainClass.DataGridViewMain_Annun.Rows.Item(40).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(41).Cells(4).Value = " "
        ' BU starts the flight control codes. BT, the letter pair between BS on row 21 and BU
        ' here, is written by no grid in this method.
        MainClass.DataGridViewMain_Annun.Rows.Item(42).Cells(4).Value = "BU"
        MainClass.DataGridViewMain_Annun.Rows.Item(43).Cells(4).Value = "BV"
        MainClass.DataGridViewMain_Annun.Rows.Item(44).Cells(4).Value = "BW"
        MainClass.DataGridViewMain_Annun.Rows.Item(45).Cells(4).Value = "BX"
        MainClass.DataGridViewMain_Annun.Rows.Item(46).Cells(4).Value = "BY"
        MainClass.DataGridViewMain_Annun.Rows.Item(47).Cells(4).Value = "BZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(48).Cells(4).Value = "CA"
        MainClass.DataGridViewMain_Annun.Rows.Item(49).Cells(4).Value = "CB"
        MainClass.DataGridViewMain_Annun.Rows.Item(50).Cells(4).Value = "CC"
        ' Yaw Damper takes CE. CD, between CC on row 50 and CE, is written by no grid in this
        ' method. Counting letters from BU to predict a row's code is therefore off by one on this
        ' row.
        MainClass.DataGridViewMain_Annun.Rows.Item(51).Cells(4).Value = "CE"
        MainClass.DataGridViewMain_Annun.Rows.Item(52).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(53).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(54).Cells(4).Value = "CF"
        MainClass.DataGridViewMain_Annun.Rows.Item(55).Cells(4).Value = "CG"
        MainClass.DataGridViewMain_Annun.Rows.Item(56).Cells(4).Value = "CH"
        MainClass.DataGridViewMain_Annun.Rows.Item(57).Cells(4).Value = "CI"
        MainClass.DataGridViewMain_Annun.Rows.Item(58).Cells(4).Value = "CJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(59).Cells(4).Value = "CK"
        MainClass.DataGridViewMain_Annun.Rows.Item(60).Cells(4).Value = "CL"
        MainClass.DataGridViewMain_Annun.Rows.Item(61).Cells(4).Value = "CM"
        MainClass.DataGridViewMain_Annun.Rows.Item(62).Cells(4).Value = "CN"
        MainClass.DataGridViewMain_Annun.Rows.Item(63).Cells(4).Value = "CO"
        MainClass.DataGridViewMain_Annun.Rows.Item(64).Cells(4).Value = "CP"
        MainClass.DataGridViewMain_Annun.Rows.Item(65).Cells(4).Value = "CQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(66).Cells(4).Value = "CR"
        MainClass.DataGridViewMain_Annun.Rows.Item(67).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(68).Cells(4).Value = " "
        ' The two-letter codes form one letter sequence shared across all four grids. The
        ' annunciator codes stop at CR on row 66 and resume at CY here; CS to CX belong to the six
        ' electrical metering displays in the segment grid. Before using a new code, check every
        ' grid for it, not just the grid being edited.
        MainClass.DataGridViewMain_Annun.Rows.Item(69).Cells(4).Value = "CY"
        MainClass.DataGridViewMain_Annun.Rows.Item(70).Cells(4).Value = "CZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(71).Cells(4).Value = "DA"
        MainClass.DataGridViewMain_Annun.Rows.Item(72).Cells(4).Value = "DB"
        MainClass.DataGridViewMain_Annun.Rows.Item(73).Cells(4).Value = "DC"
        MainClass.DataGridViewMain_Annun.Rows.Item(74).Cells(4).Value = "DD"
        MainClass.DataGridViewMain_Annun.Rows.Item(75).Cells(4).Value = "DE"
        MainClass.DataGridViewMain_Annun.Rows.Item(76).Cells(4).Value = "DF"
        MainClass.DataGridViewMain_Annun.Rows.Item(77).Cells(4).Value = "DG"
        MainClass.DataGridViewMain_Annun.Rows.Item(78).Cells(4).Value = "DH"
        MainClass.DataGridViewMain_Annun.Rows.Item(79).Cells(4).Value = "DI"
        MainClass.DataGridViewMain_Annun.Rows.Item(80).Cells(4).Value = "DJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(81).Cells(4).Value = "DK"
        MainClass.DataGridViewMain_Annun.Rows.Item(82).Cells(4).Value = "DL"
        MainClass.DataGridViewMain_Annun.Rows.Item(83).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(84).Cells(4).Value = " "
        ' The four APU lights take DM to DP in row order: Apu Maint is DM, Low Oil Pressure is DN,
        ' "Fault " is DO and Over Speed is DP.
        MainClass.DataGridViewMain_Annun.Rows.Item(85).Cells(4).Value = "DM"
        MainClass.DataGridViewMain_Annun.Rows.Item(86).Cells(4).Value = "DN"
        MainClass.DataGridViewMain_Annun.Rows.Item(87).Cells(4).Value = "DO"
        MainClass.DataGridViewMain_Annun.Rows.Item(88).Cells(4).Value = "DP"
        MainClass.DataGridViewMain_Annun.Rows.Item(89).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(90).Cells(4).Value = " "
        ' DR follows DP from row 88. DQ, the pair between them, is written by no grid in this
        ' method.
        MainClass.DataGridViewMain_Annun.Rows.Item(91).Cells(4).Value = "DR"
        MainClass.DataGridViewMain_Annun.Rows.Item(92).Cells(4).Value = "DS"
        MainClass.DataGridViewMain_Annun.Rows.Item(93).Cells(4).Value = "DT"
        MainClass.DataGridViewMain_Annun.Rows.Item(94).Cells(4).Value = "DU"
        MainClass.DataGridViewMain_Annun.Rows.Item(95).Cells(4).Value = "DV"
        MainClass.DataGridViewMain_Annun.Rows.Item(96).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(97).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(98).Cells(4).Value = "DW"
        MainClass.DataGridViewMain_Annun.Rows.Item(99).Cells(4).Value = "DX"
        MainClass.DataGridViewMain_Annun.Rows.Item(100).Cells(4).Value = "DY"
        MainClass.DataGridViewMain_Annun.Rows.Item(101).Cells(4).Value = "DZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(102).Cells(4).Value = "EA"
        MainClass.DataGridViewMain_Annun.Rows.Item(103).Cells(4).Value = "EB"
        MainClass.DataGridViewMain_Annun.Rows.Item(104).Cells(4).Value = "EC"
        MainClass.DataGridViewMain_Annun.Rows.Item(105).Cells(4).Value = "ED"
        MainClass.DataGridViewMain_Annun.Rows.Item(106).Cells(4).Value = "EE"
        MainClass.DataGridViewMain_Annun.Rows.Item(107).Cells(4).Value = "EF"
        MainClass.DataGridViewMain_Annun.Rows.Item(108).Cells(4).Value = "EG"
        MainClass.DataGridViewMain_Annun.Rows.Item(109).Cells(4).Value = "EH"
        MainClass.DataGridViewMain_Annun.Rows.Item(110).Cells(4).Value = "EI"
        MainClass.DataGridViewMain_Annun.Rows.Item(111).Cells(4).Value = "EJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(112).Cells(4).Value = "EK"
        MainClass.DataGridViewMain_Annun.Rows.Item(113).Cells(4).Value = "EL"
        MainClass.DataGridViewMain_Annun.Rows.Item(114).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(115).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(116).Cells(4).Value = "EM"
        MainClass.DataGridViewMain_Annun.Rows.Item(117).Cells(4).Value = "EN"
        ' EO and EP go to "L_Valve Open" and "R_Valve Open". Left comes before right, the order
        ' every left/right pair in this grid follows: the LE devices, the gear suffixes -L and -R,
        ' the pitot and alpha vane groups, the L and R bottles, the single-letter "L" and "R"
        ' rows, and the gear Progress/Locked lights.
        MainClass.DataGridViewMain_Annun.Rows.Item(118).Cells(4).Value = "EO"
        MainClass.DataGridViewMain_Annun.Rows.Item(119).Cells(4).Value = "EP"
        MainClass.DataGridViewMain_Annun.Rows.Item(120).Cells(4).Value = "EQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(121).Cells(4).Value = "ER"
        MainClass.DataGridViewMain_Annun.Rows.Item(122).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(123).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(124).Cells(4).Value = "ES"
        MainClass.DataGridViewMain_Annun.Rows.Item(125).Cells(4).Value = "ET"
        MainClass.DataGridViewMain_Annun.Rows.Item(126).Cells(4).Value = "EU"
        MainClass.DataGridViewMain_Annun.Rows.Item(127).Cells(4).Value = "EV"
        MainClass.DataGridViewMain_Annun.Rows.Item(128).Cells(4).Value = "EW"
        MainClass.DataGridViewMain_Annun.Rows.Item(129).Cells(4).Value = "EX"
        MainClass.DataGridViewMain_Annun.Rows.Item(130).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(131).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(132).Cells(4).Value = "EY"
        MainClass.DataGridViewMain_Annun.Rows.Item(133).Cells(4).Value = "EZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(134).Cells(4).Value = "FA"
        MainClass.DataGridViewMain_Annun.Rows.Item(135).Cells(4).Value = "FB"
        MainClass.DataGridViewMain_Annun.Rows.Item(136).Cells(4).Value = "FC"
        MainClass.DataGridViewMain_Annun.Rows.Item(137).Cells(4).Value = "FD"
        MainClass.DataGridViewMain_Annun.Rows.Item(138).Cells(4).Value = "FE"
        MainClass.DataGridViewMain_Annun.Rows.Item(139).Cells(4).Value = "FF"
        MainClass.DataGridViewMain_Annun.Rows.Item(140).Cells(4).Value = "FG"
        MainClass.DataGridViewMain_Annun.Rows.Item(141).Cells(4).Value = "FH"
        MainClass.DataGridViewMain_Annun.Rows.Item(142).Cells(4).Value = "FI"
        MainClass.DataGridViewMain_Annun.Rows.Item(143).Cells(4).Value = "FJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(144).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(145).Cells(4).Value = " "
        ' FO follows FJ from row 143 directly in row order. The letters FK to FN that lie between
        ' them are written by no grid in this method.
        MainClass.DataGridViewMain_Annun.Rows.Item(146).Cells(4).Value = "FO"
        MainClass.DataGridViewMain_Annun.Rows.Item(147).Cells(4).Value = "FP"
        MainClass.DataGridViewMain_Annun.Rows.Item(148).Cells(4).Value = "FQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(149).Cells(4).Value = "FR"
        MainClass.DataGridViewMain_Annun.Rows.Item(150).Cells(4).Value = "FS"
        MainClass.DataGridViewMain_Annun.Rows.Item(151).Cells(4).Value = "FT"
        MainClass.DataGridViewMain_Annun.Rows.Item(152).Cells(4).Value = "FU"
        MainClass.DataGridViewMain_Annun.Rows.Item(153).Cells(4).Value = "FV"
        MainClass.DataGridViewMain_Annun.Rows.Item(154).Cells(4).Value = "FW"
        MainClass.DataGridViewMain_Annun.Rows.Item(155).Cells(4).Value = "FX"
        MainClass.DataGridViewMain_Annun.Rows.Item(156).Cells(4).Value = "FY"
        ' After FZ, the next code in this grid is GC on row 160. Upper-case GA and GB are written
        ' by no grid here, but the switch grid uses "Ga" and "Gb" on its rows 34 and 33, which
        ' differ from them only in case.
        MainClass.DataGridViewMain_Annun.Rows.Item(157).Cells(4).Value = "FZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(158).Cells(4).Value = " "
        MainClass.DataGridViewMain_Annun.Rows.Item(159).Cells(4).Value = " "
        ' The pressurization lights GC to GF are directly followed by GG and GH, the segment
        ' grid's Flt Alt and Land Alt displays.
        MainClass.DataGridViewMain_Annun.Rows.Item(160).Cells(4).Value = "GC"
        MainClass.DataGridViewMain_Annun.Rows.Item(161).Cells(4).Value = "GD"
        MainClass.DataGridViewMain_Annun.Rows.Item(162).Cells(4).Value = "GE"
        MainClass.DataGridViewMain_Annun.Rows.Item(163).Cells(4).Value = "GF"

        ' From row 165 on, codes carry a leading space, so " KR" is three characters: space, K, R.
        ' Above this point codes are bare, e.g. "AC". Heading rows here are "" where above they
        ' were " ". Trim a cell before comparing it to a bare two-letter code or testing it for
        ' emptiness.
        MainClass.DataGridViewMain_Annun.Rows.Item(165).Cells(4).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(166).Cells(4).Value = ""
        ' " KR" (Fire Warning_CPT) and " Kr" (Fire Warning_F/O, row 177) differ only in the case
        ' of the second letter. Case alone separates them, so comparisons on these codes must stay
        ' case-sensitive. An ignore-case match would read the captain and first-officer rows as
        ' one item.
        MainClass.DataGridViewMain_Annun.Rows.Item(167).Cells(4).Value = " KR"
        MainClass.DataGridViewMain_Annun.Rows.Item(168).Cells(4).Value = " KS"
        MainClass.DataGridViewMain_Annun.Rows.Item(169).Cells(4).Value = " KT"
        MainClass.DataGridViewMain_Annun.Rows.Item(170).Cells(4).Value = " KU"
        MainClass.DataGridViewMain_Annun.Rows.Item(171).Cells(4).Value = " KV"
        MainClass.DataGridViewMain_Annun.Rows.Item(172).Cells(4).Value = " KW"
        ' The K range is filled across two grids. The switch grid takes KA to KM for its A/C
        ' switches (rows 129 to 141) and KN to KQ for pressurization (rows 144 to 147), and this
        ' grid takes KR to KY for the captain lights. Upper-case KZ is written by no grid here.
        MainClass.DataGridViewMain_Annun.Rows.Item(173).Cells(4).Value = " KX"
        MainClass.DataGridViewMain_Annun.Rows.Item(174).Cells(4).Value = " KY"
        MainClass.DataGridViewMain_Annun.Rows.Item(175).Cells(4).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(176).Cells(4).Value = ""
        ' Case pairs the two six-packs by position, not by meaning. Rows 167 to 174 take KR to KY
        ' and rows 177 to 184 take Kr to Ky, even where the labels differ. For example, row 169
        ' FLT CONT_CPT is KT, while row 179 Aniti -ICE is Kt.
        MainClass.DataGridViewMain_Annun.Rows.Item(177).Cells(4).Value = " Kr"
        MainClass.DataGridViewMain_Annun.Rows.Item(178).Cells(4).Value = " Ks"
        MainClass.DataGridViewMain_Annun.Rows.Item(179).Cells(4).Value = " Kt"
        MainClass.DataGridViewMain_Annun.Rows.Item(180).Cells(4).Value = " Ku"
        MainClass.DataGridViewMain_Annun.Rows.Item(181).Cells(4).Value = " Kv"
        MainClass.DataGridViewMain_Annun.Rows.Item(182).Cells(4).Value = " Kw"
        MainClass.DataGridViewMain_Annun.Rows.Item(183).Cells(4).Value = " Kx"
        MainClass.DataGridViewMain_Annun.Rows.Item(184).Cells(4).Value = " Ky"
        MainClass.DataGridViewMain_Annun.Rows.Item(185).Cells(4).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(186).Cells(4).Value = ""
        ' The MCP light codes skip single letters: LJ is followed by LL, LN by LP, LS by LU and LV
        ' by LX. The missing LK, LO, LT and LW, plus LG before and MC after, are the six MCP
        ' segment displays in the segment grid. Together the MCP lights and displays fill LG to MC
        ' without a hole.
        MainClass.DataGridViewMain_Annun.Rows.Item(187).Cells(4).Value = " LH"
        MainClass.DataGridViewMain_Annun.Rows.Item(188).Cells(4).Value = " LI"
        MainClass.DataGridViewMain_Annun.Rows.Item(189).Cells(4).Value = " LJ"
        MainClass.DataGridViewMain_Annun.Rows.Item(190).Cells(4).Value = " LL"
        MainClass.DataGridViewMain_Annun.Rows.Item(191).Cells(4).Value = " LM"
        MainClass.DataGridViewMain_Annun.Rows.Item(192).Cells(4).Value = " LN"
        MainClass.DataGridViewMain_Annun.Rows.Item(193).Cells(4).Value = " LP"
        ' The VOR LOC holding light here is LP. Its switch, "VOR LOC Holding Switch" on switch row
        ' 244, is OA. Light and switch codes for the same MCP function are unrelated letters, so
        ' the pairing can come only from the labels.
        MainClass.DataGridViewMain_Annun.Rows.Item(194).Cells(4).Value = " LQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(195).Cells(4).Value = " LR"
        MainClass.DataGridViewMain_Annun.Rows.Item(196).Cells(4).Value = " LS"
        MainClass.DataGridViewMain_Annun.Rows.Item(197).Cells(4).Value = " LU"
        MainClass.DataGridViewMain_Annun.Rows.Item(198).Cells(4).Value = " LV"
        MainClass.DataGridViewMain_Annun.Rows.Item(199).Cells(4).Value = " LX"
        MainClass.DataGridViewMain_Annun.Rows.Item(200).Cells(4).Value = " LY"
        MainClass.DataGridViewMain_Annun.Rows.Item(201).Cells(4).Value = " LZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(202).Cells(4).Value = " MA"
        MainClass.DataGridViewMain_Annun.Rows.Item(203).Cells(4).Value = " MB"
        MainClass.DataGridViewMain_Annun.Rows.Item(204).Cells(4).Value = ""
        MainClass.DataGridViewMain_Annun.Rows.Item(205).Cells(4).Value = ""
        ' The lower front panel lights run from PK on row 206 to QI on row 228. The switches on
        ' the same panel continue at QK in the switch grid.
        MainClass.DataGridViewMain_Annun.Rows.Item(206).Cells(4).Value = " PK"
        MainClass.DataGridViewMain_Annun.Rows.Item(207).Cells(4).Value = " PL"
        MainClass.DataGridViewMain_Annun.Rows.Item(208).Cells(4).Value = " PM"
        MainClass.DataGridViewMain_Annun.Rows.Item(209).Cells(4).Value = " PN"
        MainClass.DataGridViewMain_Annun.Rows.Item(210).Cells(4).Value = " PO"
        MainClass.DataGridViewMain_Annun.Rows.Item(211).Cells(4).Value = " PP"
        MainClass.DataGridViewMain_Annun.Rows.Item(212).Cells(4).Value = " PQ"
        MainClass.DataGridViewMain_Annun.Rows.Item(213).Cells(4).Value = " PR"
        MainClass.DataGridViewMain_Annun.Rows.Item(214).Cells(4).Value = " PS"
        MainClass.DataGridViewMain_Annun.Rows.Item(215).Cells(4).Value = " PT"
        MainClass.DataGridViewMain_Annun.Rows.Item(216).Cells(4).Value = " PU"
        ' PW follows PU from row 216. PV is written by no grid in this method, so the gear lights
        ' start one letter later than counting from PK would give.
        MainClass.DataGridViewMain_Annun.Rows.Item(217).Cells(4).Value = " PW"
        MainClass.DataGridViewMain_Annun.Rows.Item(218).Cells(4).Value = " PX"
        MainClass.DataGridViewMain_Annun.Rows.Item(219).Cells(4).Value = " PY"
        MainClass.DataGridViewMain_Annun.Rows.Item(220).Cells(4).Value = " PZ"
        MainClass.DataGridViewMain_Annun.Rows.Item(221).Cells(4).Value = " QA"
        MainClass.DataGridViewMain_Annun.Rows.Item(222).Cells(4).Value = " QB"
        ' QD follows QB from row 222. QC is written by no grid in this method, so the F/O PRESET
        ' run starts at QD.
        MainClass.DataGridViewMain_Annun.Rows.Item(223).Cells(4).Value = " QD"
        MainClass.DataGridViewMain_Annun.Rows.Item(224).Cells(4).Value = " QE"
        MainClass.DataGridViewMain_Annun.Rows.Item(225).Cells(4).Value = " QF"
        MainClass.DataGridViewMain_Annun.Rows.Item(226).Cells(4).Value = " QG"
        MainClass.DataGridViewMain_Annun.Rows.Item(227).Cells(4).Value = " QH"
        ' QI ends the annunciator front panel. QJ is written by no grid here, and the switch
        ' grid's front panel codes start at QK on its row 257.
        MainClass.DataGridViewMain_Annun.Rows.Item(228).Cells(4).Value = " QI"
        ' From the pedestal heading to the end of this grid, code cells are wrapped in tabs. A row
        ' with no code gets vbTab & vbTab, which is two characters. A coded row gets vbTab & " SB
        ' " & vbTab, which is six characters: tab, space, S, B, space, tab. The Visual Basic Trim
        ' function removes spaces but not tabs. String.Trim() with no arguments removes both,
        ' leaving "SB".
        MainClass.DataGridViewMain_Annun.Rows.Item(230).Cells(4).Value = vbTab & vbTab

        MainClass.DataGridViewMain_Annun.Rows.Item(231).Cells(4).Value = vbTab & vbTab
        ' SB is the first tab-wrapped code in this grid. The letters between the switch grid's RH
        ' (its row 280) and SB, that is RI to RZ and SA, are written by no grid in this method.
        MainClass.DataGridViewMain_Annun.Rows.Item(232).Cells(4).Value = vbTab & " SB " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(233).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(234).Cells(4).Value = vbTab & vbTab

        ' From SB on row 232 to TD on row 268, this grid uses one code per labelled row with no
        ' letter skipped. Heading and blank rows take the tab-only value and use no letter.
        ' Inserting a coded row here means moving every code after it by one letter.
        MainClass.DataGridViewMain_Annun.Rows.Item(235).Cells(4).Value = vbTab & " SC " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(236).Cells(4).Value = vbTab & " SD " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(237).Cells(4).Value = vbTab & " SE " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(238).Cells(4).Value = vbTab & " SF " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(239).Cells(4).Value = vbTab & " SG " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(240).Cells(4).Value = vbTab & " SH " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(241).Cells(4).Value = vbTab & " SI " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(242).Cells(4).Value = vbTab & " SJ " & vbTab
        ' Rows 243 to 245 and rows 246 to 248 both run left, right, APU. The bottle discharge
        ' lights on rows 240 to 242 run APU, L, R instead. A row's position within its group of
        ' three therefore does not say which engine it belongs to; read the label or the code.
        MainClass.DataGridViewMain_Annun.Rows.Item(243).Cells(4).Value = vbTab & " SK " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(244).Cells(4).Value = vbTab & " SL " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(245).Cells(4).Value = vbTab & " SM " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(246).Cells(4).Value = vbTab & " SN " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(247).Cells(4).Value = vbTab & " SO " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(248).Cells(4).Value = vbTab & " SP " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(249).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(250).Cells(4).Value = vbTab & vbTab

        ' Rows 251 and 255 have the same label but different codes, SQ and SS. The code is what
        ' separates the captain panel's selector from the F/O panel's.
        MainClass.DataGridViewMain_Annun.Rows.Item(251).Cells(4).Value = vbTab & " SQ " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(252).Cells(4).Value = vbTab & " SR " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(253).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(254).Cells(4).Value = vbTab & vbTab

        MainClass.DataGridViewMain_Annun.Rows.Item(255).Cells(4).Value = vbTab & " SS " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(256).Cells(4).Value = vbTab & " ST " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(257).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(258).Cells(4).Value = vbTab & vbTab
        ' SU and SV go to the forward and aft test lights, and SW and SX to the forward and aft
        ' lights. In each pair the forward item comes first.
        MainClass.DataGridViewMain_Annun.Rows.Item(259).Cells(4).Value = vbTab & " SU " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(260).Cells(4).Value = vbTab & " SV " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(261).Cells(4).Value = vbTab & " SW " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(262).Cells(4).Value = vbTab & " SX " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(263).Cells(4).Value = vbTab & " SY " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(264).Cells(4).Value = vbTab & " SZ " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(265).Cells(4).Value = vbTab & " TA " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(266).Cells(4).Value = vbTab & " TB " & vbTab
        MainClass.DataGridViewMain_Annun.Rows.Item(267).Cells(4).Value = vbTab & " TC " & vbTab
        ' TD on row 268 is the last annunciator code. TE is written by no grid here. The switch
        ' grid picks the sequence up again at TF on its row 284, for the throttle quadrant.
        MainClass.DataGridViewMain_Annun.Rows.Item(268).Cells(4).Value = vbTab & " TD " & vbTab

        'Switch Form'
        'Overhead'
        MainClass.DataGridViewSwitches.Rows.Item(0).Cells(2).Value = "Overhead"
        ' The switch grid is the largest of the four, with labels up to row 447, so it needs 448
        ' rows. Its heading "Overhead" is on row 0, the row just above this one.
        MainClass.DataGridViewSwitches.Rows.Item(1).Cells(2).Value = "IRS Pannel"
        ' The six IRS switches on rows 2 to 7 take GL to GQ in row order. Row 1 repeats the "IRS
        ' Pannel" heading that the annunciator grid uses on its row 2 and the segment grid on its
        ' row 1.
        MainClass.DataGridViewSwitches.Rows.Item(2).Cells(2).Value = "Wlan Switch"
        MainClass.DataGridViewSwitches.Rows.Item(3).Cells(2).Value = "Irs Display  selector"
        MainClass.DataGridViewSwitches.Rows.Item(4).Cells(2).Value = "Sys Dsplay Selector"
        MainClass.DataGridViewSwitches.Rows.Item(5).Cells(2).Value = "IRS Keyboad"
        MainClass.DataGridViewSwitches.Rows.Item(6).Cells(2).Value = "Irs Mode Selector_1"
        MainClass.DataGridViewSwitches.Rows.Item(7).Cells(2).Value = "Irs Mode Selector_2"
        MainClass.DataGridViewSwitches.Rows.Item(8).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(9).Cells(2).Value = "AFT Genaral"
        ' "Le Devices  Test " has two spaces before "Test" and one after it, and "Service Inter
        ' Phone " on row 11 also ends in a space. An exact match needs the ends trimmed and the
        ' inner double space kept. Their codes are GR and GS.
        MainClass.DataGridViewSwitches.Rows.Item(10).Cells(2).Value = "Le Devices  Test "
        MainClass.DataGridViewSwitches.Rows.Item(11).Cells(2).Value = "Service Inter Phone "
        MainClass.DataGridViewSwitches.Rows.Item(12).Cells(2).Value = "Pass Oxygen"
        MainClass.DataGridViewSwitches.Rows.Item(13).Cells(2).Value = "Flight Recoder"
        ' After its first two items, this section takes HM to HR in row order: Pass Oxygen is HM,
        ' Flight Recoder is HN, Stall Warning_1 and _2 are HO and HP, and the Mach pair is HQ and
        ' HR. Each _1 sits directly above its _2.
        MainClass.DataGridViewSwitches.Rows.Item(14).Cells(2).Value = "Stall Warning_1"
        MainClass.DataGridViewSwitches.Rows.Item(15).Cells(2).Value = "Stall Warning_2"
        MainClass.DataGridViewSwitches.Rows.Item(16).Cells(2).Value = "Mach Air Speed Warining_1"
        MainClass.DataGridViewSwitches.Rows.Item(17).Cells(2).Value = "Mach Air Speed Warining_2"
        MainClass.DataGridViewSwitches.Rows.Item(18).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(19).Cells(2).Value = "AFT Engine"
        ' The two ECC switches take HK and HL. These letters come before HM in the alphabet, even
        ' though their rows come after HM's row 12.
        MainClass.DataGridViewSwitches.Rows.Item(20).Cells(2).Value = "ECC_1"
        MainClass.DataGridViewSwitches.Rows.Item(21).Cells(2).Value = "ECC_2"
        MainClass.DataGridViewSwitches.Rows.Item(22).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(23).Cells(2).Value = "AFT COM"
        ' Eight mic selectors on rows 24 to 31 are named by radio, from VHF_1 to PA. Fourteen COM
        ' selectors follow on rows 32 to 45, and the first eight of them reuse the same radio
        ' suffixes in the same order. That is why the mic and COM rows for one radio are always
        ' eight rows apart, e.g. HF_2 on rows 28 and 36.
        MainClass.DataGridViewSwitches.Rows.Item(24).Cells(2).Value = "Mic Selector VHF_1"
        MainClass.DataGridViewSwitches.Rows.Item(25).Cells(2).Value = "Mic Selector VHF_2"
        MainClass.DataGridViewSwitches.Rows.Item(26).Cells(2).Value = "Mic Selector VHF_3"
        MainClass.DataGridViewSwitches.Rows.Item(27).Cells(2).Value = "Mic Selector HF_1"
        MainClass.DataGridViewSwitches.Rows.Item(28).Cells(2).Value = "Mic Selector HF_2"
        MainClass.DataGridViewSwitches.Rows.Item(29).Cells(2).Value = "Mic Selector FLT"
        MainClass.DataGridViewSwitches.Rows.Item(30).Cells(2).Value = "Mic Selector SVC"
        MainClass.DataGridViewSwitches.Rows.Item(31).Cells(2).Value = "Mic Selector PA"
        ' Some labels keep a leading space, e.g. " COM Selector VHF_1" and " GRD Call". An exact
        ' comparison against the bare text will not match them.
        MainClass.DataGridViewSwitches.Rows.Item(32).Cells(2).Value = " COM Selector VHF_1"
        MainClass.DataGridViewSwitches.Rows.Item(33).Cells(2).Value = " COM Selector VHF_2"
        ' The VHF_3 COM row is spelled "COMMic Selector VHF_3", and rows 32 and 33 start with a
        ' space. StartsWith("COM Selector") therefore matches only rows 35 to 45, which is 11 of
        ' the 14 COM selectors.
        MainClass.DataGridViewSwitches.Rows.Item(34).Cells(2).Value = "COMMic Selector VHF_3"
        MainClass.DataGridViewSwitches.Rows.Item(35).Cells(2).Value = "COM Selector HF_1"
        MainClass.DataGridViewSwitches.Rows.Item(36).Cells(2).Value = "COM Selector HF_2"
        MainClass.DataGridViewSwitches.Rows.Item(37).Cells(2).Value = "COM Selector FLT"
        MainClass.DataGridViewSwitches.Rows.Item(38).Cells(2).Value = "COM Selector SVC"
        MainClass.DataGridViewSwitches.Rows.Item(39).Cells(2).Value = "COM Selector PA"
        ' ANV_1, ANV_2, PADF_1 and PADF_2 on rows 40 to 43 take Gd, Gm, Ge and Gf. "Gm" on row 41
        ' differs only in case from "GM" on row 3, the IRS display selector, so a case-insensitive
        ' lookup inside this one grid already confuses two switches.
        MainClass.DataGridViewSwitches.Rows.Item(40).Cells(2).Value = "COM Selector ANV_1"
        MainClass.DataGridViewSwitches.Rows.Item(41).Cells(2).Value = "COM Selector ANV_2"
        MainClass.DataGridViewSwitches.Rows.Item(42).Cells(2).Value = "COM Selector PADF_1"
        MainClass.DataGridViewSwitches.Rows.Item(43).Cells(2).Value = "COM Selector PADF_2"
        MainClass.DataGridViewSwitches.Rows.Item(44).Cells(2).Value = "COM Selector MKR"
        MainClass.DataGridViewSwitches.Rows.Item(45).Cells(2).Value = "COM Selector SPKR"
        ' The labels on rows 46 to 49 reappear on the pedestal audio panels as "R/T and I/C
        ' Switch", "MSK/ BOOM Switch", "V-B-R" and "ALT/NORM Switch". Only "V-B-R" is spelled the
        ' same. It appears on rows 48, 343 and 389, with codes Gk, VG and WU.
        MainClass.DataGridViewSwitches.Rows.Item(46).Cells(2).Value = "R/T -I/C"
        MainClass.DataGridViewSwitches.Rows.Item(47).Cells(2).Value = "MASK - Boom"
        MainClass.DataGridViewSwitches.Rows.Item(48).Cells(2).Value = "V-B-R"
        MainClass.DataGridViewSwitches.Rows.Item(49).Cells(2).Value = "ALT-Norm"
        MainClass.DataGridViewSwitches.Rows.Item(50).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(51).Cells(2).Value = "OH Flight Contrall"
        ' The seven flight control switches on rows 52 to 58 take HS to HY in row order. The
        ' standby rudder pair puts _1 above _2, and the spoiler pair puts A above B.
        MainClass.DataGridViewSwitches.Rows.Item(52).Cells(2).Value = "Stand by Rud_1"
        MainClass.DataGridViewSwitches.Rows.Item(53).Cells(2).Value = "Stand by Rud_2"
        MainClass.DataGridViewSwitches.Rows.Item(54).Cells(2).Value = "Alternative Flaps"
        MainClass.DataGridViewSwitches.Rows.Item(55).Cells(2).Value = "Flaps Position switch"
        MainClass.DataGridViewSwitches.Rows.Item(56).Cells(2).Value = "Spoiler Switch_A"
        MainClass.DataGridViewSwitches.Rows.Item(57).Cells(2).Value = "Spoiler Switch_B"
        MainClass.DataGridViewSwitches.Rows.Item(58).Cells(2).Value = "Yaw Damper Switch"
        MainClass.DataGridViewSwitches.Rows.Item(59).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(60).Cells(2).Value = "OH Flight Navigation"
        MainClass.DataGridViewSwitches.Rows.Item(61).Cells(2).Value = "VHF Navigation_Switch"
        MainClass.DataGridViewSwitches.Rows.Item(62).Cells(2).Value = "IRS Selector Switch"
        MainClass.DataGridViewSwitches.Rows.Item(63).Cells(2).Value = "FMC Selector"
        MainClass.DataGridViewSwitches.Rows.Item(64).Cells(2).Value = "Displays Source Selector"
        MainClass.DataGridViewSwitches.Rows.Item(65).Cells(2).Value = "Contrall Pannel"
        MainClass.DataGridViewSwitches.Rows.Item(66).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(67).Cells(2).Value = "OH Fual "
        MainClass.DataGridViewSwitches.Rows.Item(68).Cells(2).Value = "Cross Feed Contrall "
        ' "Cross Feed Contrall " and six fuel pump switches fill rows 68 to 74 with IE to IK. The
        ' AFT and FWD pump pairs on rows 71 to 74 (IH to IK) follow the same AFT-then-FWD order as
        ' the annunciator's low pressure lights on its rows 63 to 66 (CO to CR).
        MainClass.DataGridViewSwitches.Rows.Item(69).Cells(2).Value = "Fuel Pumps_A"
        MainClass.DataGridViewSwitches.Rows.Item(70).Cells(2).Value = "Fuel Pumps_B"
        MainClass.DataGridViewSwitches.Rows.Item(71).Cells(2).Value = "AFT Fuel Pump_1"
        MainClass.DataGridViewSwitches.Rows.Item(72).Cells(2).Value = "AFT Fuel Pump_2"
        MainClass.DataGridViewSwitches.Rows.Item(73).Cells(2).Value = "FWD Fuel Pump_1"
        MainClass.DataGridViewSwitches.Rows.Item(74).Cells(2).Value = "FWD Fuel Pump_2"
        MainClass.DataGridViewSwitches.Rows.Item(75).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(76).Cells(2).Value = "OH Electrical "
        ' The electrical section is the longest overhead block: 18 switches on rows 77 to 94,
        ' coded IL to JC with no letter skipped. Row r therefore carries the pair r − 77 steps
        ' after IL. For example, "Bus Transfer" on row 88 is 11 steps on, IW.
        MainClass.DataGridViewSwitches.Rows.Item(77).Cells(2).Value = "Cockpit Video Contrall "
        MainClass.DataGridViewSwitches.Rows.Item(78).Cells(2).Value = "Maint "
        MainClass.DataGridViewSwitches.Rows.Item(79).Cells(2).Value = "DC Source Slector"
        MainClass.DataGridViewSwitches.Rows.Item(80).Cells(2).Value = "AC Source Selector"
        MainClass.DataGridViewSwitches.Rows.Item(81).Cells(2).Value = "Main Batry Switch"
        MainClass.DataGridViewSwitches.Rows.Item(82).Cells(2).Value = "CAB/ UTIL Selector"
        MainClass.DataGridViewSwitches.Rows.Item(83).Cells(2).Value = "IFE/ Pass Seat"
        MainClass.DataGridViewSwitches.Rows.Item(84).Cells(2).Value = "Standby Power"
        MainClass.DataGridViewSwitches.Rows.Item(85).Cells(2).Value = "Drive_1"
        MainClass.DataGridViewSwitches.Rows.Item(86).Cells(2).Value = "Drive_2"
        MainClass.DataGridViewSwitches.Rows.Item(87).Cells(2).Value = "Ground Power Contrall"
        MainClass.DataGridViewSwitches.Rows.Item(88).Cells(2).Value = "Bus Transfer"
        MainClass.DataGridViewSwitches.Rows.Item(89).Cells(2).Value = "Main Gen_1"
        MainClass.DataGridViewSwitches.Rows.Item(90).Cells(2).Value = "Main Gen_2"
        ' "APU Generator_1" and "_2" (rows 91 and 92, IZ and JA) are different rows from "APU
        ' Genarator Switch" on row 161. That row is spelled differently, sits in the tab-wrapped
        ' lighting block and has the code Ai.
        MainClass.DataGridViewSwitches.Rows.Item(91).Cells(2).Value = "APU Generator_1"
        MainClass.DataGridViewSwitches.Rows.Item(92).Cells(2).Value = "APU Generator_2"
        MainClass.DataGridViewSwitches.Rows.Item(93).Cells(2).Value = "Wiper Contall_1"
        MainClass.DataGridViewSwitches.Rows.Item(94).Cells(2).Value = "Wiper Contall_2"
        MainClass.DataGridViewSwitches.Rows.Item(95).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(96).Cells(2).Value = "OH APU  Area"
        MainClass.DataGridViewSwitches.Rows.Item(97).Cells(2).Value = "APU Switch"
        MainClass.DataGridViewSwitches.Rows.Item(98).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(99).Cells(2).Value = "OH Center Overhead Area"
        ' "Equip Supply " ends in a space. The seven center overhead switches on rows 100 to 106
        ' take JD to JJ. The APU switch on row 97, just before this section, takes "Jr" rather
        ' than a capital pair.
        MainClass.DataGridViewSwitches.Rows.Item(100).Cells(2).Value = "Equip Supply "
        MainClass.DataGridViewSwitches.Rows.Item(101).Cells(2).Value = "Equip Exhaust"
        MainClass.DataGridViewSwitches.Rows.Item(102).Cells(2).Value = "Emergency Exit Light"
        MainClass.DataGridViewSwitches.Rows.Item(103).Cells(2).Value = "Chime"
        MainClass.DataGridViewSwitches.Rows.Item(104).Cells(2).Value = "Fasten Belts"
        MainClass.DataGridViewSwitches.Rows.Item(105).Cells(2).Value = "Attend"

        MainClass.DataGridViewSwitches.Rows.Item(106).Cells(2).Value = " GRD Call"
        MainClass.DataGridViewSwitches.Rows.Item(107).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(108).Cells(2).Value = "OH window heat   Area"
        ' The window heat switches on rows 109 to 115 take JK to JQ. The switch on row 115 is
        ' labelled "Over Heat" with no suffix, while the annunciator overheat lights carry _1 to
        ' _4, so the suffix cannot be used to pair them.
        MainClass.DataGridViewSwitches.Rows.Item(109).Cells(2).Value = "WH Side_1"
        MainClass.DataGridViewSwitches.Rows.Item(110).Cells(2).Value = "WH Side_2"
        MainClass.DataGridViewSwitches.Rows.Item(111).Cells(2).Value = "WH FWD_1"
        MainClass.DataGridViewSwitches.Rows.Item(112).Cells(2).Value = "WH FWD_2"
        MainClass.DataGridViewSwitches.Rows.Item(113).Cells(2).Value = "Prob Heat_1"
        MainClass.DataGridViewSwitches.Rows.Item(114).Cells(2).Value = "Prob Heat_2"
        MainClass.DataGridViewSwitches.Rows.Item(115).Cells(2).Value = "Over Heat"
        MainClass.DataGridViewSwitches.Rows.Item(116).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(117).Cells(2).Value = "OH Anti Ice  Area"
        MainClass.DataGridViewSwitches.Rows.Item(118).Cells(2).Value = "Wing Anti ICE"
        ' "Wing Anti ICE" and the two engine anti-ice switches on rows 118 to 120 take JR, JS and
        ' JT. The annunciator's anti-ice section has six lights (EM to ER), so the two grids'
        ' sections differ in size.
        MainClass.DataGridViewSwitches.Rows.Item(119).Cells(2).Value = "Engine Anti ICE_1"
        MainClass.DataGridViewSwitches.Rows.Item(120).Cells(2).Value = "Engine Anti ICE_2"
        MainClass.DataGridViewSwitches.Rows.Item(121).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(122).Cells(2).Value = "OH Hydrolics  Area"
        MainClass.DataGridViewSwitches.Rows.Item(123).Cells(2).Value = "Engine Hydrolics_1"
        MainClass.DataGridViewSwitches.Rows.Item(124).Cells(2).Value = "Engine Hydrolics_2"
        MainClass.DataGridViewSwitches.Rows.Item(125).Cells(2).Value = "Electric Hydrolics_1"
        MainClass.DataGridViewSwitches.Rows.Item(126).Cells(2).Value = "Electric Hydrolics_2"
        MainClass.DataGridViewSwitches.Rows.Item(127).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(128).Cells(2).Value = "OH A/C  Area"
        MainClass.DataGridViewSwitches.Rows.Item(129).Cells(2).Value = "Air source selector"
        ' The A/C section holds 13 switches on rows 129 to 141, coded KA to KM. Its heading on row
        ' 128 is written "OH A/C  Area" with two spaces, identical to annunciator row 145 and
        ' gauge row 10. The three temperature selectors CONST, FWD and AFT are consecutive on rows
        ' 130 to 132, coded KB to KD.
        MainClass.DataGridViewSwitches.Rows.Item(130).Cells(2).Value = "Temp Selector CONST"
        MainClass.DataGridViewSwitches.Rows.Item(131).Cells(2).Value = "Temp Selector FWD"
        MainClass.DataGridViewSwitches.Rows.Item(132).Cells(2).Value = "Temp Selector AFT"
        MainClass.DataGridViewSwitches.Rows.Item(133).Cells(2).Value = "Recirculation Fan_1"
        MainClass.DataGridViewSwitches.Rows.Item(134).Cells(2).Value = "Recirculation Fan_2"
        MainClass.DataGridViewSwitches.Rows.Item(135).Cells(2).Value = "Isolation valve Switch"
        MainClass.DataGridViewSwitches.Rows.Item(136).Cells(2).Value = "Trip Reset"
        MainClass.DataGridViewSwitches.Rows.Item(137).Cells(2).Value = "Packs_1"
        MainClass.DataGridViewSwitches.Rows.Item(138).Cells(2).Value = "Packs_2"
        MainClass.DataGridViewSwitches.Rows.Item(139).Cells(2).Value = "Bleed Air Contrall Switch_1"
        MainClass.DataGridViewSwitches.Rows.Item(140).Cells(2).Value = "Bleed Air Contrall Switch_2"
        MainClass.DataGridViewSwitches.Rows.Item(141).Cells(2).Value = "Apu Bleed Air Contrall Sw"
        MainClass.DataGridViewSwitches.Rows.Item(142).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(143).Cells(2).Value = "OH Presarization  Area"
        ' The four pressurization controls on rows 144 to 147 take KN to KQ. The heading on row
        ' 143 gets a label, but the code pass goes from row 142 straight to row 144, so row 143's
        ' code cell keeps whatever it held before the call.
        MainClass.DataGridViewSwitches.Rows.Item(144).Cells(2).Value = "Flt Altitude Contrall Knob"
        MainClass.DataGridViewSwitches.Rows.Item(145).Cells(2).Value = "Land Altitude Contrall Knob"
        MainClass.DataGridViewSwitches.Rows.Item(146).Cells(2).Value = "Presarizaton Auto/Alt/Manual Sel"
        MainClass.DataGridViewSwitches.Rows.Item(147).Cells(2).Value = "Valve Selector"
        MainClass.DataGridViewSwitches.Rows.Item(148).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(149).Cells(2).Value = "OH - Cockpit Voice Recorder"
        ' The voice recorder test and erase switches on rows 150 and 151 take JY and JZ. Row 152,
        ' just after them, is written by neither pass.
        MainClass.DataGridViewSwitches.Rows.Item(150).Cells(2).Value = "Cockpit voice recoder Test"
        MainClass.DataGridViewSwitches.Rows.Item(151).Cells(2).Value = "Cockpit voice recoder Erase "
        ' From row 153 the labels themselves are wrapped in vbTab on both sides. For example,
        ' "Taxi Light" is stored as 12 characters. Labels before this row are bare, so code
        ' reading labels back must strip tabs.
        MainClass.DataGridViewSwitches.Rows.Item(153).Cells(2).Value = vbTab & "Forword overhead area" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(154).Cells(2).Value = vbTab & "Retractable Landing Light Left" & vbTab
        ' The landing, runway and taxi lights on rows 154 to 160 come as left/right pairs on
        ' adjacent rows, left first. Across rows 154 to 169, row r takes "A" followed by the
        ' lower-case letter r − 153 places after "a". For example, Logo Light on row 165 is 12
        ' places on, which gives "Am".
        MainClass.DataGridViewSwitches.Rows.Item(155).Cells(2).Value = vbTab & "Retractable Landing Light Right" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(156).Cells(2).Value = vbTab & "Fixed Landing light Left" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(157).Cells(2).Value = vbTab & "Fixed Landing light Right" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(158).Cells(2).Value = vbTab & "Runway Light Left" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(159).Cells(2).Value = vbTab & "Runway Light Right" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(160).Cells(2).Value = vbTab & "Taxi Light" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(161).Cells(2).Value = vbTab & "APU Genarator Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(162).Cells(2).Value = vbTab & "Engine Startor switch Left" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(163).Cells(2).Value = vbTab & "Engine Startor Switch Right" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(164).Cells(2).Value = vbTab & "Ignation Selector Swtich " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(165).Cells(2).Value = vbTab & "Logo Light" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(166).Cells(2).Value = vbTab & "Position Storabe and Strobe Light" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(167).Cells(2).Value = vbTab & "Anti Collision Light" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(168).Cells(2).Value = vbTab & "Wing" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(169).Cells(2).Value = vbTab & "Wheel Well Light" & vbTab
        ' "Front Panel" on row 171 is spelled with one "n" in "Panel", unlike "Front Pannel" in
        ' the annunciator grid (row 165) and the gauge grid (row 21). Row 170, just above it, is
        ' written by neither pass.
        MainClass.DataGridViewSwitches.Rows.Item(171).Cells(2).Value = vbTab & "Front Panel" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(172).Cells(2).Value = vbTab & "Caption EFIS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(173).Cells(2).Value = vbTab & "CPT_MINIMUMS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(174).Cells(2).Value = vbTab & "CPT_MINIMUMS_RADIO_BARO" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(175).Cells(2).Value = vbTab & "CPT_MINIMUMS_RST" & vbTab
        ' CPT_VOR_ADF_SELECTOR_L on row 176 (MR) and CPT_VOR_ADF_SELECTOR_R on row 186 (NB) are
        ' ten rows apart, not adjacent. The MODE, RANGE, FPV, MTRS and BARO controls lie between
        ' them.
        MainClass.DataGridViewSwitches.Rows.Item(176).Cells(2).Value = vbTab & "CPT_VOR_ADF_SELECTOR_L" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(177).Cells(2).Value = vbTab & "CPT_MODE" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(178).Cells(2).Value = vbTab & "CPT_MODE_CTR" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(179).Cells(2).Value = vbTab & "CPT_RANGE" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(180).Cells(2).Value = vbTab & "CPT_RANGE_TFC" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(181).Cells(2).Value = vbTab & "CPT_FPV" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(182).Cells(2).Value = vbTab & "CPT_MTRS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(183).Cells(2).Value = vbTab & "CPT_BARO" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(184).Cells(2).Value = vbTab & "CPT_BARO_IN_HPA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(185).Cells(2).Value = vbTab & "CPT_BARO_STD" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(186).Cells(2).Value = vbTab & "CPT_VOR_ADF_SELECTOR_R" & vbTab
        ' The seven map-option buttons, WXR to TERR on rows 187 to 193, take NC to NI. These are
        ' the last seven codes of the captain EFIS block.
        MainClass.DataGridViewSwitches.Rows.Item(187).Cells(2).Value = vbTab & "CPT_WXR" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(188).Cells(2).Value = vbTab & "CPT_STA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(189).Cells(2).Value = vbTab & "CPT_WPT" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(190).Cells(2).Value = vbTab & "CPT_ARPT" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(191).Cells(2).Value = vbTab & "CPT_DATA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(192).Cells(2).Value = vbTab & "CPT_POS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(193).Cells(2).Value = vbTab & "CPT_TERR" & vbTab
        ' A blank separator in the tab-wrapped part of this grid is vbTab & "" & vbTab, which has
        ' length 2. A test for an empty label sees it as non-empty unless tabs are removed first.
        MainClass.DataGridViewSwitches.Rows.Item(194).Cells(2).Value = vbTab & "" & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(195).Cells(2).Value = vbTab & "First Officer EFIS" & vbTab
        ' The F/O EFIS block on rows 196 to 216 repeats the captain labels with "F/O_" in place of
        ' "CPT_". Swapping that prefix maps a label to its counterpart, and adding 23 to the row
        ' gives the counterpart's row.
        MainClass.DataGridViewSwitches.Rows.Item(196).Cells(2).Value = vbTab & "F/O_MINIMUMS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(197).Cells(2).Value = vbTab & "F/O_MINIMUMS_RADIO_BARO" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(198).Cells(2).Value = vbTab & "F/O_MINIMUMS_RST" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(199).Cells(2).Value = vbTab & "F/O_VOR_ADF_SELECTOR_L" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(200).Cells(2).Value = vbTab & "F/O_MODE" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(201).Cells(2).Value = vbTab & "F/O_MODE_CTR" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(202).Cells(2).Value = vbTab & "F/O_RANGE" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(203).Cells(2).Value = vbTab & "F/O_RANGE_TFC" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(204).Cells(2).Value = vbTab & "F/O_FPV" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(205).Cells(2).Value = vbTab & "F/O_MTRS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(206).Cells(2).Value = vbTab & "F/O_BARO" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(207).Cells(2).Value = vbTab & "F/O_BARO_IN_HPA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(208).Cells(2).Value = vbTab & "F/O_BARO_STD" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(209).Cells(2).Value = vbTab & "F/O_VOR_ADF_SELECTOR_R" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(210).Cells(2).Value = vbTab & "F/O_WXR" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(211).Cells(2).Value = vbTab & "F/O_STA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(212).Cells(2).Value = vbTab & "F/O_WPT" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(213).Cells(2).Value = vbTab & "F/O_ARPT" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(214).Cells(2).Value = vbTab & "F/O_DATA" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(215).Cells(2).Value = vbTab & "F/O_POS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(216).Cells(2).Value = vbTab & "F/O_TERR" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(217).Cells(2).Value = vbTab & "" & vbTab

        ' The two master-warning headings, on rows 218 and 223, both end in a space. The three
        ' skip buttons under each heading differ only by "CPT" versus "F/O" in the label, and each
        ' F/O row is five rows below its captain row.
        MainClass.DataGridViewSwitches.Rows.Item(218).Cells(2).Value = vbTab & "Caption Side Master Worning " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(219).Cells(2).Value = vbTab & "Fire Warning_CPT_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(220).Cells(2).Value = vbTab & "Master Caution_CPT_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(221).Cells(2).Value = vbTab & "Multi Annunciator_CPT_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(222).Cells(2).Value = vbTab & "" & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(223).Cells(2).Value = vbTab & "F/O  Side Master Worning " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(224).Cells(2).Value = vbTab & "Fire Warning_F/O_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(225).Cells(2).Value = vbTab & "Master Caution_F/O_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(226).Cells(2).Value = vbTab & "Multi Annunciator_F/O_Skip" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(227).Cells(2).Value = vbTab & "" & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(228).Cells(2).Value = vbTab & "MCP" & vbTab
        ' Every numbered MCP pair sits on adjacent rows with consecutive codes: the course
        ' selectors (229 and 230, NL and NM), the flight directors (231 and 232), the heading
        ' selector knobs (241 and 242), CMD (251 and 252) and CWS (253 and 254).
        MainClass.DataGridViewSwitches.Rows.Item(229).Cells(2).Value = vbTab & "Course Selector_1" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(230).Cells(2).Value = vbTab & "Course Selector_2" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(231).Cells(2).Value = vbTab & "Flight Director_1" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(232).Cells(2).Value = vbTab & "Flight Director_2" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(233).Cells(2).Value = vbTab & "A/T ARM Selector" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(234).Cells(2).Value = vbTab & "N1 Hold Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(235).Cells(2).Value = vbTab & "Speed Holding Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(236).Cells(2).Value = vbTab & "C/O btn" & vbTab
        ' "C/O btn" (NS), "Air Speed  Selector Knob" with two spaces (NT) and "SPD INTV Btn" (NU)
        ' are consecutive on rows 236 to 238. The speed holding light is LL on annunciator row
        ' 190, and its switch, "Speed Holding Switch", is NR on row 235.
        MainClass.DataGridViewSwitches.Rows.Item(237).Cells(2).Value = vbTab & "Air Speed  Selector Knob" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(238).Cells(2).Value = vbTab & "SPD INTV Btn" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(239).Cells(2).Value = vbTab & "LVL CHG Holding Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(240).Cells(2).Value = vbTab & "VNAV Holding Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(241).Cells(2).Value = vbTab & "Heading Selector Knob_1" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(242).Cells(2).Value = vbTab & "Heading Selector Knob_2" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(243).Cells(2).Value = vbTab & "Heading Holding btn" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(244).Cells(2).Value = vbTab & "VOR LOC Holding Switch" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(245).Cells(2).Value = vbTab & "app Holding Switch" & vbTab
        ' "Altitude Contrall Knob " ends in a space. It and the four rows after it take OC to OG.
        ' The button suffixes vary in case, "Btn" and "btn", so a label search by suffix must
        ' ignore case, even though code comparisons must not.
        MainClass.DataGridViewSwitches.Rows.Item(246).Cells(2).Value = vbTab & "Altitude Contrall Knob " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(247).Cells(2).Value = vbTab & "ALT HALD Btn" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(248).Cells(2).Value = vbTab & "V/S Holding Btn" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(249).Cells(2).Value = vbTab & "ALT INTV btn" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(250).Cells(2).Value = vbTab & "Vert Speed Contrall Knob" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(251).Cells(2).Value = vbTab & "CMD Holding sw_1" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(252).Cells(2).Value = vbTab & "CMD Holding sw_2" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(253).Cells(2).Value = vbTab & "CWS Holding sw_1" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(254).Cells(2).Value = vbTab & "CWS Holding sw_2" & vbTab
        ' "Autopilot Disangauge " ends in a space and is the last MCP switch, with code OL. The
        ' two-tab blank on row 256 closes the MCP block.
        MainClass.DataGridViewSwitches.Rows.Item(255).Cells(2).Value = vbTab & "Autopilot Disangauge " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(256).Cells(2).Value = vbTab & "" & vbTab

        ' The captain and F/O front panel switches are mirrored at uneven distances. "Lover DU"
        ' and "Main Pannel Dus" are 17 rows apart (257 to 274 and 258 to 275), while the PRESET
        ' switches are 11 rows apart (259 to 270). No single offset maps one side to the other.
        MainClass.DataGridViewSwitches.Rows.Item(257).Cells(2).Value = vbTab & "Lover DU  Caption" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(258).Cells(2).Value = vbTab & "Main Pannel Dus Caption" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(259).Cells(2).Value = vbTab & "A/P PRESET Caption side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(260).Cells(2).Value = vbTab & "A/T PRESET Caption side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(261).Cells(2).Value = vbTab & "FMC PRESET Caption side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(262).Cells(2).Value = vbTab & "LIGHT Test" & vbTab
        ' The engine display buttons (N1 Select, SPD REF and FUEL FLOW on rows 263 to 265, coded
        ' QQ to QS) are followed by the three display selectors ENG, SYS and C/R on rows 266 to
        ' 268, coded QT to QV.
        MainClass.DataGridViewSwitches.Rows.Item(263).Cells(2).Value = vbTab & "N1 Select" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(264).Cells(2).Value = vbTab & "SPD REF" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(265).Cells(2).Value = vbTab & "FUEL FLOW" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(266).Cells(2).Value = vbTab & "Diplay Sel ENG" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(267).Cells(2).Value = vbTab & "Diplay Sel SYS" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(268).Cells(2).Value = vbTab & "Diplay Sel C/R" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(269).Cells(2).Value = vbTab & "AUTO BREAK Selector" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(270).Cells(2).Value = vbTab & "A/P PRESET F/O side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(271).Cells(2).Value = vbTab & "A/T PRESET F/O side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(272).Cells(2).Value = vbTab & "FMC PRESET F/O side" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(273).Cells(2).Value = vbTab & "DISENGAGE LIGHTS TEST" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(274).Cells(2).Value = vbTab & "Lover DU  F/O" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(275).Cells(2).Value = vbTab & "Main Pannel Dus F/O" & vbTab
        ' "Landing Gear", "SYSTEM Test " and the three GPWS inhibit switches end the front panel
        ' on rows 276 to 280, coded RD to RH. The annunciator grid's only GPWS row is "INOP
        ' (GPWS)", which is QI.
        MainClass.DataGridViewSwitches.Rows.Item(276).Cells(2).Value = vbTab & "Landing Gear" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(277).Cells(2).Value = vbTab & "SYSTEM Test " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(278).Cells(2).Value = vbTab & "GPWS FLAPS INHABIT" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(279).Cells(2).Value = vbTab & "GPWS GEAR INHABIT" & vbTab
        ' Row 280 is the last tab-wrapped label. Row 281 is written by neither pass, and the
        ' pedestal block starts on row 282 with bare labels.
        MainClass.DataGridViewSwitches.Rows.Item(280).Cells(2).Value = vbTab & "GPWS TERR INHABIT" & vbTab

        'Pedestal Pannel 
        MainClass.DataGridViewSwitches.Rows.Item(282).Cells(2).Value = "Pedestal Pannel "
        ' From the pedestal heading on, labels are bare strings again with no tabs. This block is
        ' a different shape from the tab-wrapped front-panel labels just above it.
        MainClass.DataGridViewSwitches.Rows.Item(283).Cells(2).Value = "Throttle Quodrant Area"
        MainClass.DataGridViewSwitches.Rows.Item(284).Cells(2).Value = "Elevator Trim"
        MainClass.DataGridViewSwitches.Rows.Item(285).Cells(2).Value = "Speed Break Leaver "
        ' The throttle, reverse thrust and cut-off valve pairs on rows 286 to 291 each sit on
        ' adjacent rows with L first, coded TH to TM. All six labels end in " L" or " R", so the
        ' side can be read from the last character of the trimmed label.
        MainClass.DataGridViewSwitches.Rows.Item(286).Cells(2).Value = "Throttle Leaver L"
        MainClass.DataGridViewSwitches.Rows.Item(287).Cells(2).Value = "Throttle Leaver R"
        MainClass.DataGridViewSwitches.Rows.Item(288).Cells(2).Value = "Reverse Thrust Leaver L"
        MainClass.DataGridViewSwitches.Rows.Item(289).Cells(2).Value = "Reverse Thrust Leaver R"
        MainClass.DataGridViewSwitches.Rows.Item(290).Cells(2).Value = "Engine Cut Off Valve L"
        MainClass.DataGridViewSwitches.Rows.Item(291).Cells(2).Value = "Engine Cut Off Valve R"
        MainClass.DataGridViewSwitches.Rows.Item(292).Cells(2).Value = "ToGa Switch"
        MainClass.DataGridViewSwitches.Rows.Item(293).Cells(2).Value = "Auto Throttle Disgauge"
        MainClass.DataGridViewSwitches.Rows.Item(294).Cells(2).Value = "Flaps Leaver "
        MainClass.DataGridViewSwitches.Rows.Item(295).Cells(2).Value = "Parking Break Switch"
        MainClass.DataGridViewSwitches.Rows.Item(296).Cells(2).Value = "Horn Call Out"
        MainClass.DataGridViewSwitches.Rows.Item(297).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(298).Cells(2).Value = "Fire Contrall Area"
        ' The fire panel switches on rows 299 to 305 take TS to TY. "Test" on row 301 is one of
        ' four rows with exactly that label; the others are rows 310, 356 and 402. Their codes are
        ' TU, UB, VP and XD, so the section or the code is needed to pick one.
        MainClass.DataGridViewSwitches.Rows.Item(299).Cells(2).Value = "OVHT DET_L"
        MainClass.DataGridViewSwitches.Rows.Item(300).Cells(2).Value = "OVHT DET_R"
        MainClass.DataGridViewSwitches.Rows.Item(301).Cells(2).Value = "Test"
        MainClass.DataGridViewSwitches.Rows.Item(302).Cells(2).Value = "EXTINGUISHER TEST SWITCH"
        MainClass.DataGridViewSwitches.Rows.Item(303).Cells(2).Value = "Engine 1 Fire Handle"
        MainClass.DataGridViewSwitches.Rows.Item(304).Cells(2).Value = "Engine 2 Fire Handle"
        MainClass.DataGridViewSwitches.Rows.Item(305).Cells(2).Value = "APU Fire Handle"
        MainClass.DataGridViewSwitches.Rows.Item(306).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(307).Cells(2).Value = "Com Panel"
        ' The captain COM panel holds 12 items on rows 308 to 319. Its label "AM" on row 315,
        ' repeated on row 361, is also a code in the annunciator grid (row 15). A search that
        ' looks in the label and code columns together would match all three rows.
        MainClass.DataGridViewSwitches.Rows.Item(308).Cells(2).Value = "Switch Active Standby"
        MainClass.DataGridViewSwitches.Rows.Item(309).Cells(2).Value = "PNL Off"
        MainClass.DataGridViewSwitches.Rows.Item(310).Cells(2).Value = "Test"
        ' "VHF1", "VHF2" and "VHF3" are written here without an underscore, unlike the overhead's
        ' "VHF_1". Each occurs four times in this grid. "VHF1" is on rows 311, 327, 357 and 373,
        ' with codes UC, UQ, VQ and WE.
        MainClass.DataGridViewSwitches.Rows.Item(311).Cells(2).Value = "VHF1"
        MainClass.DataGridViewSwitches.Rows.Item(312).Cells(2).Value = "VHF2"
        MainClass.DataGridViewSwitches.Rows.Item(313).Cells(2).Value = "VHF3"
        MainClass.DataGridViewSwitches.Rows.Item(314).Cells(2).Value = "HF1"
        MainClass.DataGridViewSwitches.Rows.Item(315).Cells(2).Value = "AM"
        MainClass.DataGridViewSwitches.Rows.Item(316).Cells(2).Value = "HF2"
        MainClass.DataGridViewSwitches.Rows.Item(317).Cells(2).Value = "HF Sens Knob"
        MainClass.DataGridViewSwitches.Rows.Item(318).Cells(2).Value = "VHF KNOB-A"
        MainClass.DataGridViewSwitches.Rows.Item(319).Cells(2).Value = "VHF KNOB-B"
        MainClass.DataGridViewSwitches.Rows.Item(320).Cells(2).Value = ""

        MainClass.DataGridViewSwitches.Rows.Item(321).Cells(2).Value = "Caption side NAV panel"
        ' The captain NAV panel has four frequency controls, then "MiC Selector" followed by 14
        ' audio channel buttons, VHF1 to SPKR, on rows 327 to 340, then four switches. The F/O NAV
        ' panel repeats this layout 46 rows lower.
        MainClass.DataGridViewSwitches.Rows.Item(322).Cells(2).Value = "NAV TEST"
        MainClass.DataGridViewSwitches.Rows.Item(323).Cells(2).Value = "NAV FRQ Switch"
        MainClass.DataGridViewSwitches.Rows.Item(324).Cells(2).Value = "NAV Frq Knob-A"
        MainClass.DataGridViewSwitches.Rows.Item(325).Cells(2).Value = "NAV Frq Knob-B"
        MainClass.DataGridViewSwitches.Rows.Item(326).Cells(2).Value = "MiC Selector"
        MainClass.DataGridViewSwitches.Rows.Item(327).Cells(2).Value = "VHF1"
        MainClass.DataGridViewSwitches.Rows.Item(328).Cells(2).Value = "VHF2"
        MainClass.DataGridViewSwitches.Rows.Item(329).Cells(2).Value = "VHF3"
        MainClass.DataGridViewSwitches.Rows.Item(330).Cells(2).Value = "HF1"
        MainClass.DataGridViewSwitches.Rows.Item(331).Cells(2).Value = "HF2"
        MainClass.DataGridViewSwitches.Rows.Item(332).Cells(2).Value = "FLT"
        MainClass.DataGridViewSwitches.Rows.Item(333).Cells(2).Value = "SVC"
        MainClass.DataGridViewSwitches.Rows.Item(334).Cells(2).Value = "PA"
        MainClass.DataGridViewSwitches.Rows.Item(335).Cells(2).Value = "NAV1"
        MainClass.DataGridViewSwitches.Rows.Item(336).Cells(2).Value = "NAV2"
        MainClass.DataGridViewSwitches.Rows.Item(337).Cells(2).Value = "ADF1"
        MainClass.DataGridViewSwitches.Rows.Item(338).Cells(2).Value = "ADF2"
        MainClass.DataGridViewSwitches.Rows.Item(339).Cells(2).Value = "MKR"
        MainClass.DataGridViewSwitches.Rows.Item(340).Cells(2).Value = "SPKR"
        MainClass.DataGridViewSwitches.Rows.Item(341).Cells(2).Value = "R/T and I/C Switch"
        MainClass.DataGridViewSwitches.Rows.Item(342).Cells(2).Value = "MSK/ BOOM Switch"
        MainClass.DataGridViewSwitches.Rows.Item(343).Cells(2).Value = "V-B-R"
        MainClass.DataGridViewSwitches.Rows.Item(344).Cells(2).Value = "ALT/NORM Switch"
        MainClass.DataGridViewSwitches.Rows.Item(345).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(346).Cells(2).Value = "Caption Side ADF Panel"
        ' The captain ADF panel's five controls on rows 347 to 351 take VI to VM. Its heading on
        ' row 346 gets the tab-wrapped empty value.
        MainClass.DataGridViewSwitches.Rows.Item(347).Cells(2).Value = "Freq Flip Switch"
        MainClass.DataGridViewSwitches.Rows.Item(348).Cells(2).Value = "ADF/ANT"
        MainClass.DataGridViewSwitches.Rows.Item(349).Cells(2).Value = "TONE"
        MainClass.DataGridViewSwitches.Rows.Item(350).Cells(2).Value = "Freq Sel Knob-A"
        MainClass.DataGridViewSwitches.Rows.Item(351).Cells(2).Value = "Freq Sel Knob-B"
        MainClass.DataGridViewSwitches.Rows.Item(352).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(353).Cells(2).Value = "F/O COM panel"
        MainClass.DataGridViewSwitches.Rows.Item(354).Cells(2).Value = "Switch Active Standby"
        MainClass.DataGridViewSwitches.Rows.Item(355).Cells(2).Value = "PNL Off"
        MainClass.DataGridViewSwitches.Rows.Item(356).Cells(2).Value = "Test"
        MainClass.DataGridViewSwitches.Rows.Item(357).Cells(2).Value = "VHF1"
        MainClass.DataGridViewSwitches.Rows.Item(358).Cells(2).Value = "VHF2"
        MainClass.DataGridViewSwitches.Rows.Item(359).Cells(2).Value = "VHF3"
        MainClass.DataGridViewSwitches.Rows.Item(360).Cells(2).Value = "HF1"
        MainClass.DataGridViewSwitches.Rows.Item(361).Cells(2).Value = "AM"
        MainClass.DataGridViewSwitches.Rows.Item(362).Cells(2).Value = "HF2"
        MainClass.DataGridViewSwitches.Rows.Item(363).Cells(2).Value = "HF Sens Knob"
        MainClass.DataGridViewSwitches.Rows.Item(364).Cells(2).Value = "VHF KNOB-A"
        MainClass.DataGridViewSwitches.Rows.Item(365).Cells(2).Value = "VHF KNOB-B"
        MainClass.DataGridViewSwitches.Rows.Item(366).Cells(2).Value = ""

        MainClass.DataGridViewSwitches.Rows.Item(367).Cells(2).Value = "F/O Caption side NAV panel"
        MainClass.DataGridViewSwitches.Rows.Item(368).Cells(2).Value = "NAV TEST"
        MainClass.DataGridViewSwitches.Rows.Item(369).Cells(2).Value = "NAV FRQ Switch"
        MainClass.DataGridViewSwitches.Rows.Item(370).Cells(2).Value = "NAV Frq Knob-A"
        MainClass.DataGridViewSwitches.Rows.Item(371).Cells(2).Value = "NAV Frq Knob-B"
        ' "MiC Selector" is the label on four rows across two grids: annunciator rows 251 and 255
        ' (SQ, SS) and switch rows 326 and 372 (UP, WD). Only the code or the grid and row tells
        ' them apart.
        MainClass.DataGridViewSwitches.Rows.Item(372).Cells(2).Value = "MiC Selector"
        MainClass.DataGridViewSwitches.Rows.Item(373).Cells(2).Value = "VHF1"
        MainClass.DataGridViewSwitches.Rows.Item(374).Cells(2).Value = "VHF2"
        MainClass.DataGridViewSwitches.Rows.Item(375).Cells(2).Value = "VHF3"
        MainClass.DataGridViewSwitches.Rows.Item(376).Cells(2).Value = "HF1"
        MainClass.DataGridViewSwitches.Rows.Item(377).Cells(2).Value = "HF2"
        MainClass.DataGridViewSwitches.Rows.Item(378).Cells(2).Value = "FLT"
        MainClass.DataGridViewSwitches.Rows.Item(379).Cells(2).Value = "SVC"
        MainClass.DataGridViewSwitches.Rows.Item(380).Cells(2).Value = "PA"
        MainClass.DataGridViewSwitches.Rows.Item(381).Cells(2).Value = "NAV1"
        MainClass.DataGridViewSwitches.Rows.Item(382).Cells(2).Value = "NAV2"
        MainClass.DataGridViewSwitches.Rows.Item(383).Cells(2).Value = "ADF1"
        MainClass.DataGridViewSwitches.Rows.Item(384).Cells(2).Value = "ADF2"
        MainClass.DataGridViewSwitches.Rows.Item(385).Cells(2).Value = "MKR"
        MainClass.DataGridViewSwitches.Rows.Item(386).Cells(2).Value = "SPKR"
        MainClass.DataGridViewSwitches.Rows.Item(387).Cells(2).Value = "R/T and I/C Switch"
        MainClass.DataGridViewSwitches.Rows.Item(388).Cells(2).Value = "MSK/ BOOM Switch"
        MainClass.DataGridViewSwitches.Rows.Item(389).Cells(2).Value = "V-B-R"
        MainClass.DataGridViewSwitches.Rows.Item(390).Cells(2).Value = "ALT/NORM Switch"
        MainClass.DataGridViewSwitches.Rows.Item(391).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(392).Cells(2).Value = "F/O Caption Side ADF Panel"
        MainClass.DataGridViewSwitches.Rows.Item(393).Cells(2).Value = "Freq Flip Switch"
        ' The F/O ADF panel has five rows like the captain's (rows 393 to 397 against 347 to 351,
        ' codes WW to XA against VI to VM). Its middle two labels, "COM FREQ ENABLE SWITCH" and
        ' "HF FREQ SELECTOR", differ from the captain's "ADF/ANT" and "TONE"; only the first label
        ' and the last two match.
        MainClass.DataGridViewSwitches.Rows.Item(394).Cells(2).Value = "COM FREQ ENABLE SWITCH"
        MainClass.DataGridViewSwitches.Rows.Item(395).Cells(2).Value = "HF FREQ SELECTOR"
        MainClass.DataGridViewSwitches.Rows.Item(396).Cells(2).Value = "Freq Sel Knob-A"
        MainClass.DataGridViewSwitches.Rows.Item(397).Cells(2).Value = "Freq Sel Knob-B"

        MainClass.DataGridViewSwitches.Rows.Item(398).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(399).Cells(2).Value = "Cargo Panel"
        ' The cargo panel's six switches on rows 400 to 405 take XB to XG. The heading "Cargo
        ' Panel" differs from the annunciator's "Cargo " heading on its row 258.
        MainClass.DataGridViewSwitches.Rows.Item(400).Cells(2).Value = "FWD Sel"
        MainClass.DataGridViewSwitches.Rows.Item(401).Cells(2).Value = "AFT Sel"
        MainClass.DataGridViewSwitches.Rows.Item(402).Cells(2).Value = "Test"
        MainClass.DataGridViewSwitches.Rows.Item(403).Cells(2).Value = "FWD -Arm"
        MainClass.DataGridViewSwitches.Rows.Item(404).Cells(2).Value = "AFT-ARM"
        MainClass.DataGridViewSwitches.Rows.Item(405).Cells(2).Value = "DISH Switch"
        MainClass.DataGridViewSwitches.Rows.Item(406).Cells(2).Value = ""
        MainClass.DataGridViewSwitches.Rows.Item(407).Cells(2).Value = "WXRDR Panel"
        ' The weather radar labels form a left group on rows 408 to 412 and a right group on rows
        ' 415 to 419, in the same order (TFR, WX, WX+T, MAP, CC) and seven rows apart, with Auto
        ' and Rest between them. The right "WX+T  R" has two spaces where the left "WX+T L" has
        ' one.
        MainClass.DataGridViewSwitches.Rows.Item(408).Cells(2).Value = "TFR-L"
        MainClass.DataGridViewSwitches.Rows.Item(409).Cells(2).Value = "WX-L"
        MainClass.DataGridViewSwitches.Rows.Item(410).Cells(2).Value = "WX+T L"
        MainClass.DataGridViewSwitches.Rows.Item(411).Cells(2).Value = "MAP L"
        MainClass.DataGridViewSwitches.Rows.Item(412).Cells(2).Value = "CC L"
        MainClass.DataGridViewSwitches.Rows.Item(413).Cells(2).Value = "Auto"
        MainClass.DataGridViewSwitches.Rows.Item(414).Cells(2).Value = "Rest"
        MainClass.DataGridViewSwitches.Rows.Item(415).Cells(2).Value = "TFR-R"
        MainClass.DataGridViewSwitches.Rows.Item(416).Cells(2).Value = "WX-R"
        MainClass.DataGridViewSwitches.Rows.Item(417).Cells(2).Value = "WX+T  R"
        MainClass.DataGridViewSwitches.Rows.Item(418).Cells(2).Value = "MAP R"
        MainClass.DataGridViewSwitches.Rows.Item(419).Cells(2).Value = "CC R"
        MainClass.DataGridViewSwitches.Rows.Item(420).Cells(2).Value = "Tilt Knob A Left"
        ' The four tilt knob halves take XU to XX: A then B for the left knob, then A then B for
        ' the right knob. This is the last run of the weather radar block.
        MainClass.DataGridViewSwitches.Rows.Item(421).Cells(2).Value = "Tilt Knob B Left"
        MainClass.DataGridViewSwitches.Rows.Item(422).Cells(2).Value = "Tilt Knob A Right"
        MainClass.DataGridViewSwitches.Rows.Item(423).Cells(2).Value = "Tilt Knob B Right"
        MainClass.DataGridViewSwitches.Rows.Item(424).Cells(2).Value = ""

        MainClass.DataGridViewSwitches.Rows.Item(425).Cells(2).Value = "ATC Panel"
        ' "XPender" on row 426 and "Xpender Code Selector Knob A" to "D" on rows 431 to 434 differ
        ' in the case of the P. A case-sensitive search for "Xpender" therefore misses row 426.
        MainClass.DataGridViewSwitches.Rows.Item(426).Cells(2).Value = "XPender"
        MainClass.DataGridViewSwitches.Rows.Item(427).Cells(2).Value = "ALT Source"
        MainClass.DataGridViewSwitches.Rows.Item(428).Cells(2).Value = "Ident"
        MainClass.DataGridViewSwitches.Rows.Item(429).Cells(2).Value = "TCAS Selector"
        MainClass.DataGridViewSwitches.Rows.Item(430).Cells(2).Value = "TCAS Test"
        MainClass.DataGridViewSwitches.Rows.Item(431).Cells(2).Value = "Xpender Code Selector Knob A"
        MainClass.DataGridViewSwitches.Rows.Item(432).Cells(2).Value = "Xpender Code Selector Knob B"
        MainClass.DataGridViewSwitches.Rows.Item(433).Cells(2).Value = "Xpender Code Selector Knob C"
        MainClass.DataGridViewSwitches.Rows.Item(434).Cells(2).Value = "Xpender Code Selector Knob D"
        MainClass.DataGridViewSwitches.Rows.Item(435).Cells(2).Value = ""


        MainClass.DataGridViewSwitches.Rows.Item(436).Cells(2).Value = "Rudder Pannel"
        ' The rudder panel's four labelled switches on rows 437 to 440 take YH to YK, one per row
        ' in label order.
        MainClass.DataGridViewSwitches.Rows.Item(437).Cells(2).Value = "Aileron Contrall"
        MainClass.DataGridViewSwitches.Rows.Item(438).Cells(2).Value = "Rudder Trim"
        MainClass.DataGridViewSwitches.Rows.Item(439).Cells(2).Value = "STAB Trim Switch"
        MainClass.DataGridViewSwitches.Rows.Item(440).Cells(2).Value = "FLT DK Door"



        ' This separator holds two spaces between tabs, four characters in all. It becomes empty
        ' only after both tabs and spaces are stripped.
        MainClass.DataGridViewSwitches.Rows.Item(442).Cells(2).Value = vbTab & "  " & vbTab
        ' "Additional Control " ends in a space, and its code cell gets the empty string rather
        ' than tabs. The four switches on rows 444 to 447, below it, are the highest rows of this
        ' grid.
        MainClass.DataGridViewSwitches.Rows.Item(443).Cells(2).Value = "Additional Control "
        MainClass.DataGridViewSwitches.Rows.Item(444).Cells(2).Value = "Alt Horn Cutout Button"
        MainClass.DataGridViewSwitches.Rows.Item(445).Cells(2).Value = "Trim Air Switch"
        MainClass.DataGridViewSwitches.Rows.Item(446).Cells(2).Value = "Ovht Test Switch"
        MainClass.DataGridViewSwitches.Rows.Item(447).Cells(2).Value = "Compass Light Switch"

        'Segment Disply 


        MainClass.DataGridViewSegmentDisp.Rows(0).Cells(2).Value = "Overhead"
        ' The segment grid starts at row 0. The row above uses Rows(0), which is the
        ' default-property form of Rows.Item(0) and reaches the same row. The highest index is 44,
        ' so the grid needs 45 rows.
        MainClass.DataGridViewSegmentDisp.Rows.Item(1).Cells(2).Value = "IRS Pannel"

        ' The two IRS displays on rows 2 and 3 take AA and AB, the first pairs of the shared
        ' letter sequence. The annunciator grid continues with AC on its row 3.
        MainClass.DataGridViewSegmentDisp.Rows.Item(2).Cells(2).Value = "Irs Display Left Segment Display"
        MainClass.DataGridViewSegmentDisp.Rows.Item(3).Cells(2).Value = "Irs Display right Segment Display"
        MainClass.DataGridViewSegmentDisp.Rows.Item(4).Cells(2).Value = ""


        ' "OH Electrical " is written with its trailing space here, exactly as on annunciator row
        ' 68 and switch row 76.
        MainClass.DataGridViewSegmentDisp.Rows.Item(5).Cells(2).Value = "OH Electrical "
        ' The six metering displays are arranged as two rows of three. Their codes run CS, CT and
        ' CU across the upper row, then CV, CW and CX across the lower row, left to right,
        ' matching the order of these labels.
        MainClass.DataGridViewSegmentDisp.Rows.Item(6).Cells(2).Value = "Metering Pannel_1 (Upper Left)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(7).Cells(2).Value = "Metering Pannel_2 (Upper Middle)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(8).Cells(2).Value = "Metering Pannel_3 (Upper Right)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(9).Cells(2).Value = "Metering Pannel_4 (Lower Left)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(10).Cells(2).Value = "Metering Pannel_5 (Lower Middle)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(11).Cells(2).Value = "Metering Pannel_6 (Lower Right)"
        MainClass.DataGridViewSegmentDisp.Rows.Item(12).Cells(2).Value = ""

        MainClass.DataGridViewSegmentDisp.Rows.Item(13).Cells(2).Value = "OH Presarization  Area"
        ' "Flt Alt" and "Land Alt" on rows 14 and 15 are this grid's only pressurization displays.
        ' Row 16 is written by neither pass, and row 17 is the MCP heading.
        MainClass.DataGridViewSegmentDisp.Rows.Item(14).Cells(2).Value = "Flt Alt"
        MainClass.DataGridViewSegmentDisp.Rows.Item(15).Cells(2).Value = "Land Alt"


        MainClass.DataGridViewSegmentDisp.Rows.Item(17).Cells(2).Value = "MCP"
        ' The MCP displays take the letters the MCP lights skip. Course 1 is LG, Air Speed LK,
        ' Heading LO, Altitude LT, Vertical Speed LW and Course 2 MC.
        MainClass.DataGridViewSegmentDisp.Rows.Item(18).Cells(2).Value = "Course 1"
        MainClass.DataGridViewSegmentDisp.Rows.Item(19).Cells(2).Value = "Air Speed"
        MainClass.DataGridViewSegmentDisp.Rows.Item(20).Cells(2).Value = "Heading"
        MainClass.DataGridViewSegmentDisp.Rows.Item(21).Cells(2).Value = "Altitude"
        MainClass.DataGridViewSegmentDisp.Rows.Item(22).Cells(2).Value = "Vertical Speed"
        MainClass.DataGridViewSegmentDisp.Rows.Item(23).Cells(2).Value = "Course 2"



        ' "Pedistrail Pannel" is spelled differently from the "Pedestal Pannel " heading in the
        ' annunciator and switch grids, and it has no trailing space. Row 24, above it, is written
        ' by neither pass.
        MainClass.DataGridViewSegmentDisp.Rows.Item(25).Cells(2).Value = "Pedistrail Pannel"
        MainClass.DataGridViewSegmentDisp.Rows.Item(26).Cells(2).Value = "Com caption side"
        ' The captain COM block has six displays, ZA to ZF, including two ADF rows. The F/O block
        ' has four, ZG to ZJ, because it has no ADF rows.
        MainClass.DataGridViewSegmentDisp.Rows.Item(27).Cells(2).Value = "Active Com Freq"
        MainClass.DataGridViewSegmentDisp.Rows.Item(28).Cells(2).Value = "Standby Com Freq "
        MainClass.DataGridViewSegmentDisp.Rows.Item(29).Cells(2).Value = "Nav Active"
        MainClass.DataGridViewSegmentDisp.Rows.Item(30).Cells(2).Value = "NAV Stand By"
        MainClass.DataGridViewSegmentDisp.Rows.Item(31).Cells(2).Value = "ADF Active "
        MainClass.DataGridViewSegmentDisp.Rows.Item(32).Cells(2).Value = "ADF Stand By"
        MainClass.DataGridViewSegmentDisp.Rows.Item(33).Cells(2).Value = ""


        MainClass.DataGridViewSegmentDisp.Rows.Item(34).Cells(2).Value = "Com F/O side"
        ' The F/O COM block on rows 35 to 38 repeats the first four captain labels exactly,
        ' including the trailing space of "Standby Com Freq ", eight rows below the captain's rows
        ' 27 to 30.
        MainClass.DataGridViewSegmentDisp.Rows.Item(35).Cells(2).Value = "Active Com Freq"
        MainClass.DataGridViewSegmentDisp.Rows.Item(36).Cells(2).Value = "Standby Com Freq "
        MainClass.DataGridViewSegmentDisp.Rows.Item(37).Cells(2).Value = "Nav Active"
        MainClass.DataGridViewSegmentDisp.Rows.Item(38).Cells(2).Value = "NAV Stand By"
        ' Row 39 is blanked with a single space in both the label and the code, while rows 4, 12
        ' and 33 use the empty string. An emptiness test must trim before it compares.
        MainClass.DataGridViewSegmentDisp.Rows.Item(39).Cells(2).Value = " "


        ' "Genaral Area" on row 40 is a heading with no code. "XPND - Transponser Freq." on row 41
        ' gets ZK, and row 42 is written by neither pass.
        MainClass.DataGridViewSegmentDisp.Rows.Item(40).Cells(2).Value = "Genaral Area"
        MainClass.DataGridViewSegmentDisp.Rows.Item(41).Cells(2).Value = "XPND - Transponser Freq."

        MainClass.DataGridViewSegmentDisp.Rows.Item(43).Cells(2).Value = "Additional Variable"
        MainClass.DataGridViewSegmentDisp.Rows.Item(44).Cells(2).Value = "Electrical Metering Panel"

        ' Segment codes are written after the labels, tied to them only by row index, just as in
        ' the other grids. Heading rows 1, 5, 13, 25, 26, 34, 40 and 43 get no code.
        MainClass.DataGridViewSegmentDisp.Rows.Item(2).Cells(4).Value = "AA"
        MainClass.DataGridViewSegmentDisp.Rows.Item(3).Cells(4).Value = "AB"
        MainClass.DataGridViewSegmentDisp.Rows.Item(4).Cells(4).Value = ""

        MainClass.DataGridViewSegmentDisp.Rows.Item(6).Cells(4).Value = "CS"
        MainClass.DataGridViewSegmentDisp.Rows.Item(7).Cells(4).Value = "CT"
        MainClass.DataGridViewSegmentDisp.Rows.Item(8).Cells(4).Value = "CU"
        MainClass.DataGridViewSegmentDisp.Rows.Item(9).Cells(4).Value = "CV"
        MainClass.DataGridViewSegmentDisp.Rows.Item(10).Cells(4).Value = "CW"
        MainClass.DataGridViewSegmentDisp.Rows.Item(11).Cells(4).Value = "CX"
        MainClass.DataGridViewSegmentDisp.Rows.Item(12).Cells(4).Value = ""

        ' GG and GH continue the annunciator's pressurization codes, which end at GF on row 163.
        ' The lights and displays for this area therefore have consecutive letters.
        MainClass.DataGridViewSegmentDisp.Rows.Item(14).Cells(4).Value = "GG"
        MainClass.DataGridViewSegmentDisp.Rows.Item(15).Cells(4).Value = "GH"


        ' The MCP heading is the one heading in this grid whose code cell gets text: the three
        ' letters "MCP". Every other value in this column is two characters or blank, so a reader
        ' that expects two letters after trimming finds three here.
        MainClass.DataGridViewSegmentDisp.Rows.Item(17).Cells(4).Value = "MCP"
        MainClass.DataGridViewSegmentDisp.Rows.Item(18).Cells(4).Value = "LG"
        MainClass.DataGridViewSegmentDisp.Rows.Item(19).Cells(4).Value = "LK"
        MainClass.DataGridViewSegmentDisp.Rows.Item(20).Cells(4).Value = "LO"
        MainClass.DataGridViewSegmentDisp.Rows.Item(21).Cells(4).Value = "LT"
        MainClass.DataGridViewSegmentDisp.Rows.Item(22).Cells(4).Value = "LW"
        MainClass.DataGridViewSegmentDisp.Rows.Item(23).Cells(4).Value = "MC"

        ' The captain COM codes ZA to ZF follow the label order on rows 27 to 32. For COM, NAV and
        ' ADF in turn, each active display comes directly before its standby display.
        MainClass.DataGridViewSegmentDisp.Rows.Item(27).Cells(4).Value = "ZA"
        MainClass.DataGridViewSegmentDisp.Rows.Item(28).Cells(4).Value = "ZB"
        MainClass.DataGridViewSegmentDisp.Rows.Item(29).Cells(4).Value = "ZC"
        MainClass.DataGridViewSegmentDisp.Rows.Item(30).Cells(4).Value = "ZD"
        MainClass.DataGridViewSegmentDisp.Rows.Item(31).Cells(4).Value = "ZE"
        MainClass.DataGridViewSegmentDisp.Rows.Item(32).Cells(4).Value = "ZF"
        MainClass.DataGridViewSegmentDisp.Rows.Item(33).Cells(4).Value = ""


        ' ZG to ZJ on rows 35 to 38 follow the same active-then-standby order for COM and NAV. Row
        ' 39's code is a single space.
        MainClass.DataGridViewSegmentDisp.Rows.Item(35).Cells(4).Value = "ZG"
        MainClass.DataGridViewSegmentDisp.Rows.Item(36).Cells(4).Value = "ZH"
        MainClass.DataGridViewSegmentDisp.Rows.Item(37).Cells(4).Value = "ZI"
        MainClass.DataGridViewSegmentDisp.Rows.Item(38).Cells(4).Value = "ZJ"
        MainClass.DataGridViewSegmentDisp.Rows.Item(39).Cells(4).Value = " "

        ' XPND is ZK and the extra electrical metering display on row 44 is ZL. These extend the
        ' ZA to ZJ com displays. Row 44 is the highest row the segment grid needs.
        MainClass.DataGridViewSegmentDisp.Rows.Item(41).Cells(4).Value = "ZK"

        ' With ZL, the Z run covers ZA to ZL: twelve codes on rows 27 to 44. ZM to ZZ are written
        ' by no grid in this method.
        MainClass.DataGridViewSegmentDisp.Rows.Item(44).Cells(4).Value = "ZL"


        'Gauges Form 
        MainClass.DataGridViewGauges.Rows.Item(0).Cells(2).Value = "Overhead"

        ' The gauge grid starts its headings at row 0, like the switch and segment grids. Its
        ' highest row is 24, so it needs 25 rows. Only rows that name a gauge get a code; heading
        ' and blank rows keep column 4 as it was.
        MainClass.DataGridViewGauges.Rows.Item(1).Cells(2).Value = "AFT Genaral"
        MainClass.DataGridViewGauges.Rows.Item(2).Cells(2).Value = "Crew Oxy Pressure Gauge"
        MainClass.DataGridViewGauges.Rows.Item(3).Cells(2).Value = ""

        MainClass.DataGridViewGauges.Rows.Item(4).Cells(2).Value = "Fual Contrall Area"
        ' "Fual Tepmp" is the only gauge in its section (row 5, $B). Its heading, "Fual Contrall
        ' Area", differs from the "OH Fual " heading used in the annunciator and switch grids.
        MainClass.DataGridViewGauges.Rows.Item(5).Cells(2).Value = "Fual Tepmp"
        MainClass.DataGridViewGauges.Rows.Item(6).Cells(2).Value = ""

        MainClass.DataGridViewGauges.Rows.Item(7).Cells(2).Value = "OH APU  Area"
        MainClass.DataGridViewGauges.Rows.Item(8).Cells(2).Value = "EGT Gauge"
        MainClass.DataGridViewGauges.Rows.Item(9).Cells(2).Value = ""

        MainClass.DataGridViewGauges.Rows.Item(10).Cells(2).Value = "OH A/C  Area"
        MainClass.DataGridViewGauges.Rows.Item(11).Cells(2).Value = "Air Tempature "
        ' The two duct pressure needles on rows 12 and 13 are listed as separate gauges with codes
        ' $E and $F, and so are the two altitude needles on rows 16 and 17 ($G and $H). An
        ' instrument with two needles therefore takes two rows.
        MainClass.DataGridViewGauges.Rows.Item(12).Cells(2).Value = "Duct Press_Ndel_1"
        MainClass.DataGridViewGauges.Rows.Item(13).Cells(2).Value = "Duct Press_Ndel_2"
        MainClass.DataGridViewGauges.Rows.Item(14).Cells(2).Value = ""

        MainClass.DataGridViewGauges.Rows.Item(15).Cells(2).Value = "OH Presarization  Area"
        MainClass.DataGridViewGauges.Rows.Item(16).Cells(2).Value = "Alt Pressure Gauge Ndl_1"
        MainClass.DataGridViewGauges.Rows.Item(17).Cells(2).Value = "Alt Pressure Gauge Ndl_2"
        MainClass.DataGridViewGauges.Rows.Item(18).Cells(2).Value = "Press Diff Gauge"
        ' "Manual Valve " ends in a space and is the last overhead gauge, $J. Row 20 is written by
        ' neither pass, and the front panel starts on row 21.
        MainClass.DataGridViewGauges.Rows.Item(19).Cells(2).Value = "Manual Valve "

        MainClass.DataGridViewGauges.Rows.Item(21).Cells(2).Value = "Front Pannel"
        ' The left and right flaps gauges on rows 22 and 23 take $K and $L, left first.
        MainClass.DataGridViewGauges.Rows.Item(22).Cells(2).Value = "Flaps Gauge L"
        MainClass.DataGridViewGauges.Rows.Item(23).Cells(2).Value = "Flaps Gauge R"
        ' "Break Pressure Gauge " ends in a space. Row 24 is the highest gauge row, and its code,
        ' $M, is the last gauge code.
        MainClass.DataGridViewGauges.Rows.Item(24).Cells(2).Value = "Break Pressure Gauge "

        ' Gauge codes are "$" plus one letter, $A to $M in row order. None of the two-letter codes
        ' in the other grids starts with "$". Row 11's value is "$D ", three characters with a
        ' trailing space, so trim it before comparing.
        MainClass.DataGridViewGauges.Rows.Item(2).Cells(4).Value = "$A"
        ' Only thirteen rows receive a code: 2, 5, 8, 11, 12, 13, 16, 17, 18, 19, 22, 23 and 24,
        ' in that order. The letters advance by one per coded row regardless of how many heading
        ' or blank rows lie between them.
        MainClass.DataGridViewGauges.Rows.Item(5).Cells(4).Value = "$B"
        MainClass.DataGridViewGauges.Rows.Item(8).Cells(4).Value = "$C"
        MainClass.DataGridViewGauges.Rows.Item(11).Cells(4).Value = "$D "
        MainClass.DataGridViewGauges.Rows.Item(12).Cells(4).Value = "$E"
        MainClass.DataGridViewGauges.Rows.Item(13).Cells(4).Value = "$F"
        MainClass.DataGridViewGauges.Rows.Item(16).Cells(4).Value = "$G"
        MainClass.DataGridViewGauges.Rows.Item(17).Cells(4).Value = "$H"
        MainClass.DataGridViewGauges.Rows.Item(18).Cells(4).Value = "$I"
        MainClass.DataGridViewGauges.Rows.Item(19).Cells(4).Value = "$J"
        MainClass.DataGridViewGauges.Rows.Item(22).Cells(4).Value = "$K"
        MainClass.DataGridViewGauges.Rows.Item(23).Cells(4).Value = "$L"
        MainClass.DataGridViewGauges.Rows.Item(24).Cells(4).Value = "$M"

        ' The switch codes continue the shared sequence. The annunciator overhead codes end at GF,
        ' the segment pressurization displays take GG and GH, and the switches start at GL. Header
        ' and blank rows are vbTab & "" & vbTab, which is two tabs and not an empty string.
        MainClass.DataGridViewSwitches.Rows.Item(0).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(1).Cells(4).Value = vbTab & "" & vbTab
        ' GL to GQ follow the segment grid's GG and GH. Upper-case GI, GJ and GK are written by no
        ' grid in this method, although "Gi", "Gj" and "Gk" appear on rows 46 to 48 of this grid.
        MainClass.DataGridViewSwitches.Rows.Item(2).Cells(4).Value = vbTab & " GL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(3).Cells(4).Value = vbTab & " GM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(4).Cells(4).Value = vbTab & " GN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(5).Cells(4).Value = vbTab & " GO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(6).Cells(4).Value = vbTab & " GP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(7).Cells(4).Value = vbTab & " GQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(8).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(9).Cells(4).Value = vbTab & "" & vbTab
        ' Le Devices Test and Service Inter Phone take GR and GS. They continue straight on from
        ' GQ on row 7, across the blank and heading rows 8 and 9.
        MainClass.DataGridViewSwitches.Rows.Item(10).Cells(4).Value = vbTab & " GR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(11).Cells(4).Value = vbTab & " GS " & vbTab
        ' The general-area codes jump from GS to HM to HR, and HK and HL come after them. Search
        ' every grid for a free letter pair rather than taking the next one after the last row.
        MainClass.DataGridViewSwitches.Rows.Item(12).Cells(4).Value = vbTab & " HM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(13).Cells(4).Value = vbTab & " HN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(14).Cells(4).Value = vbTab & " HO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(15).Cells(4).Value = vbTab & " HP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(16).Cells(4).Value = vbTab & " HQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(17).Cells(4).Value = vbTab & " HR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(18).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(19).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(20).Cells(4).Value = vbTab & " HK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(21).Cells(4).Value = vbTab & " HL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(22).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(23).Cells(4).Value = vbTab & "" & vbTab
        ' GT and GU, for Mic VHF_1 and VHF_2, pick up the upper-case G run again after GS on row
        ' 11. The H codes on rows 12 to 21 lie between them in row order.
        MainClass.DataGridViewSwitches.Rows.Item(24).Cells(4).Value = vbTab & " GT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(25).Cells(4).Value = vbTab & " GU " & vbTab
        ' " Gv " on row 26 and " GV " on row 27 differ only in case. They are two separate codes,
        ' so a case-insensitive comparison would merge Mic Selector VHF_3 with Mic Selector HF_1.
        MainClass.DataGridViewSwitches.Rows.Item(26).Cells(4).Value = vbTab & " Gv " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(27).Cells(4).Value = vbTab & " GV " & vbTab
        ' GW to GZ go to Mic HF_2, FLT, SVC and PA on rows 28 to 31. Their COM counterparts eight
        ' rows lower, on rows 36 to 39, take the same letters with a lower-case second letter (Gw
        ' to Gz). COM VHF_1 on row 32 does the same: "Gt" against Mic VHF_1's "GT" on row 24.
        MainClass.DataGridViewSwitches.Rows.Item(28).Cells(4).Value = vbTab & " GW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(29).Cells(4).Value = vbTab & " GX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(30).Cells(4).Value = vbTab & " GY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(31).Cells(4).Value = vbTab & " GZ " & vbTab
        ' Row 32 has no space before its closing tab, and neither does row 34 (" Ga"). Their
        ' neighbours have one. Once spaces and tabs are stripped, all of them reduce to the two
        ' letters, e.g. "Gt".
        MainClass.DataGridViewSwitches.Rows.Item(32).Cells(4).Value = vbTab & " Gt" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(33).Cells(4).Value = vbTab & " Gb " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(34).Cells(4).Value = vbTab & " Ga" & vbTab
        ' "Gc" on row 35 equals, ignoring case, the annunciator's GC on row 160, "Auto Faild".
        ' This grid's mixed-case codes collide with codes in other grids as well as in this one.
        MainClass.DataGridViewSwitches.Rows.Item(35).Cells(4).Value = vbTab & " Gc " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(36).Cells(4).Value = vbTab & " Gw " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(37).Cells(4).Value = vbTab & " Gx " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(38).Cells(4).Value = vbTab & " Gy " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(39).Cells(4).Value = vbTab & " Gz " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(40).Cells(4).Value = vbTab & " Gd " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(41).Cells(4).Value = vbTab & " Gm " & vbTab
        ' "Gd", "Ge" and "Gf" on rows 40, 42 and 43 match the annunciator's GD, GE and GF (rows
        ' 161 to 163) when case is ignored. "Gg" and "Gh" on rows 44 and 45 likewise match the
        ' segment grid's GG and GH.
        MainClass.DataGridViewSwitches.Rows.Item(42).Cells(4).Value = vbTab & " Ge " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(43).Cells(4).Value = vbTab & " Gf " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(44).Cells(4).Value = vbTab & " Gg " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(45).Cells(4).Value = vbTab & " Gh " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(46).Cells(4).Value = vbTab & " Gi " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(47).Cells(4).Value = vbTab & " Gj " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(48).Cells(4).Value = vbTab & " Gk " & vbTab
        ' HJ on row 49 (ALT-Norm) is the lowest H code used, yet it comes after HK to HR in row
        ' order. HA to HI are written by no grid in this method, so the H codes actually in use
        ' are HJ to HZ, spread over rows 12 to 61.
        MainClass.DataGridViewSwitches.Rows.Item(49).Cells(4).Value = vbTab & " HJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(50).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(51).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(52).Cells(4).Value = vbTab & " HS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(53).Cells(4).Value = vbTab & " HT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(54).Cells(4).Value = vbTab & " HU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(55).Cells(4).Value = vbTab & " HV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(56).Cells(4).Value = vbTab & " HW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(57).Cells(4).Value = vbTab & " HX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(58).Cells(4).Value = vbTab & " HY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(59).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(60).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(61).Cells(4).Value = vbTab & " HZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(62).Cells(4).Value = vbTab & " IA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(63).Cells(4).Value = vbTab & " IB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(64).Cells(4).Value = vbTab & " IC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(65).Cells(4).Value = vbTab & " ID " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(66).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(67).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(68).Cells(4).Value = vbTab & " IE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(69).Cells(4).Value = vbTab & " IF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(70).Cells(4).Value = vbTab & " IG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(71).Cells(4).Value = vbTab & " IH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(72).Cells(4).Value = vbTab & " II " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(73).Cells(4).Value = vbTab & " IJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(74).Cells(4).Value = vbTab & " IK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(75).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(76).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(77).Cells(4).Value = vbTab & " IL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(78).Cells(4).Value = vbTab & " IM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(79).Cells(4).Value = vbTab & " IN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(80).Cells(4).Value = vbTab & " IO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(81).Cells(4).Value = vbTab & " IP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(82).Cells(4).Value = vbTab & " IQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(83).Cells(4).Value = vbTab & " IR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(84).Cells(4).Value = vbTab & " IS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(85).Cells(4).Value = vbTab & " IT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(86).Cells(4).Value = vbTab & " IU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(87).Cells(4).Value = vbTab & " IV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(88).Cells(4).Value = vbTab & " IW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(89).Cells(4).Value = vbTab & " IX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(90).Cells(4).Value = vbTab & " IY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(91).Cells(4).Value = vbTab & " IZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(92).Cells(4).Value = vbTab & " JA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(93).Cells(4).Value = vbTab & " JB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(94).Cells(4).Value = vbTab & " JC " & vbTab
        ' Wiper Contall_2 takes JC. Counting the APU row's "Jr" separately, the upper-case J codes
        ' run JA to JZ over rows 92 to 151 with every letter used. JY and JZ, though, sit after
        ' the K codes in row order.
        MainClass.DataGridViewSwitches.Rows.Item(95).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(96).Cells(4).Value = vbTab & "" & vbTab
        ' The APU switch code is padded with three spaces on each side instead of tabs, so "   Jr
        ' " is eight characters. Removing only tabs would leave the spaces in place. "Jr" here and
        ' " JR " on row 118 differ only in case.
        MainClass.DataGridViewSwitches.Rows.Item(97).Cells(4).Value = "   Jr   "
        ' Row 98 returns to the tab-wrapped form directly after the space-padded APU row. The two
        ' padding styles therefore alternate row by row at this point, so a reader of this column
        ' must handle both.
        MainClass.DataGridViewSwitches.Rows.Item(98).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(99).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(100).Cells(4).Value = vbTab & " JD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(101).Cells(4).Value = vbTab & " JE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(102).Cells(4).Value = vbTab & " JF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(103).Cells(4).Value = vbTab & " JG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(104).Cells(4).Value = vbTab & " JH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(105).Cells(4).Value = vbTab & " JI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(106).Cells(4).Value = vbTab & " JJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(107).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(108).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(109).Cells(4).Value = vbTab & " JK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(110).Cells(4).Value = vbTab & " JL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(111).Cells(4).Value = vbTab & " JM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(112).Cells(4).Value = vbTab & " JN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(113).Cells(4).Value = vbTab & " JO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(114).Cells(4).Value = vbTab & " JP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(115).Cells(4).Value = vbTab & " JQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(116).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(117).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(118).Cells(4).Value = vbTab & " JR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(119).Cells(4).Value = vbTab & " JS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(120).Cells(4).Value = vbTab & " JT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(121).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(122).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(123).Cells(4).Value = vbTab & " JU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(124).Cells(4).Value = vbTab & " JV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(125).Cells(4).Value = vbTab & " JW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(126).Cells(4).Value = vbTab & " JX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(127).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(128).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(129).Cells(4).Value = vbTab & " KA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(130).Cells(4).Value = vbTab & " KB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(131).Cells(4).Value = vbTab & " KC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(132).Cells(4).Value = vbTab & " KD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(133).Cells(4).Value = vbTab & " KE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(134).Cells(4).Value = vbTab & " KF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(135).Cells(4).Value = vbTab & " KG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(136).Cells(4).Value = vbTab & " KH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(137).Cells(4).Value = vbTab & " KI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(138).Cells(4).Value = vbTab & " KJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(139).Cells(4).Value = vbTab & " KK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(140).Cells(4).Value = vbTab & " KL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(141).Cells(4).Value = vbTab & " KM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(142).Cells(4).Value = vbTab & "" & vbTab

        ' The pressurization switches take KN to KQ. The cockpit voice recorder switches on rows
        ' 150 and 151 take JY and JZ, which are earlier letters than KN to KQ.
        MainClass.DataGridViewSwitches.Rows.Item(144).Cells(4).Value = vbTab & " KN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(145).Cells(4).Value = vbTab & " KO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(146).Cells(4).Value = vbTab & " KP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(147).Cells(4).Value = vbTab & " KQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(148).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(149).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(150).Cells(4).Value = vbTab & " JY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(151).Cells(4).Value = vbTab & " JZ " & vbTab


        ' The forward overhead heading row gets a single vbTab, which is one character. Other
        ' heading rows in this grid get two tabs or a tab-wrapped empty string. A test for "no
        ' code" has to strip tabs first.
        MainClass.DataGridViewSwitches.Rows.Item(153).Cells(4).Value = vbTab
        ' The lighting switches use an upper-case A followed by a lower-case letter, Ab to Aq, one
        ' per row from 154 to 169. The segment grid's row 3 holds "AB", which differs from "Ab"
        ' only in case.
        MainClass.DataGridViewSwitches.Rows.Item(154).Cells(4).Value = vbTab & "Ab" & vbTab
        ' "Ac" to "Aq" on rows 155 to 169 match, ignoring case, the annunciator's AC to AK (rows 3
        ' to 11), AL and AM (rows 14 and 15) and AN to AQ (rows 32 to 35). For example, "Aj" on
        ' row 162 against "AJ" on annunciator row 10.
        MainClass.DataGridViewSwitches.Rows.Item(155).Cells(4).Value = vbTab & "Ac" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(156).Cells(4).Value = vbTab & "Ad" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(157).Cells(4).Value = vbTab & "Ae" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(158).Cells(4).Value = vbTab & "Af" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(159).Cells(4).Value = vbTab & "Ag" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(160).Cells(4).Value = vbTab & "Ah" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(161).Cells(4).Value = vbTab & "Ai" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(162).Cells(4).Value = vbTab & "Aj" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(163).Cells(4).Value = vbTab & "Ak" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(164).Cells(4).Value = vbTab & "Al" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(165).Cells(4).Value = vbTab & "Am" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(166).Cells(4).Value = vbTab & "An" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(167).Cells(4).Value = vbTab & "Ao" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(168).Cells(4).Value = vbTab & "Ap" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(169).Cells(4).Value = vbTab & "Aq" & vbTab

        ' The "Front Panel" and "Caption EFIS" headings on rows 171 and 172 get two tabs, as do
        ' the F/O EFIS headings on rows 194 and 195.
        MainClass.DataGridViewSwitches.Rows.Item(171).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(172).Cells(4).Value = vbTab & "" & vbTab
        ' The captain EFIS switches run over rows 173 to 193, which is 21 rows and 21 codes from
        ' MN to NI. The F/O block on rows 196 to 216 keeps the same order of functions. The nth
        ' captain switch and the nth F/O switch are therefore 23 rows apart, e.g. CPT_MINIMUMS on
        ' row 173 and F/O_MINIMUMS on row 196.
        MainClass.DataGridViewSwitches.Rows.Item(173).Cells(4).Value = vbTab & " MN " & vbTab
        ' MP follows MN from row 173, and MO is written by no grid in this method. The F/O block
        ' likewise skips ON after OM, so the captain and F/O EFIS blocks have the same gap at the
        ' same position.
        MainClass.DataGridViewSwitches.Rows.Item(174).Cells(4).Value = vbTab & " MP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(175).Cells(4).Value = vbTab & " MQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(176).Cells(4).Value = vbTab & " MR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(177).Cells(4).Value = vbTab & " MS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(178).Cells(4).Value = vbTab & " MT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(179).Cells(4).Value = vbTab & " MU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(180).Cells(4).Value = vbTab & " MV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(181).Cells(4).Value = vbTab & " MW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(182).Cells(4).Value = vbTab & " MX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(183).Cells(4).Value = vbTab & " MY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(184).Cells(4).Value = vbTab & " MZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(185).Cells(4).Value = vbTab & " NA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(186).Cells(4).Value = vbTab & " NB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(187).Cells(4).Value = vbTab & " NC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(188).Cells(4).Value = vbTab & " ND " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(189).Cells(4).Value = vbTab & " NE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(190).Cells(4).Value = vbTab & " NF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(191).Cells(4).Value = vbTab & " NG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(192).Cells(4).Value = vbTab & " NH " & vbTab
        ' NI ends the captain EFIS codes. NJ and NK are written by no grid here, and the MCP
        ' switches resume at NL on row 229.
        MainClass.DataGridViewSwitches.Rows.Item(193).Cells(4).Value = vbTab & " NI " & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(194).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(195).Cells(4).Value = vbTab & "" & vbTab
        ' The F/O EFIS codes OM to PH follow the captain's block row for row, 23 rows later.
        ' Moving an item on one side means moving its counterpart on the other side by the same
        ' amount.
        MainClass.DataGridViewSwitches.Rows.Item(196).Cells(4).Value = vbTab & " OM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(197).Cells(4).Value = vbTab & " OO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(198).Cells(4).Value = vbTab & " OP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(199).Cells(4).Value = vbTab & " OQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(200).Cells(4).Value = vbTab & " OR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(201).Cells(4).Value = vbTab & " OS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(202).Cells(4).Value = vbTab & " OT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(203).Cells(4).Value = vbTab & " OU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(204).Cells(4).Value = vbTab & " OV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(205).Cells(4).Value = vbTab & " OW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(206).Cells(4).Value = vbTab & " OX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(207).Cells(4).Value = vbTab & " OY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(208).Cells(4).Value = vbTab & " OZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(209).Cells(4).Value = vbTab & " PA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(210).Cells(4).Value = vbTab & " PB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(211).Cells(4).Value = vbTab & " PC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(212).Cells(4).Value = vbTab & " PD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(213).Cells(4).Value = vbTab & " PE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(214).Cells(4).Value = vbTab & " PF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(215).Cells(4).Value = vbTab & " PG " & vbTab
        ' PH ends the F/O EFIS codes. PI and PJ are written by no grid here, and PK is used by the
        ' annunciator's lower front panel on its row 206.
        MainClass.DataGridViewSwitches.Rows.Item(216).Cells(4).Value = vbTab & " PH " & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(217).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(218).Cells(4).Value = vbTab & "" & vbTab
        ' The captain skip switches MK, ML and MM have first-officer twins Mk, Ml and Mm on rows
        ' 224 to 226. The same upper/lower case pairing is used for the fire and master caution
        ' lights in the annunciator grid.
        MainClass.DataGridViewSwitches.Rows.Item(219).Cells(4).Value = vbTab & " MK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(220).Cells(4).Value = vbTab & " ML " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(221).Cells(4).Value = vbTab & " MM " & vbTab
        ' vbTab & vbTab and vbTab & "" & vbTab produce the same two-character string, because
        ' concatenating "" adds nothing. Rows 217 and 222 therefore hold equal values even though
        ' they are written differently.
        MainClass.DataGridViewSwitches.Rows.Item(222).Cells(4).Value = vbTab & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(223).Cells(4).Value = vbTab & vbTab
        ' "Mk", "Ml" and "Mm" are wrapped in tabs with no spaces inside, so each is four
        ' characters, while " MK " to " MM " on rows 219 to 221 are six. Stripping both tabs and
        ' spaces reduces all six to two letters.
        MainClass.DataGridViewSwitches.Rows.Item(224).Cells(4).Value = vbTab & "Mk" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(225).Cells(4).Value = vbTab & "Ml" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(226).Cells(4).Value = vbTab & "Mm" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(227).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(228).Cells(4).Value = vbTab & vbTab

        ' The MCP switches run from NL to OL over rows 229 to 255. That is 27 codes for 27 rows:
        ' NL to NZ is 15 and OA to OL is 12.
        MainClass.DataGridViewSwitches.Rows.Item(229).Cells(4).Value = vbTab & " NL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(230).Cells(4).Value = vbTab & " NM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(231).Cells(4).Value = vbTab & " NN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(232).Cells(4).Value = vbTab & " NO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(233).Cells(4).Value = vbTab & " NP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(234).Cells(4).Value = vbTab & " NQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(235).Cells(4).Value = vbTab & " NR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(236).Cells(4).Value = vbTab & " NS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(237).Cells(4).Value = vbTab & " NT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(238).Cells(4).Value = vbTab & " NU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(239).Cells(4).Value = vbTab & " NV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(240).Cells(4).Value = vbTab & " NW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(241).Cells(4).Value = vbTab & " NX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(242).Cells(4).Value = vbTab & " NY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(243).Cells(4).Value = vbTab & " NZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(244).Cells(4).Value = vbTab & " OA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(245).Cells(4).Value = vbTab & " OB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(246).Cells(4).Value = vbTab & " OC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(247).Cells(4).Value = vbTab & " OD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(248).Cells(4).Value = vbTab & " OE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(249).Cells(4).Value = vbTab & " OF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(250).Cells(4).Value = vbTab & " OG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(251).Cells(4).Value = vbTab & " OH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(252).Cells(4).Value = vbTab & " OI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(253).Cells(4).Value = vbTab & " OJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(254).Cells(4).Value = vbTab & " OK " & vbTab
        ' OL on row 255 is the last MCP switch code. The next letter pair, OM, belongs to the F/O
        ' EFIS row 196, which is higher up in this grid.
        MainClass.DataGridViewSwitches.Rows.Item(255).Cells(4).Value = vbTab & " OL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(256).Cells(4).Value = vbTab & "" & vbTab

        ' The front panel switches QK to RH cover rows 257 to 280. That is 24 codes for 24 rows:
        ' QK to QZ is 16 and RA to RH is 8. These letters follow on from the lower front panel
        ' lights in the annunciator grid, which end at QI.
        MainClass.DataGridViewSwitches.Rows.Item(257).Cells(4).Value = vbTab & " QK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(258).Cells(4).Value = vbTab & " QL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(259).Cells(4).Value = vbTab & " QM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(260).Cells(4).Value = vbTab & " QN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(261).Cells(4).Value = vbTab & " QO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(262).Cells(4).Value = vbTab & " QP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(263).Cells(4).Value = vbTab & " QQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(264).Cells(4).Value = vbTab & " QR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(265).Cells(4).Value = vbTab & " QS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(266).Cells(4).Value = vbTab & " QT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(267).Cells(4).Value = vbTab & " QU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(268).Cells(4).Value = vbTab & " QV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(269).Cells(4).Value = vbTab & " QW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(270).Cells(4).Value = vbTab & " QX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(271).Cells(4).Value = vbTab & " QY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(272).Cells(4).Value = vbTab & " QZ " & vbTab
        ' RA to RH on rows 273 to 280 continue the front panel run from QZ on row 272. RH is the
        ' last R code written in any grid here.
        MainClass.DataGridViewSwitches.Rows.Item(273).Cells(4).Value = vbTab & " RA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(274).Cells(4).Value = vbTab & " RB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(275).Cells(4).Value = vbTab & " RC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(276).Cells(4).Value = vbTab & " RD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(277).Cells(4).Value = vbTab & " RE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(278).Cells(4).Value = vbTab & " RF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(279).Cells(4).Value = vbTab & " RG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(280).Cells(4).Value = vbTab & " RH " & vbTab


        ' The pedestal and throttle quadrant headings on rows 282 and 283 get the two-tab value.
        ' This matches the annunciator grid's rows 230 and 231, which carry the same two headings.
        MainClass.DataGridViewSwitches.Rows.Item(282).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(283).Cells(4).Value = vbTab & vbTab


        ' The throttle quadrant items take TF to TR over rows 284 to 296, 13 codes in all. The
        ' fire panel takes TS to TY over rows 299 to 305, and the captain COM panel takes TZ to
        ' UK.
        MainClass.DataGridViewSwitches.Rows.Item(284).Cells(4).Value = vbTab & " TF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(285).Cells(4).Value = vbTab & " TG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(286).Cells(4).Value = vbTab & " TH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(287).Cells(4).Value = vbTab & " TI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(288).Cells(4).Value = vbTab & " TJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(289).Cells(4).Value = vbTab & " TK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(290).Cells(4).Value = vbTab & " TL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(291).Cells(4).Value = vbTab & " TM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(292).Cells(4).Value = vbTab & " TN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(293).Cells(4).Value = vbTab & " TO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(294).Cells(4).Value = vbTab & " TP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(295).Cells(4).Value = vbTab & " TQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(296).Cells(4).Value = vbTab & " TR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(297).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(298).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(299).Cells(4).Value = vbTab & " TS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(300).Cells(4).Value = vbTab & " TT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(301).Cells(4).Value = vbTab & " TU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(302).Cells(4).Value = vbTab & " TV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(303).Cells(4).Value = vbTab & " TW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(304).Cells(4).Value = vbTab & " TX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(305).Cells(4).Value = vbTab & " TY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(306).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(307).Cells(4).Value = vbTab & "" & vbTab

        ' TZ to UK on rows 308 to 319 are the captain COM panel's 12 codes, running from the last
        ' T into the U letters without a gap.
        MainClass.DataGridViewSwitches.Rows.Item(308).Cells(4).Value = vbTab & " TZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(309).Cells(4).Value = vbTab & " UA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(310).Cells(4).Value = vbTab & " UB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(311).Cells(4).Value = vbTab & " UC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(312).Cells(4).Value = vbTab & " UD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(313).Cells(4).Value = vbTab & " UE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(314).Cells(4).Value = vbTab & " UF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(315).Cells(4).Value = vbTab & " UG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(316).Cells(4).Value = vbTab & " UH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(317).Cells(4).Value = vbTab & " UI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(318).Cells(4).Value = vbTab & " UJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(319).Cells(4).Value = vbTab & " UK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(320).Cells(4).Value = vbTab & "" & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(321).Cells(4).Value = vbTab & "" & vbTab

        ' The captain NAV panel runs from UL to VH over rows 322 to 344. That is 23 codes: UL to
        ' UZ is 15 and VA to VH is 8. Row 326, "MiC Selector", has its own code (UP), so it is a
        ' switch row and not a heading.
        MainClass.DataGridViewSwitches.Rows.Item(322).Cells(4).Value = vbTab & " UL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(323).Cells(4).Value = vbTab & " UM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(324).Cells(4).Value = vbTab & " UN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(325).Cells(4).Value = vbTab & " UO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(326).Cells(4).Value = vbTab & " UP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(327).Cells(4).Value = vbTab & " UQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(328).Cells(4).Value = vbTab & " UR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(329).Cells(4).Value = vbTab & " US " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(330).Cells(4).Value = vbTab & " UT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(331).Cells(4).Value = vbTab & " UU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(332).Cells(4).Value = vbTab & " UV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(333).Cells(4).Value = vbTab & " UW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(334).Cells(4).Value = vbTab & " UX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(335).Cells(4).Value = vbTab & " UY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(336).Cells(4).Value = vbTab & " UZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(337).Cells(4).Value = vbTab & " VA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(338).Cells(4).Value = vbTab & " VB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(339).Cells(4).Value = vbTab & " VC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(340).Cells(4).Value = vbTab & " VD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(341).Cells(4).Value = vbTab & " VE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(342).Cells(4).Value = vbTab & " VF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(343).Cells(4).Value = vbTab & " VG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(344).Cells(4).Value = vbTab & " VH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(345).Cells(4).Value = vbTab & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(346).Cells(4).Value = vbTab & "" & vbTab
        ' The captain ADF panel takes VI to VM, five codes for rows 347 to 351. The F/O ADF panel
        ' takes WW to XA on rows 393 to 397.
        MainClass.DataGridViewSwitches.Rows.Item(347).Cells(4).Value = vbTab & " VI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(348).Cells(4).Value = vbTab & " VJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(349).Cells(4).Value = vbTab & " VK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(350).Cells(4).Value = vbTab & " VL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(351).Cells(4).Value = vbTab & " VM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(352).Cells(4).Value = vbTab & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(353).Cells(4).Value = vbTab & "" & vbTab

        ' The F/O COM panel codes VN to VY mirror the captain's TZ to UK, with the same 12 items
        ' in the same order. They sit 46 rows later: Switch Active Standby is row 308 on the
        ' captain side and row 354 on the F/O side.
        MainClass.DataGridViewSwitches.Rows.Item(354).Cells(4).Value = vbTab & " VN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(355).Cells(4).Value = vbTab & " VO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(356).Cells(4).Value = vbTab & " VP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(357).Cells(4).Value = vbTab & " VQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(358).Cells(4).Value = vbTab & " VR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(359).Cells(4).Value = vbTab & " VS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(360).Cells(4).Value = vbTab & " VT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(361).Cells(4).Value = vbTab & " VU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(362).Cells(4).Value = vbTab & " VV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(363).Cells(4).Value = vbTab & " VW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(364).Cells(4).Value = vbTab & " VX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(365).Cells(4).Value = vbTab & " VY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(366).Cells(4).Value = vbTab & "" & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(367).Cells(4).Value = vbTab & "" & vbTab

        ' The F/O NAV panel codes VZ to WV mirror the captain's UL to VH, 23 rows each. They are
        ' also 46 rows apart: NAV TEST is row 322 on the captain side and row 368 on the F/O side.
        MainClass.DataGridViewSwitches.Rows.Item(368).Cells(4).Value = vbTab & " VZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(369).Cells(4).Value = vbTab & " WA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(370).Cells(4).Value = vbTab & " WB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(371).Cells(4).Value = vbTab & " WC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(372).Cells(4).Value = vbTab & " WD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(373).Cells(4).Value = vbTab & " WE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(374).Cells(4).Value = vbTab & " WF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(375).Cells(4).Value = vbTab & " WG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(376).Cells(4).Value = vbTab & " WH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(377).Cells(4).Value = vbTab & " WI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(378).Cells(4).Value = vbTab & " WJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(379).Cells(4).Value = vbTab & " WK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(380).Cells(4).Value = vbTab & " WL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(381).Cells(4).Value = vbTab & " WM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(382).Cells(4).Value = vbTab & " WN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(383).Cells(4).Value = vbTab & " WO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(384).Cells(4).Value = vbTab & " WP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(385).Cells(4).Value = vbTab & " WQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(386).Cells(4).Value = vbTab & " WR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(387).Cells(4).Value = vbTab & " WS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(388).Cells(4).Value = vbTab & " WT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(389).Cells(4).Value = vbTab & " WU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(390).Cells(4).Value = vbTab & " WV " & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(391).Cells(4).Value = vbTab & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(392).Cells(4).Value = vbTab & vbTab
        ' WW to XA on rows 393 to 397 continue from the F/O NAV panel's WV on row 390 with no gap.
        ' Blank and heading rows 391 and 392 lie between them.
        MainClass.DataGridViewSwitches.Rows.Item(393).Cells(4).Value = vbTab & " WW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(394).Cells(4).Value = vbTab & " WX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(395).Cells(4).Value = vbTab & " WY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(396).Cells(4).Value = vbTab & " WZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(397).Cells(4).Value = vbTab & " XA " & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(398).Cells(4).Value = vbTab & vbTab
        'Cargo Panel 
        MainClass.DataGridViewSwitches.Rows.Item(399).Cells(4).Value = vbTab & vbTab
        ' The cargo panel's heading row gets two tabs, and the six switches take XB to XG.
        MainClass.DataGridViewSwitches.Rows.Item(400).Cells(4).Value = vbTab & " XB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(401).Cells(4).Value = vbTab & " XC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(402).Cells(4).Value = vbTab & " XD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(403).Cells(4).Value = vbTab & " XE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(404).Cells(4).Value = vbTab & " XF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(405).Cells(4).Value = vbTab & " XG " & vbTab

        MainClass.DataGridViewSwitches.Rows.Item(406).Cells(4).Value = vbTab & vbTab
        'WXRDR 
        MainClass.DataGridViewSwitches.Rows.Item(407).Cells(4).Value = vbTab & vbTab
        ' The weather-radar switches take XI to XX over rows 408 to 423. That is 16 codes, one per
        ' row, in label order from TFR-L to Tilt Knob B Right.
        MainClass.DataGridViewSwitches.Rows.Item(408).Cells(4).Value = vbTab & " XI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(409).Cells(4).Value = vbTab & " XJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(410).Cells(4).Value = vbTab & " XK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(411).Cells(4).Value = vbTab & " XL " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(412).Cells(4).Value = vbTab & " XM " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(413).Cells(4).Value = vbTab & " XN " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(414).Cells(4).Value = vbTab & " XO " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(415).Cells(4).Value = vbTab & " XP " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(416).Cells(4).Value = vbTab & " XQ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(417).Cells(4).Value = vbTab & " XR " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(418).Cells(4).Value = vbTab & " XS " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(419).Cells(4).Value = vbTab & " XT " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(420).Cells(4).Value = vbTab & " XU " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(421).Cells(4).Value = vbTab & " XV " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(422).Cells(4).Value = vbTab & " XW " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(423).Cells(4).Value = vbTab & " XX " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(424).Cells(4).Value = vbTab & vbTab

        'ATC Panel 
        MainClass.DataGridViewSwitches.Rows.Item(425).Cells(4).Value = vbTab & vbTab
        ' The ATC panel switches take XY to YG over rows 426 to 434. The four code-selector knobs
        ' are YD to YG in knob order A to D.
        MainClass.DataGridViewSwitches.Rows.Item(426).Cells(4).Value = vbTab & " XY " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(427).Cells(4).Value = vbTab & " XZ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(428).Cells(4).Value = vbTab & " YA " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(429).Cells(4).Value = vbTab & " YB " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(430).Cells(4).Value = vbTab & " YC " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(431).Cells(4).Value = vbTab & " YD " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(432).Cells(4).Value = vbTab & " YE " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(433).Cells(4).Value = vbTab & " YF " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(434).Cells(4).Value = vbTab & " YG " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(435).Cells(4).Value = vbTab & vbTab
        'Rudder Pannel 
        MainClass.DataGridViewSwitches.Rows.Item(436).Cells(4).Value = vbTab & vbTab
        ' The rudder panel codes continue from the ATC panel, YH onward, one per row in label
        ' order.
        MainClass.DataGridViewSwitches.Rows.Item(437).Cells(4).Value = vbTab & " YH " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(438).Cells(4).Value = vbTab & " YI " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(439).Cells(4).Value = vbTab & " YJ " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(440).Cells(4).Value = vbTab & " YK " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(441).Cells(4).Value = vbTab & " YL " & vbTab
        'additional 
        MainClass.DataGridViewSwitches.Rows.Item(442).Cells(4).Value = vbTab & "  " & vbTab
        ' The "Additional Control " heading gets a plain empty string. Other heading rows in this
        ' grid use tabs, so the "no code" check must handle both forms.
        MainClass.DataGridViewSwitches.Rows.Item(443).Cells(4).Value = ""
        ' The additional switches use an upper-case A with a lower-case letter, like the lighting
        ' block Ab to Aq. "Ar" on row 447 is the highest row index this method writes in any grid.
        MainClass.DataGridViewSwitches.Rows.Item(444).Cells(4).Value = vbTab & " As " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(445).Cells(4).Value = vbTab & " At " & vbTab
        MainClass.DataGridViewSwitches.Rows.Item(446).Cells(4).Value = vbTab & " Au " & vbTab
        ' "Ar" is written last and on the highest row, after "As", "At" and "Au", so this block's
        ' codes are not in letter order. "Ar" is the letter after "Aq" from the lighting block on
        ' row 169.
        MainClass.DataGridViewSwitches.Rows.Item(447).Cells(4).Value = vbTab & " Ar " & vbTab

    End Sub

End Class
End Namespace
