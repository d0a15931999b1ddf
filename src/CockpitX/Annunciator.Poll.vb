Imports FSUIPC

Namespace CockpitX
Partial Public Class Annunciator

    ''' <summary>
    ''' Runs one polling pass. It refreshes the "Annun" offsets once, then walks every light in a
    ''' fixed order. For each light whose value differs from its cached copy, it updates the cache,
    ''' the row object and the grid row, and, if that row is enabled, sends a coded message to the
    ''' row's serial port. Only changes produce output, so the hardware receives nothing for a light
    ''' that stays the same.
    ''' </summary>
    Public Sub overheadAnnunciator()
        ' Both Catch clauses belong to this one Try, so whatever throws, from the refresh down to
        ' the last HGS send, the method still returns normally and its caller never sees the
        ' exception. The method returns nothing, so code outside it cannot tell whether a pass got
        ' through every block or stopped part way.
        Try
            ' One Process call refreshes every offset in the "Annun" group in a single exchange
            ' with the simulator. All the .Value reads below see that one snapshot, so every light
            ' is compared as of the same moment. If Process throws, no block runs and nothing is
            ' sent this tick.
            FSUIPCConnection.Process("Annun")
            ' Every block below follows the same pattern. It compares the fresh offset value with
            ' its underscore-prefixed cached copy and does work only when they differ. An
            ' unchanged light costs one comparison and sends nothing to the hardware.
            If _IRS_annunGPS <> IRS_annunGPS.Value Then
                ' The cache is written before the grid and serial calls. If either of those
                ' throws, the tick ends, but this light already counts as handled. Its new state
                ' is not sent again until the value changes again. Lights further down were not
                ' compared at all and are picked up on the next tick.
                _IRS_annunGPS = IRS_annunGPS.Value
                ' row3.val keeps the row object in step with the cache, so the row holds the
                ' latest value even when its serial output is disabled.
                row3.val = _IRS_annunGPS
                ' The first argument is the grid row and matches the number of the rowN object in
                ' the same block. The colour helper maps the new value to the light's on-screen
                ' colour, here orange.
                gridUpdateAnnunCiator(3, _IRS_annunGPS, annunColorOrange(_IRS_annunGPS))
                ' The message is the two-letter code followed by the value's text. For example, a
                ' value that prints as 1 gives "AC1". row3.enable gates only the serial send; the
                ' grid row above is updated either way. row3.port selects which serial connection
                ' receives the message.
                If row3.enable Then srlObject.setSrial(row3.port, "AC" & _IRS_annunGPS.ToString(), 1, 1)
            End If

            ' Both IRS ALIGN lights use the white colour helper and pass 5 as the third setSrial
            ' argument. No other block in this method passes 5.
            If _IRS_annunALIGN_L <> IRS_annunALIGN_L.Value Then
                ' Worked trace: the cache holds 0 and the snapshot now reads 1. The test is true,
                ' the cache becomes 1, grid row 4 is drawn in the white helper's colour for 1, and
                ' "AD1" is sent with 5. On the next tick the snapshot still reads 1, the test is
                ' false, and the block sends nothing.
                _IRS_annunALIGN_L = IRS_annunALIGN_L.Value
                ' row4.val is copied from the cache just written. After this block, the row
                ' object, the cache and the snapshot all hold the same value for this light,
                ' whether or not the row is enabled.
                row4.val = _IRS_annunALIGN_L
                gridUpdateAnnunCiator(4, _IRS_annunALIGN_L, annunColorWhite(_IRS_annunALIGN_L))
                ' A change in either direction is sent. When the light goes out and the value
                ' prints as 0, the message is "AD0". The hardware learns of switch-off through the
                ' same code as switch-on, and this method sends no other kind of clear message.
                If row4.enable Then srlObject.setSrial(row4.port, "AD" & _IRS_annunALIGN_L.ToString(), 5, 1)
            End If

            ' This is the right-side counterpart of the block above. It keeps the white helper and
            ' the 5, and differs only in row 5 and code "AE".
            If _IRS_annunALIGN_R <> IRS_annunALIGN_R.Value Then
                ' The left and right align lights have separate caches, so a change on one side
                ' sends only that side's code. If both change in the same snapshot, "AD" goes out
                ' before "AE" because the left block comes first.
                _IRS_annunALIGN_R = IRS_annunALIGN_R.Value
                ' row5 is written only here, so the right align light's row object never picks up
                ' the left side's value, even when both sides change in the same snapshot.
                row5.val = _IRS_annunALIGN_R
                gridUpdateAnnunCiator(5, _IRS_annunALIGN_R, annunColorWhite(_IRS_annunALIGN_R))
                ' With the right light at 1 the message is "AE1", and it goes through row5.port.
                ' The left light's row4.port plays no part, so the two align lights can be routed
                ' to different serial connections.
                If row5.enable Then srlObject.setSrial(row5.port, "AE" & _IRS_annunALIGN_R.ToString(), 5, 1)
            End If

            ' The IRS ON DC, FAULT and DC FAIL lights come in left/right pairs on consecutive rows
            ' 6 to 11, with codes AF to AK in the same order. All are orange with 1.
            If _IRS_annunON_DC_L <> IRS_annunON_DC_L.Value Then
                ' The test, the cache write and the three uses below must all name the same offset
                ' and cache pair. If the test read one offset but the assignment stored another,
                ' the test would stay true and this block would resend every tick.
                _IRS_annunON_DC_L = IRS_annunON_DC_L.Value
                ' Row 6 receives the cache, not the raw offset. If the cache line above were moved
                ' below this one, row6.val would hold the previous value until the next change.
                row6.val = _IRS_annunON_DC_L
                gridUpdateAnnunCiator(6, _IRS_annunON_DC_L, annunColorOrange(_IRS_annunON_DC_L))
                ' A value that prints as 1 gives "AF1" on row6.port. The code letters AF to AK
                ' follow rows 6 to 11 one step per block, so row minus 6 gives how many letters
                ' the second character lies past F.
                If row6.enable Then srlObject.setSrial(row6.port, "AF" & _IRS_annunON_DC_L.ToString(), 1, 1)
            End If

            ' The right-hand ON DC block repeats the left one with row 7 and "AG". The two blocks
            ' share only srlObject, so each side's enable flag is checked on its own and either
            ' can be silenced without affecting the other.
            If _IRS_annunON_DC_R <> IRS_annunON_DC_R.Value Then
                _IRS_annunON_DC_R = IRS_annunON_DC_R.Value
                row7.val = _IRS_annunON_DC_R
                gridUpdateAnnunCiator(7, _IRS_annunON_DC_R, annunColorOrange(_IRS_annunON_DC_R))
                ' A value that prints as 0 gives "AG0". The right ON DC message goes only to
                ' row7.port; disabling row 7 leaves the grid row updating but sends nothing for
                ' this light.
                If row7.enable Then srlObject.setSrial(row7.port, "AG" & _IRS_annunON_DC_R.ToString(), 1, 1)
            End If

            ' Row 8 sits two steps past row 6, so by the row-minus-6 rule its code is two letters
            ' past F, which is H, giving "AH" on the send line below.
            If _IRS_annunFAULT_L <> IRS_annunFAULT_L.Value Then
                _IRS_annunFAULT_L = IRS_annunFAULT_L.Value
                row8.val = _IRS_annunFAULT_L
                gridUpdateAnnunCiator(8, _IRS_annunFAULT_L, annunColorOrange(_IRS_annunFAULT_L))
                ' For a value that prints as 1 the message is "AH1". It leaves after any "AF" or
                ' "AG" message from the same snapshot, because blocks run in file order.
                If row8.enable Then srlObject.setSrial(row8.port, "AH" & _IRS_annunFAULT_L.ToString(), 1, 1)
            End If

            ' The right FAULT light is row 9, three steps past row 6, so its code is three letters
            ' past F, which is I.
            If _IRS_annunFAULT_R <> IRS_annunFAULT_R.Value Then
                _IRS_annunFAULT_R = IRS_annunFAULT_R.Value
                row9.val = _IRS_annunFAULT_R
                gridUpdateAnnunCiator(9, _IRS_annunFAULT_R, annunColorOrange(_IRS_annunFAULT_R))
                ' A change to a value printing as 1 sends "AI1" on row9.port and nothing else. The
                ' left FAULT block above has already run and sent its own message if it also
                ' changed.
                If row9.enable Then srlObject.setSrial(row9.port, "AI" & _IRS_annunFAULT_R.ToString(), 1, 1)
            End If

            ' DC FAIL left is row 10. By the same rule it is four letters past F, so its code is
            ' J.
            If _IRS_annunDC_FAIL_L <> IRS_annunDC_FAIL_L.Value Then
                _IRS_annunDC_FAIL_L = IRS_annunDC_FAIL_L.Value
                row10.val = _IRS_annunDC_FAIL_L
                gridUpdateAnnunCiator(10, _IRS_annunDC_FAIL_L, annunColorOrange(_IRS_annunDC_FAIL_L))
                ' The block sends "AJ" plus the value text, for example "AJ1". The third argument
                ' stays 1 here, as in the rest of this orange IRS run.
                If row10.enable Then srlObject.setSrial(row10.port, "AJ" & _IRS_annunDC_FAIL_L.ToString(), 1, 1)
            End If

            ' Row 11 is the last IRS row. Five letters past F gives K, so the run closes with
            ' "AK".
            If _IRS_annunDC_FAIL_R <> IRS_annunDC_FAIL_R.Value Then
                _IRS_annunDC_FAIL_R = IRS_annunDC_FAIL_R.Value
                row11.val = _IRS_annunDC_FAIL_R
                gridUpdateAnnunCiator(11, _IRS_annunDC_FAIL_R, annunColorOrange(_IRS_annunDC_FAIL_R))
                ' After this block the next comparison is the engine group. A throw in this send
                ' leaves the engine, fuel and later lights unchecked until a later tick gets
                ' through.
                If row11.enable Then srlObject.setSrial(row11.port, "AK" & _IRS_annunDC_FAIL_R.ToString(), 1, 1)
            End If

            ' Engine lights use rows 24 to 29. Codes BK, BL and BM are followed by lower-case "Ba"
            ' and "Bb" for the ALTN lights. The code, not the block's position, identifies the
            ' light in the message.
            If _ENG_annunREVERSER_1 <> ENG_annunREVERSER_1.Value Then
                ' The reverser and engine-control lights sit on rows 24 to 26 with codes BK, BL
                ' and BM, so row minus 24 gives how many letters the second character lies past K.
                _ENG_annunREVERSER_1 = ENG_annunREVERSER_1.Value
                row24.val = _ENG_annunREVERSER_1
                gridUpdateAnnunCiator(24, _ENG_annunREVERSER_1, annunColorOrange(_ENG_annunREVERSER_1))
                ' A value printing as 1 gives "BK1". The first reverser light's message goes to
                ' row24.port whether or not the second reverser also changed in this snapshot.
                If row24.enable Then srlObject.setSrial(row24.port, "BK" & _ENG_annunREVERSER_1.ToString(), 1, 1)
            End If

            ' Row 25 is one step past row 24, so its code is one letter past K, which is L.
            If _ENG_annunREVERSER_2 <> ENG_annunREVERSER_2.Value Then
                _ENG_annunREVERSER_2 = ENG_annunREVERSER_2.Value
                row25.val = _ENG_annunREVERSER_2
                gridUpdateAnnunCiator(25, _ENG_annunREVERSER_2, annunColorOrange(_ENG_annunREVERSER_2))
                ' The second reverser sends "BL" plus the value text, with 1 as the third argument
                ' like the first reverser.
                If row25.enable Then srlObject.setSrial(row25.port, "BL" & _ENG_annunREVERSER_2.ToString(), 1, 1)
            End If

            ' Row 26 is two steps past 24, giving M, the last of the upper-case engine codes in
            ' this method.
            If _ENG_annunENGINE_CONTROL_1 <> ENG_annunENGINE_CONTROL_1.Value Then
                _ENG_annunENGINE_CONTROL_1 = ENG_annunENGINE_CONTROL_1.Value
                row26.val = _ENG_annunENGINE_CONTROL_1
                gridUpdateAnnunCiator(26, _ENG_annunENGINE_CONTROL_1, annunColorOrange(_ENG_annunENGINE_CONTROL_1))
                ' A change sends, for example, "BM0" when the light goes out. The ALTN blocks that
                ' follow jump to row 28 and lower-case codes.
                If row26.enable Then srlObject.setSrial(row26.port, "BM" & _ENG_annunENGINE_CONTROL_1.ToString(), 1, 1)
            End If

            ' Rows 28 and 29 pair with "Ba" and "Bb". Neither the row nor the code continues the
            ' BK to BM run, so both are written literally in each block rather than derived.
            If _ENG_annunALTN_1 <> ENG_annunALTN_1.Value Then
                _ENG_annunALTN_1 = ENG_annunALTN_1.Value
                row28.val = _ENG_annunALTN_1
                gridUpdateAnnunCiator(28, _ENG_annunALTN_1, annunColorOrange(_ENG_annunALTN_1))
                ' A value printing as 1 gives "Ba1", three characters long, the same length as the
                ' upper-case messages whose value prints as a single digit.
                If row28.enable Then srlObject.setSrial(row28.port, "Ba" & _ENG_annunALTN_1.ToString(), 1, 1)
            End If

            ' The second ALTN light keeps its own cache. A change on engine 2 sends only "Bb",
            ' even if engine 1 is unchanged.
            If _ENG_annunALTN_2 <> ENG_annunALTN_2.Value Then
                _ENG_annunALTN_2 = ENG_annunALTN_2.Value
                row29.val = _ENG_annunALTN_2
                gridUpdateAnnunCiator(29, _ENG_annunALTN_2, annunColorOrange(_ENG_annunALTN_2))
                ' The message is "Bb" plus the value text on row29.port, with 1 and 1 as the last
                ' two arguments.
                If row29.enable Then srlObject.setSrial(row29.port, "Bb" & _ENG_annunALTN_2.ToString(), 1, 1)
            End If

            ' The flight recorder light on row 16 sits between the engine and warning blocks.
            ' Block order only sets the order in which messages go out within one tick.
            If _FLTREC_annunOFF <> FLTREC_annunOFF.Value Then
                ' Row 16 and code "BJ" do not follow from the rows around this block. Each block
                ' carries its row number and code as literals, so moving a block changes only
                ' message order, never which row or code it uses.
                _FLTREC_annunOFF = FLTREC_annunOFF.Value
                row16.val = _FLTREC_annunOFF
                gridUpdateAnnunCiator(16, _FLTREC_annunOFF, annunColorOrange(_FLTREC_annunOFF))
                ' For a value printing as 1, "BJ1" goes to row16.port. Its third argument is 1,
                ' like the engine blocks before it.
                If row16.enable Then srlObject.setSrial(row16.port, "BJ" & _FLTREC_annunOFF.ToString(), 1, 1)
            End If

            ' The PSEU light is orange with 1 and sends "BP". It is separate from the WARN group
            ' further down, which sends 3.
            If _WARN_annunPSEU <> WARN_annunPSEU.Value Then
                ' The PSEU light has row 18 and code "BP". Neither continues from the flight
                ' recorder's row 16 or "BJ", so both are taken literally.
                _WARN_annunPSEU = WARN_annunPSEU.Value
                row18.val = _WARN_annunPSEU
                gridUpdateAnnunCiator(18, _WARN_annunPSEU, annunColorOrange(_WARN_annunPSEU))
                ' A value printing as 1 sends "BP1". This light is cached apart from the
                ' WARN-group lights, so a change here sends only "BP".
                If row18.enable Then srlObject.setSrial(row18.port, "BP" & _WARN_annunPSEU.ToString(), 1, 1)
            End If

            ' The three overhead gear lights, rows 19 to 21 with codes BQ, BR and BS, are green
            ' and pass 2.
            If _GEAR_annunOvhdLEFT <> GEAR_annunOvhdLEFT.Value Then
                ' Left, right and nose take rows 19, 20 and 21 with codes BQ, BR and BS, so the
                ' row and the second letter advance together across the three gear blocks.
                _GEAR_annunOvhdLEFT = GEAR_annunOvhdLEFT.Value
                row19.val = _GEAR_annunOvhdLEFT
                ' The green helper receives the cached value just stored, so the grid colour
                ' always reflects the same value that will be sent on the next line.
                gridUpdateAnnunCiator(19, _GEAR_annunOvhdLEFT, annunColorGreen(_GEAR_annunOvhdLEFT))
                ' The third setSrial argument is set per light and does not follow from the
                ' colour. Green lights send 2 here and in the anti-ice block, but 3 in the MCP and
                ' main panel blocks. Orange lights send 1 in the IRS, engine, fuel and door
                ' blocks, but 3 in the hydraulic, warning and fire blocks. Copy this number
                ' together with the code, not from a neighbouring block of the same colour.
                If row19.enable Then srlObject.setSrial(row19.port, "BQ" & _GEAR_annunOvhdLEFT.ToString(), 2, 1)
            End If

            If _GEAR_annunOvhdRIGHT <> GEAR_annunOvhdRIGHT.Value Then
                ' The right gear cache is written before the grid and serial calls, as in every
                ' block. If the send below throws, the nose gear block is skipped for this tick.
                _GEAR_annunOvhdRIGHT = GEAR_annunOvhdRIGHT.Value
                row20.val = _GEAR_annunOvhdRIGHT
                gridUpdateAnnunCiator(20, _GEAR_annunOvhdRIGHT, annunColorGreen(_GEAR_annunOvhdRIGHT))
                ' A value printing as 1 gives "BR1" with 2 as the third argument, matching the
                ' left gear block.
                If row20.enable Then srlObject.setSrial(row20.port, "BR" & _GEAR_annunOvhdRIGHT.ToString(), 2, 1)
            End If

            If _GEAR_annunOvhdNOSE <> GEAR_annunOvhdNOSE.Value Then
                ' The nose gear light is row 21. Its message, for example "BS0" when it goes out,
                ' closes the overhead gear run.
                _GEAR_annunOvhdNOSE = GEAR_annunOvhdNOSE.Value
                row21.val = _GEAR_annunOvhdNOSE
                gridUpdateAnnunCiator(21, _GEAR_annunOvhdNOSE, annunColorGreen(_GEAR_annunOvhdNOSE))
                ' The nose gear sends with 2 like the other overhead gear lights. The
                ' flight-control block that follows returns to 1.
                If row21.enable Then srlObject.setSrial(row21.port, "BS" & _GEAR_annunOvhdNOSE.ToString(), 2, 1)
            End If

            If _FCTL_annunLOW_QUANTITY <> FCTL_annunLOW_QUANTITY.Value Then
                ' The low quantity light jumps to row 42 with code "BU". From here the
                ' flight-control rows run to 51 while the codes run from BU to CE.
                _FCTL_annunLOW_QUANTITY = FCTL_annunLOW_QUANTITY.Value
                row42.val = _FCTL_annunLOW_QUANTITY
                gridUpdateAnnunCiator(42, _FCTL_annunLOW_QUANTITY, annunColorOrange(_FCTL_annunLOW_QUANTITY))
                ' A value printing as 1 gives "BU1" on row42.port.
                If row42.enable Then srlObject.setSrial(row42.port, "BU" & _FCTL_annunLOW_QUANTITY.ToString(), 1, 1)
            End If

            If _FCTL_annunLOW_PRESSURE <> FCTL_annunLOW_PRESSURE.Value Then
                ' Row 43 and "BV" are each one step past the block above, so this pair keeps the
                ' row and the code moving together.
                _FCTL_annunLOW_PRESSURE = FCTL_annunLOW_PRESSURE.Value
                row43.val = _FCTL_annunLOW_PRESSURE
                gridUpdateAnnunCiator(43, _FCTL_annunLOW_PRESSURE, annunColorOrange(_FCTL_annunLOW_PRESSURE))
                ' For example, a change to a value printing as 0 sends "BV0". A throw here leaves
                ' the standby rudder and later blocks unchecked until the next tick.
                If row43.enable Then srlObject.setSrial(row43.port, "BV" & _FCTL_annunLOW_PRESSURE.ToString(), 1, 1)
            End If

            ' Standby rudder ON is the only green light among the flight-control blocks, so it
            ' passes 2 where its orange neighbours pass 1.
            If _FCTL_annunLOW_STBY_RUD_ON <> FCTL_annunLOW_STBY_RUD_ON.Value Then
                ' The standby rudder light is row 44 and code "BW". Its helper and third argument
                ' differ from its neighbours, but its cache and row handling are identical.
                _FCTL_annunLOW_STBY_RUD_ON = FCTL_annunLOW_STBY_RUD_ON.Value
                row44.val = _FCTL_annunLOW_STBY_RUD_ON
                gridUpdateAnnunCiator(44, _FCTL_annunLOW_STBY_RUD_ON, annunColorGreen(_FCTL_annunLOW_STBY_RUD_ON))
                ' A value printing as 1 gives "BW1" with 2 as the third argument.
                If row44.enable Then srlObject.setSrial(row44.port, "BW" & _FCTL_annunLOW_STBY_RUD_ON.ToString(), 2, 1)
            End If

            If _FCTL_annunFC_LOW_PRESSURE_1 <> FCTL_annunFC_LOW_PRESSURE_1.Value Then
                ' Flight-control pressure 1 is row 45, code "BX". It is compared on its own cache
                ' and is independent of pressure 2 below.
                _FCTL_annunFC_LOW_PRESSURE_1 = FCTL_annunFC_LOW_PRESSURE_1.Value
                row45.val = _FCTL_annunFC_LOW_PRESSURE_1
                gridUpdateAnnunCiator(45, _FCTL_annunFC_LOW_PRESSURE_1, annunColorOrange(_FCTL_annunFC_LOW_PRESSURE_1))
                ' A value printing as 1 sends "BX1" with 1, back to the orange pattern.
                If row45.enable Then srlObject.setSrial(row45.port, "BX" & _FCTL_annunFC_LOW_PRESSURE_1.ToString(), 1, 1)
            End If

            If _FCTL_annunFC_LOW_PRESSURE_2 <> FCTL_annunFC_LOW_PRESSURE_2.Value Then
                ' Pressure 2 is row 46 and "BY", one step past the block above on both counts.
                _FCTL_annunFC_LOW_PRESSURE_2 = FCTL_annunFC_LOW_PRESSURE_2.Value
                row46.val = _FCTL_annunFC_LOW_PRESSURE_2
                gridUpdateAnnunCiator(46, _FCTL_annunFC_LOW_PRESSURE_2, annunColorOrange(_FCTL_annunFC_LOW_PRESSURE_2))
                ' The message is "BY" followed by the value text, for example "BY0" when the light
                ' goes out.
                If row46.enable Then srlObject.setSrial(row46.port, "BY" & _FCTL_annunFC_LOW_PRESSURE_2.ToString(), 1, 1)
            End If

            If _FCTL_annunFEEL_DIFF_PRESS <> FCTL_annunFEEL_DIFF_PRESS.Value Then
                ' Feel differential pressure is row 47 with "BZ", the last code before the second
                ' letter carries over.
                _FCTL_annunFEEL_DIFF_PRESS = FCTL_annunFEEL_DIFF_PRESS.Value
                row47.val = _FCTL_annunFEEL_DIFF_PRESS
                gridUpdateAnnunCiator(47, _FCTL_annunFEEL_DIFF_PRESS, annunColorOrange(_FCTL_annunFEEL_DIFF_PRESS))
                ' After "BZ" the next flight-control code is "CA", so the first letter moves from
                ' B to C while rows keep counting up from 47 to 48.
                If row47.enable Then srlObject.setSrial(row47.port, "BZ" & _FCTL_annunFEEL_DIFF_PRESS.ToString(), 1, 1)
            End If

            ' The speed trim, mach trim, auto slat and yaw damper lights send CA, CB, CC and CE.
            ' All are orange with 1.
            If _FCTL_annunSPEED_TRIM_FAIL <> FCTL_annunSPEED_TRIM_FAIL.Value Then
                ' Speed trim fail is row 48 with "CA". The row advances by one from 47 while the
                ' code carries from BZ into the C range.
                _FCTL_annunSPEED_TRIM_FAIL = FCTL_annunSPEED_TRIM_FAIL.Value
                row48.val = _FCTL_annunSPEED_TRIM_FAIL
                gridUpdateAnnunCiator(48, _FCTL_annunSPEED_TRIM_FAIL, annunColorOrange(_FCTL_annunSPEED_TRIM_FAIL))
                ' A value printing as 1 gives "CA1" on row48.port.
                If row48.enable Then srlObject.setSrial(row48.port, "CA" & _FCTL_annunSPEED_TRIM_FAIL.ToString(), 1, 1)
            End If

            If _FCTL_annunMACH_TRIM_FAIL <> FCTL_annunMACH_TRIM_FAIL.Value Then
                ' Mach trim fail is row 49, one step past 48, and its code is one letter past A,
                ' which is B.
                _FCTL_annunMACH_TRIM_FAIL = FCTL_annunMACH_TRIM_FAIL.Value
                row49.val = _FCTL_annunMACH_TRIM_FAIL
                gridUpdateAnnunCiator(49, _FCTL_annunMACH_TRIM_FAIL, annunColorOrange(_FCTL_annunMACH_TRIM_FAIL))
                ' The message is "CB" plus the value text. Its cache is separate from speed
                ' trim's, so a change in only one of them sends only that code.
                If row49.enable Then srlObject.setSrial(row49.port, "CB" & _FCTL_annunMACH_TRIM_FAIL.ToString(), 1, 1)
            End If

            If _FCTL_annunAUTO_SLAT_FAIL <> FCTL_annunAUTO_SLAT_FAIL.Value Then
                ' Auto slat fail is row 50 and "CC", keeping the one-to-one step between row and
                ' code in this part of the run.
                _FCTL_annunAUTO_SLAT_FAIL = FCTL_annunAUTO_SLAT_FAIL.Value
                row50.val = _FCTL_annunAUTO_SLAT_FAIL
                gridUpdateAnnunCiator(50, _FCTL_annunAUTO_SLAT_FAIL, annunColorOrange(_FCTL_annunAUTO_SLAT_FAIL))
                ' A value printing as 1 sends "CC1". The yaw damper block that follows breaks the
                ' step by skipping a letter.
                If row50.enable Then srlObject.setSrial(row50.port, "CC" & _FCTL_annunAUTO_SLAT_FAIL.ToString(), 1, 1)
            End If

            If _FCTL_annunYAW_DAMPER <> FCTL_annunYAW_DAMPER.Value Then
                ' The yaw damper is row 51 but sends "CE", not the next letter. The code is taken
                ' from the literal, so no arithmetic on the row can recover it.
                _FCTL_annunYAW_DAMPER = FCTL_annunYAW_DAMPER.Value
                row51.val = _FCTL_annunYAW_DAMPER
                gridUpdateAnnunCiator(51, _FCTL_annunYAW_DAMPER, annunColorOrange(_FCTL_annunYAW_DAMPER))
                ' A value printing as 1 gives "CE1". This is the last flight-control send before
                ' the fuel group starts at row 54.
                If row51.enable Then srlObject.setSrial(row51.port, "CE" & _FCTL_annunYAW_DAMPER.ToString(), 1, 1)
            End If

            ' The fuel valve-closed lights use the blue colour helper but still pass 1, like the
            ' orange lights around them.
            If _FUEL_annunENG_VALVE_CLOSED_1 <> FUEL_annunENG_VALVE_CLOSED_1.Value Then
                ' Engine valve closed 1 is row 54 with code "CF". The fuel codes CF to CR run in
                ' the same order as rows 54 to 66, so row minus 54 gives how many letters the
                ' second character lies past F.
                _FUEL_annunENG_VALVE_CLOSED_1 = FUEL_annunENG_VALVE_CLOSED_1.Value
                row54.val = _FUEL_annunENG_VALVE_CLOSED_1
                gridUpdateAnnunCiator(54, _FUEL_annunENG_VALVE_CLOSED_1, annunColorBlue(_FUEL_annunENG_VALVE_CLOSED_1))
                ' A value printing as 1 gives "CF1". The blue helper sets only the grid colour;
                ' the third argument stays 1.
                If row54.enable Then srlObject.setSrial(row54.port, "CF" & _FUEL_annunENG_VALVE_CLOSED_1.ToString(), 1, 1)
            End If

            If _FUEL_annunENG_VALVE_CLOSED_2 <> FUEL_annunENG_VALVE_CLOSED_2.Value Then
                ' Row 55 is one step past 54, so the second engine valve sends "CG".
                _FUEL_annunENG_VALVE_CLOSED_2 = FUEL_annunENG_VALVE_CLOSED_2.Value
                row55.val = _FUEL_annunENG_VALVE_CLOSED_2
                gridUpdateAnnunCiator(55, _FUEL_annunENG_VALVE_CLOSED_2, annunColorBlue(_FUEL_annunENG_VALVE_CLOSED_2))
                ' The message is "CG" plus the value text, sent on row55.port only if row 55 is
                ' enabled.
                If row55.enable Then srlObject.setSrial(row55.port, "CG" & _FUEL_annunENG_VALVE_CLOSED_2.ToString(), 1, 1)
            End If

            If _FUEL_annunSPAR_VALVE_CLOSED_1 <> FUEL_annunSPAR_VALVE_CLOSED_1.Value Then
                ' Spar valve 1 is row 56, two steps past 54, which puts its code two letters past
                ' F, at H.
                _FUEL_annunSPAR_VALVE_CLOSED_1 = FUEL_annunSPAR_VALVE_CLOSED_1.Value
                row56.val = _FUEL_annunSPAR_VALVE_CLOSED_1
                gridUpdateAnnunCiator(56, _FUEL_annunSPAR_VALVE_CLOSED_1, annunColorBlue(_FUEL_annunSPAR_VALVE_CLOSED_1))
                ' For example, when the spar valve light goes out and the value prints as 0, "CH0"
                ' is sent.
                If row56.enable Then srlObject.setSrial(row56.port, "CH" & _FUEL_annunSPAR_VALVE_CLOSED_1.ToString(), 1, 1)
            End If

            If _FUEL_annunSPAR_VALVE_CLOSED_2 <> FUEL_annunSPAR_VALVE_CLOSED_2.Value Then
                ' Spar valve 2 is row 57, three steps past 54, so its code is three letters past
                ' F, giving I.
                _FUEL_annunSPAR_VALVE_CLOSED_2 = FUEL_annunSPAR_VALVE_CLOSED_2.Value
                row57.val = _FUEL_annunSPAR_VALVE_CLOSED_2
                gridUpdateAnnunCiator(57, _FUEL_annunSPAR_VALVE_CLOSED_2, annunColorBlue(_FUEL_annunSPAR_VALVE_CLOSED_2))
                ' "CI" plus the value text goes to row57.port with 1 and 1, like the other
                ' valve-closed lights.
                If row57.enable Then srlObject.setSrial(row57.port, "CI" & _FUEL_annunSPAR_VALVE_CLOSED_2.ToString(), 1, 1)
            End If

            ' The filter bypass lights are orange with 1, with codes CJ and CK for engines 1 and
            ' 2.
            If _FUEL_annunFILTER_BYPASS_1 <> FUEL_annunFILTER_BYPASS_1.Value Then
                ' Filter bypass 1 is row 58, four steps past 54, so its code is four letters past
                ' F, which is J.
                _FUEL_annunFILTER_BYPASS_1 = FUEL_annunFILTER_BYPASS_1.Value
                row58.val = _FUEL_annunFILTER_BYPASS_1
                gridUpdateAnnunCiator(58, _FUEL_annunFILTER_BYPASS_1, annunColorOrange(_FUEL_annunFILTER_BYPASS_1))
                ' A value printing as 1 gives "CJ1".
                If row58.enable Then srlObject.setSrial(row58.port, "CJ" & _FUEL_annunFILTER_BYPASS_1.ToString(), 1, 1)
            End If

            If _FUEL_annunFILTER_BYPASS_2 <> FUEL_annunFILTER_BYPASS_2.Value Then
                ' Filter bypass 2 is row 59, giving "CK" by the same count.
                _FUEL_annunFILTER_BYPASS_2 = FUEL_annunFILTER_BYPASS_2.Value
                row59.val = _FUEL_annunFILTER_BYPASS_2
                gridUpdateAnnunCiator(59, _FUEL_annunFILTER_BYPASS_2, annunColorOrange(_FUEL_annunFILTER_BYPASS_2))
                ' "CK" is sent only when row 59 is enabled. The grid row updates whether or not it
                ' is.
                If row59.enable Then srlObject.setSrial(row59.port, "CK" & _FUEL_annunFILTER_BYPASS_2.ToString(), 1, 1)
            End If

            If _FUEL_annunXFEED_VALVE_OPEN <> FUEL_annunXFEED_VALVE_OPEN.Value Then
                ' The cache and row 60 take the snapshot value as in the other blocks. The message
                ' two lines down is built from this cache, so "CL" carries the same value the
                ' comparison saw.
                _FUEL_annunXFEED_VALVE_OPEN = FUEL_annunXFEED_VALVE_OPEN.Value
                row60.val = _FUEL_annunXFEED_VALVE_OPEN
                gridUpdateAnnunCiator(60, _FUEL_annunXFEED_VALVE_OPEN, annunColorBlue(FUEL_annunXFEED_VALVE_OPEN.Value.ToString))
                ' Row 60 is six steps past 54, so the crossfeed code is "CL". A value printing as
                ' 1 gives "CL1".
                If row60.enable Then srlObject.setSrial(row60.port, "CL" & _FUEL_annunXFEED_VALVE_OPEN.ToString(), 1, 1)
            End If

            ' The six fuel pump low-pressure lights run in pairs, centre, aft and forward, on rows
            ' 61 to 66 with codes CM to CR. Each pair is ordered 1 then 2.
            If _FUEL_annunLOWPRESS_Ctr_1 <> FUEL_annunLOWPRESS_Ctr_1.Value Then
                ' Centre pump 1 is row 61 with "CM". Counting on from row 61, row 66 lands five
                ' letters past M, at R, which matches "CR" for forward pump 2.
                _FUEL_annunLOWPRESS_Ctr_1 = FUEL_annunLOWPRESS_Ctr_1.Value
                row61.val = _FUEL_annunLOWPRESS_Ctr_1
                gridUpdateAnnunCiator(61, _FUEL_annunLOWPRESS_Ctr_1, annunColorOrange(_FUEL_annunLOWPRESS_Ctr_1))
                ' A value printing as 1 gives "CM1" on row61.port.
                If row61.enable Then srlObject.setSrial(row61.port, "CM" & _FUEL_annunLOWPRESS_Ctr_1.ToString(), 1, 1)
            End If

            If _FUEL_annunLOWPRESS_Ctr_2 <> FUEL_annunLOWPRESS_Ctr_2.Value Then
                ' Centre pump 2 is row 62, one step past 61, so its code is "CN".
                _FUEL_annunLOWPRESS_Ctr_2 = FUEL_annunLOWPRESS_Ctr_2.Value
                row62.val = _FUEL_annunLOWPRESS_Ctr_2
                gridUpdateAnnunCiator(62, _FUEL_annunLOWPRESS_Ctr_2, annunColorOrange(_FUEL_annunLOWPRESS_Ctr_2))
                ' The message is "CN" plus the value text. A change on pump 1 alone leaves this
                ' block silent.
                If row62.enable Then srlObject.setSrial(row62.port, "CN" & _FUEL_annunLOWPRESS_Ctr_2.ToString(), 1, 1)
            End If

            If _FUEL_annunLOWPRESS_Aft_1 <> FUEL_annunLOWPRESS_Aft_1.Value Then
                ' Aft pump 1 is row 63, two steps past 61, giving "CO".
                _FUEL_annunLOWPRESS_Aft_1 = FUEL_annunLOWPRESS_Aft_1.Value
                row63.val = _FUEL_annunLOWPRESS_Aft_1
                gridUpdateAnnunCiator(63, _FUEL_annunLOWPRESS_Aft_1, annunColorOrange(_FUEL_annunLOWPRESS_Aft_1))
                ' A value printing as 0 sends "CO0" when the aft pump 1 light goes out.
                If row63.enable Then srlObject.setSrial(row63.port, "CO" & _FUEL_annunLOWPRESS_Aft_1.ToString(), 1, 1)
            End If

            If _FUEL_annunLOWPRESS_Aft_2 <> FUEL_annunLOWPRESS_Aft_2.Value Then
                ' Aft pump 2 is row 64, three steps past 61, giving "CP".
                _FUEL_annunLOWPRESS_Aft_2 = FUEL_annunLOWPRESS_Aft_2.Value
                row64.val = _FUEL_annunLOWPRESS_Aft_2
                gridUpdateAnnunCiator(64, _FUEL_annunLOWPRESS_Aft_2, annunColorOrange(_FUEL_annunLOWPRESS_Aft_2))
                ' "CP" goes to row64.port only. Any other row's port setting has no effect on this
                ' light.
                If row64.enable Then srlObject.setSrial(row64.port, "CP" & _FUEL_annunLOWPRESS_Aft_2.ToString(), 1, 1)
            End If

            If _FUEL_annunLOWPRESS_Fwd_1 <> FUEL_annunLOWPRESS_Fwd_1.Value Then
                ' Forward pump 1 is row 65, four steps past 61, giving "CQ".
                _FUEL_annunLOWPRESS_Fwd_1 = FUEL_annunLOWPRESS_Fwd_1.Value
                row65.val = _FUEL_annunLOWPRESS_Fwd_1
                gridUpdateAnnunCiator(65, _FUEL_annunLOWPRESS_Fwd_1, annunColorOrange(_FUEL_annunLOWPRESS_Fwd_1))
                ' A value printing as 1 sends "CQ1" with 1 and 1.
                If row65.enable Then srlObject.setSrial(row65.port, "CQ" & _FUEL_annunLOWPRESS_Fwd_1.ToString(), 1, 1)
            End If

            If _FUEL_annunLOWPRESS_Fwd_2 <> FUEL_annunLOWPRESS_Fwd_2.Value Then
                ' Forward pump 2 is row 66, the last of the pump run, five steps past 61, giving
                ' "CR".
                _FUEL_annunLOWPRESS_Fwd_2 = FUEL_annunLOWPRESS_Fwd_2.Value
                row66.val = _FUEL_annunLOWPRESS_Fwd_2
                gridUpdateAnnunCiator(66, _FUEL_annunLOWPRESS_Fwd_2, annunColorOrange(_FUEL_annunLOWPRESS_Fwd_2))
                ' After this send the next comparison jumps to row 69. A throw here leaves every
                ' electrical and later light unchecked until a later tick gets through.
                If row66.enable Then srlObject.setSrial(row66.port, "CR" & _FUEL_annunLOWPRESS_Fwd_2.ToString(), 1, 1)
            End If

            ' Electrical lights start at row 69. Codes continue from CY and CZ into DA, so the
            ' sequence carries on across the first letter.
            If _ELEC_annunBAT_DISCHARGE <> ELEC_annunBAT_DISCHARGE.Value Then
                ' Battery discharge is row 69 with "CY". From the next block on, the electrical
                ' codes follow the row: row minus 71 gives how many letters the second character
                ' lies past A.
                _ELEC_annunBAT_DISCHARGE = ELEC_annunBAT_DISCHARGE.Value
                row69.val = _ELEC_annunBAT_DISCHARGE
                gridUpdateAnnunCiator(69, _ELEC_annunBAT_DISCHARGE, annunColorOrange(_ELEC_annunBAT_DISCHARGE))
                ' A value printing as 1 gives "CY1" on row69.port.
                If row69.enable Then srlObject.setSrial(row69.port, "CY" & _ELEC_annunBAT_DISCHARGE.ToString(), 1, 1)
            End If

            If _ELEC_annunTR_UNIT <> ELEC_annunTR_UNIT.Value Then
                ' The TR unit light is row 70 with "CZ", the last C code before the carry into D.
                _ELEC_annunTR_UNIT = ELEC_annunTR_UNIT.Value
                row70.val = _ELEC_annunTR_UNIT
                gridUpdateAnnunCiator(70, _ELEC_annunTR_UNIT, annunColorOrange(_ELEC_annunTR_UNIT))
                ' The message is "CZ" plus the value text, for example "CZ0" when the light goes
                ' out.
                If row70.enable Then srlObject.setSrial(row70.port, "CZ" & _ELEC_annunTR_UNIT.ToString(), 1, 1)
            End If

            If _ELEC_annunELEC <> ELEC_annunELEC.Value Then
                ' Row 71 is the zero point of the row-minus-71 rule, so its code is "DA".
                _ELEC_annunELEC = ELEC_annunELEC.Value
                row71.val = _ELEC_annunELEC
                gridUpdateAnnunCiator(71, _ELEC_annunELEC, annunColorOrange(_ELEC_annunELEC))
                ' A value printing as 1 sends "DA1". This block keeps its own cache, so it is
                ' compared apart from the WARN-group electrical light further down.
                If row71.enable Then srlObject.setSrial(row71.port, "DA" & _ELEC_annunELEC.ToString(), 1, 1)
            End If

            If _ELEC_annunSTANDBY_POWER_OFF <> ELEC_annunSTANDBY_POWER_OFF.Value Then
                ' Standby power off is row 72, one past 71, so its code is "DB".
                _ELEC_annunSTANDBY_POWER_OFF = ELEC_annunSTANDBY_POWER_OFF.Value
                row72.val = _ELEC_annunSTANDBY_POWER_OFF
                gridUpdateAnnunCiator(72, _ELEC_annunSTANDBY_POWER_OFF, annunColorOrange(_ELEC_annunSTANDBY_POWER_OFF))
                ' "DB" plus the value text goes out with 1 as the third argument.
                If row72.enable Then srlObject.setSrial(row72.port, "DB" & _ELEC_annunSTANDBY_POWER_OFF.ToString(), 1, 1)
            End If

            If _ELEC_annunDRIVE_1 <> ELEC_annunDRIVE_1.Value Then
                ' Drive 1 is row 73, two past 71, giving "DC".
                _ELEC_annunDRIVE_1 = ELEC_annunDRIVE_1.Value
                row73.val = _ELEC_annunDRIVE_1
                gridUpdateAnnunCiator(73, _ELEC_annunDRIVE_1, annunColorOrange(_ELEC_annunDRIVE_1))
                ' A value printing as 1 gives "DC1".
                If row73.enable Then srlObject.setSrial(row73.port, "DC" & _ELEC_annunDRIVE_1.ToString(), 1, 1)
            End If

            If _ELEC_annunDRIVE_2 <> ELEC_annunDRIVE_2.Value Then
                ' Drive 2 is row 74, three past 71, giving "DD". It is compared on its own cache,
                ' so the two drive lights report independently.
                _ELEC_annunDRIVE_2 = ELEC_annunDRIVE_2.Value
                row74.val = _ELEC_annunDRIVE_2
                gridUpdateAnnunCiator(74, _ELEC_annunDRIVE_2, annunColorOrange(_ELEC_annunDRIVE_2))
                ' The message is "DD" plus the value text on row74.port.
                If row74.enable Then srlObject.setSrial(row74.port, "DD" & _ELEC_annunDRIVE_2.ToString(), 1, 1)
            End If

            ' Ground power available is the first blue electrical light and passes 3, unlike the
            ' blue fuel valve lights, which pass 1.
            If _ELEC_annunGRD_POWER_AVAILABLE <> ELEC_annunGRD_POWER_AVAILABLE.Value Then
                ' Ground power available is row 75, four past 71, giving "DE" by the same rule.
                _ELEC_annunGRD_POWER_AVAILABLE = ELEC_annunGRD_POWER_AVAILABLE.Value
                row75.val = _ELEC_annunGRD_POWER_AVAILABLE
                gridUpdateAnnunCiator(75, _ELEC_annunGRD_POWER_AVAILABLE, annunColorBlue(_ELEC_annunGRD_POWER_AVAILABLE))
                ' A value printing as 1 sends "DE1" with 3 as the third argument.
                If row75.enable Then srlObject.setSrial(row75.port, "DE" & _ELEC_annunGRD_POWER_AVAILABLE.ToString(), 3, 1)
            End If

            ' The transfer bus and source off lights are orange with 1, in pairs on rows 76 to 79
            ' with codes DF to DI.
            If _ELEC_annunTRANSFER_BUS_OFF_1 <> ELEC_annunTRANSFER_BUS_OFF_1.Value Then
                ' Transfer bus off 1 is row 76, five past 71, so the code is "DF".
                _ELEC_annunTRANSFER_BUS_OFF_1 = ELEC_annunTRANSFER_BUS_OFF_1.Value
                row76.val = _ELEC_annunTRANSFER_BUS_OFF_1
                gridUpdateAnnunCiator(76, _ELEC_annunTRANSFER_BUS_OFF_1, annunColorOrange(_ELEC_annunTRANSFER_BUS_OFF_1))
                ' A value printing as 1 gives "DF1" with 1.
                If row76.enable Then srlObject.setSrial(row76.port, "DF" & _ELEC_annunTRANSFER_BUS_OFF_1.ToString(), 1, 1)
            End If

            If _ELEC_annunTRANSFER_BUS_OFF_2 <> ELEC_annunTRANSFER_BUS_OFF_2.Value Then
                ' Transfer bus off 2 is row 77, giving "DG".
                _ELEC_annunTRANSFER_BUS_OFF_2 = ELEC_annunTRANSFER_BUS_OFF_2.Value
                row77.val = _ELEC_annunTRANSFER_BUS_OFF_2
                gridUpdateAnnunCiator(77, _ELEC_annunTRANSFER_BUS_OFF_2, annunColorOrange(_ELEC_annunTRANSFER_BUS_OFF_2))
                ' The message is "DG" plus the value text, for example "DG0" when the light goes
                ' out.
                If row77.enable Then srlObject.setSrial(row77.port, "DG" & _ELEC_annunTRANSFER_BUS_OFF_2.ToString(), 1, 1)
            End If

            If _ELEC_annunSOURCE_OFF_1 <> ELEC_annunSOURCE_OFF_1.Value Then
                ' Source off 1 is row 78, seven past 71, giving "DH".
                _ELEC_annunSOURCE_OFF_1 = ELEC_annunSOURCE_OFF_1.Value
                row78.val = _ELEC_annunSOURCE_OFF_1
                gridUpdateAnnunCiator(78, _ELEC_annunSOURCE_OFF_1, annunColorOrange(_ELEC_annunSOURCE_OFF_1))
                ' "DH" goes to row78.port only when row 78 is enabled.
                If row78.enable Then srlObject.setSrial(row78.port, "DH" & _ELEC_annunSOURCE_OFF_1.ToString(), 1, 1)
            End If

            If _ELEC_annunSOURCE_OFF_2 <> ELEC_annunSOURCE_OFF_2.Value Then
                ' Source off 2 is row 79, giving "DI", the last orange light in this stretch.
                _ELEC_annunSOURCE_OFF_2 = ELEC_annunSOURCE_OFF_2.Value
                row79.val = _ELEC_annunSOURCE_OFF_2
                gridUpdateAnnunCiator(79, _ELEC_annunSOURCE_OFF_2, annunColorOrange(_ELEC_annunSOURCE_OFF_2))
                ' A value printing as 1 gives "DI1". The generator blocks that follow switch to
                ' the blue helper and 3.
                If row79.enable Then srlObject.setSrial(row79.port, "DI" & _ELEC_annunSOURCE_OFF_2.ToString(), 1, 1)
            End If

            ' The generator bus off lights and the APU generator light, codes DJ, DK and DL, are
            ' blue with 3.
            If _ELEC_annunGEN_BUS_OFF_1 <> ELEC_annunGEN_BUS_OFF_1.Value Then
                ' Generator bus off 1 is row 80, nine past 71, giving "DJ".
                _ELEC_annunGEN_BUS_OFF_1 = ELEC_annunGEN_BUS_OFF_1.Value
                row80.val = _ELEC_annunGEN_BUS_OFF_1
                gridUpdateAnnunCiator(80, _ELEC_annunGEN_BUS_OFF_1, annunColorBlue(_ELEC_annunGEN_BUS_OFF_1))
                ' A value printing as 1 sends "DJ1" with 3 as the third argument.
                If row80.enable Then srlObject.setSrial(row80.port, "DJ" & _ELEC_annunGEN_BUS_OFF_1.ToString(), 3, 1)
            End If

            If _ELEC_annunGEN_BUS_OFF_2 <> ELEC_annunGEN_BUS_OFF_2.Value Then
                ' Generator bus off 2 is row 81, giving "DK".
                _ELEC_annunGEN_BUS_OFF_2 = ELEC_annunGEN_BUS_OFF_2.Value
                row81.val = _ELEC_annunGEN_BUS_OFF_2
                gridUpdateAnnunCiator(81, _ELEC_annunGEN_BUS_OFF_2, annunColorBlue(_ELEC_annunGEN_BUS_OFF_2))
                ' "DK" plus the value text goes to row81.port with 3 and 1.
                If row81.enable Then srlObject.setSrial(row81.port, "DK" & _ELEC_annunGEN_BUS_OFF_2.ToString(), 3, 1)
            End If

            If _ELEC_annunAPU_GEN_OFF_BUS <> ELEC_annunAPU_GEN_OFF_BUS.Value Then
                ' The APU generator light is row 82, eleven past 71, which is "DL", the last code
                ' that fits the electrical row rule.
                _ELEC_annunAPU_GEN_OFF_BUS = ELEC_annunAPU_GEN_OFF_BUS.Value
                row82.val = _ELEC_annunAPU_GEN_OFF_BUS
                gridUpdateAnnunCiator(82, _ELEC_annunAPU_GEN_OFF_BUS, annunColorBlue(_ELEC_annunAPU_GEN_OFF_BUS))
                ' A value printing as 1 gives "DL1". The APU group that follows starts at row 85,
                ' so the row-minus-71 rule stops here.
                If row82.enable Then srlObject.setSrial(row82.port, "DL" & _ELEC_annunAPU_GEN_OFF_BUS.ToString(), 3, 1)
            End If

            ' In the APU group, MAINT is blue with 3, while low oil pressure, fault and overspeed
            ' are orange with 1 (codes DN, DO, DP).
            If _APU_annunMAINT <> APU_annunMAINT.Value Then
                ' APU maintenance is row 85 but sends "DM". From here on, the code no longer
                ' follows the row by the electrical rule and is taken from the literal.
                _APU_annunMAINT = APU_annunMAINT.Value
                row85.val = _APU_annunMAINT
                gridUpdateAnnunCiator(85, _APU_annunMAINT, annunColorBlue(_APU_annunMAINT))
                ' A value printing as 1 sends "DM1" with 3 as the third argument.
                If row85.enable Then srlObject.setSrial(row85.port, "DM" & _APU_annunMAINT.ToString(), 3, 1)
            End If

            If _APU_annunLOW_OIL_PRESSURE <> APU_annunLOW_OIL_PRESSURE.Value Then
                ' Low oil pressure is row 86 with "DN". It is cached apart from the APU fault and
                ' overspeed lights that follow.
                _APU_annunLOW_OIL_PRESSURE = APU_annunLOW_OIL_PRESSURE.Value
                row86.val = _APU_annunLOW_OIL_PRESSURE
                gridUpdateAnnunCiator(86, _APU_annunLOW_OIL_PRESSURE, annunColorOrange(_APU_annunLOW_OIL_PRESSURE))
                ' A value printing as 1 gives "DN1" with 1.
                If row86.enable Then srlObject.setSrial(row86.port, "DN" & _APU_annunLOW_OIL_PRESSURE.ToString(), 1, 1)
            End If

            If _APU_annunFAULT <> APU_annunFAULT.Value Then
                ' APU fault is row 87 with "DO", one step past the block above on both counts.
                _APU_annunFAULT = APU_annunFAULT.Value
                row87.val = _APU_annunFAULT
                gridUpdateAnnunCiator(87, _APU_annunFAULT, annunColorOrange(_APU_annunFAULT))
                ' The message is "DO" plus the value text, for example "DO0" when the fault light
                ' goes out.
                If row87.enable Then srlObject.setSrial(row87.port, "DO" & _APU_annunFAULT.ToString(), 1, 1)
            End If

            If _APU_annunOVERSPEED <> APU_annunOVERSPEED.Value Then
                ' Overspeed is row 88 with "DP", the last of the APU group.
                _APU_annunOVERSPEED = APU_annunOVERSPEED.Value
                row88.val = _APU_annunOVERSPEED
                gridUpdateAnnunCiator(88, _APU_annunOVERSPEED, annunColorOrange(_APU_annunOVERSPEED))
                ' "DP" goes to row88.port. After this send, the next block jumps to row 91.
                If row88.enable Then srlObject.setSrial(row88.port, "DP" & _APU_annunOVERSPEED.ToString(), 1, 1)
            End If

            ' The equipment cooling supply and exhaust lights send DR and DS. The emergency-lights
            ' block that follows sends DT. All three are orange with 1.
            If _AIR_annunEquipCoolingSupplyOFF <> AIR_annunEquipCoolingSupplyOFF.Value Then
                ' Equipment cooling supply is row 91 with "DR". Rows 91 to 95 then advance one
                ' step per block alongside codes DR to DV.
                _AIR_annunEquipCoolingSupplyOFF = AIR_annunEquipCoolingSupplyOFF.Value
                row91.val = _AIR_annunEquipCoolingSupplyOFF
                gridUpdateAnnunCiator(91, _AIR_annunEquipCoolingSupplyOFF, annunColorOrange(_AIR_annunEquipCoolingSupplyOFF))
                ' A value printing as 1 gives "DR1".
                If row91.enable Then srlObject.setSrial(row91.port, "DR" & _AIR_annunEquipCoolingSupplyOFF.ToString(), 1, 1)
            End If

            If _AIR_annunEquipCoolingExhaustOFF <> AIR_annunEquipCoolingExhaustOFF.Value Then
                ' The exhaust light is row 92 with "DS". Its cache is separate from the supply
                ' light's, so either can change alone.
                _AIR_annunEquipCoolingExhaustOFF = AIR_annunEquipCoolingExhaustOFF.Value
                row92.val = _AIR_annunEquipCoolingExhaustOFF
                gridUpdateAnnunCiator(92, _AIR_annunEquipCoolingExhaustOFF, annunColorOrange(_AIR_annunEquipCoolingExhaustOFF))
                ' "DS" plus the value text is sent with 1 and 1.
                If row92.enable Then srlObject.setSrial(row92.port, "DS" & _AIR_annunEquipCoolingExhaustOFF.ToString(), 1, 1)
            End If

            If _LTS_annunEmerNOT_ARMED <> LTS_annunEmerNOT_ARMED.Value Then
                ' The emergency lights block is row 93 with "DT".
                _LTS_annunEmerNOT_ARMED = LTS_annunEmerNOT_ARMED.Value
                row93.val = _LTS_annunEmerNOT_ARMED
                gridUpdateAnnunCiator(93, _LTS_annunEmerNOT_ARMED, annunColorOrange(_LTS_annunEmerNOT_ARMED))
                ' A value printing as 1 sends "DT1" on row93.port.
                If row93.enable Then srlObject.setSrial(row93.port, "DT" & _LTS_annunEmerNOT_ARMED.ToString(), 1, 1)
            End If

            ' Both COMM lights, call and PA in use, are blue with 3 (codes DU, DV).
            If _COMM_annunCALL <> COMM_annunCALL.Value Then
                ' The call light is row 94 with "DU".
                _COMM_annunCALL = COMM_annunCALL.Value
                row94.val = _COMM_annunCALL
                gridUpdateAnnunCiator(94, _COMM_annunCALL, annunColorBlue(_COMM_annunCALL))
                ' A value printing as 1 gives "DU1" with 3 as the third argument.
                If row94.enable Then srlObject.setSrial(row94.port, "DU" & _COMM_annunCALL.ToString(), 3, 1)
            End If

            If _COMM_annunPA_IN_USE <> COMM_annunPA_IN_USE.Value Then
                ' PA in use is row 95 with "DV", the last of this one-step run.
                _COMM_annunPA_IN_USE = COMM_annunPA_IN_USE.Value
                row95.val = _COMM_annunPA_IN_USE
                gridUpdateAnnunCiator(95, _COMM_annunPA_IN_USE, annunColorBlue(_COMM_annunPA_IN_USE))
                ' The message is "DV" plus the value text on row95.port.
                If row95.enable Then srlObject.setSrial(row95.port, "DV" & _COMM_annunPA_IN_USE.ToString(), 3, 1)
            End If

            ' The four anti-ice overheat lights are orange with 1, on rows 98 to 101 with codes DW
            ' to DZ.
            If _ICE_annunOVERHEAT_1 <> ICE_annunOVERHEAT_1.Value Then
                ' Overheat 1 is row 98 with "DW". Row minus 98 gives how many letters the second
                ' character lies past W, up to row 101 and "DZ".
                _ICE_annunOVERHEAT_1 = ICE_annunOVERHEAT_1.Value
                row98.val = _ICE_annunOVERHEAT_1
                gridUpdateAnnunCiator(98, _ICE_annunOVERHEAT_1, annunColorOrange(_ICE_annunOVERHEAT_1))
                ' A value printing as 1 gives "DW1".
                If row98.enable Then srlObject.setSrial(row98.port, "DW" & _ICE_annunOVERHEAT_1.ToString(), 1, 1)
            End If

            If _ICE_annunOVERHEAT_2 <> ICE_annunOVERHEAT_2.Value Then
                ' Overheat 2 is row 99, one past 98, giving "DX".
                _ICE_annunOVERHEAT_2 = ICE_annunOVERHEAT_2.Value
                row99.val = _ICE_annunOVERHEAT_2
                gridUpdateAnnunCiator(99, _ICE_annunOVERHEAT_2, annunColorOrange(_ICE_annunOVERHEAT_2))
                ' "DX" goes out only when row 99 is enabled; row 99 on the grid updates either
                ' way.
                If row99.enable Then srlObject.setSrial(row99.port, "DX" & _ICE_annunOVERHEAT_2.ToString(), 1, 1)
            End If

            If _ICE_annunOVERHEAT_3 <> ICE_annunOVERHEAT_3.Value Then
                ' Overheat 3 is row 100, two past 98, giving "DY".
                _ICE_annunOVERHEAT_3 = ICE_annunOVERHEAT_3.Value
                row100.val = _ICE_annunOVERHEAT_3
                gridUpdateAnnunCiator(100, _ICE_annunOVERHEAT_3, annunColorOrange(_ICE_annunOVERHEAT_3))
                ' A value printing as 0 sends "DY0" when the light goes out.
                If row100.enable Then srlObject.setSrial(row100.port, "DY" & _ICE_annunOVERHEAT_3.ToString(), 1, 1)
            End If

            If _ICE_annunOVERHEAT_4 <> ICE_annunOVERHEAT_4.Value Then
                ' Overheat 4 is row 101, three past 98, giving "DZ", the last D code.
                _ICE_annunOVERHEAT_4 = ICE_annunOVERHEAT_4.Value
                row101.val = _ICE_annunOVERHEAT_4
                gridUpdateAnnunCiator(101, _ICE_annunOVERHEAT_4, annunColorOrange(_ICE_annunOVERHEAT_4))
                ' After "DZ" the next block's code carries into "EA", while the row moves on to
                ' 102.
                If row101.enable Then srlObject.setSrial(row101.port, "DZ" & _ICE_annunOVERHEAT_4.ToString(), 1, 1)
            End If

            ' The four ICE_annun lights are green and pass 2, on rows 102 to 105 with codes EA to
            ' ED.
            If _ICE_annun_1 <> ICE_annun_1.Value Then
                ' The first ICE_annun light is row 102 with "EA". Row minus 102 gives how many
                ' letters the second character lies past A across the four blocks.
                _ICE_annun_1 = ICE_annun_1.Value
                row102.val = _ICE_annun_1
                gridUpdateAnnunCiator(102, _ICE_annun_1, annunColorGreen(_ICE_annun_1))
                ' A value printing as 1 gives "EA1" with 2 as the third argument.
                If row102.enable Then srlObject.setSrial(row102.port, "EA" & _ICE_annun_1.ToString(), 2, 1)
            End If

            If _ICE_annun_2 <> ICE_annun_2.Value Then
                ' Row 103, one past 102, gives "EB".
                _ICE_annun_2 = ICE_annun_2.Value
                row103.val = _ICE_annun_2
                gridUpdateAnnunCiator(103, _ICE_annun_2, annunColorGreen(_ICE_annun_2))
                ' "EB" plus the value text goes to row103.port.
                If row103.enable Then srlObject.setSrial(row103.port, "EB" & _ICE_annun_2.ToString(), 2, 1)
            End If

            If _ICE_annun_3 <> ICE_annun_3.Value Then
                ' Row 104, two past 102, gives "EC".
                _ICE_annun_3 = ICE_annun_3.Value
                row104.val = _ICE_annun_3
                gridUpdateAnnunCiator(104, _ICE_annun_3, annunColorGreen(_ICE_annun_3))
                ' A value printing as 1 sends "EC1".
                If row104.enable Then srlObject.setSrial(row104.port, "EC" & _ICE_annun_3.ToString(), 2, 1)
            End If

            If _ICE_annun_4 <> ICE_annun_4.Value Then
                ' Row 105, three past 102, gives "ED".
                _ICE_annun_4 = ICE_annun_4.Value
                row105.val = _ICE_annun_4
                gridUpdateAnnunCiator(105, _ICE_annun_4, annunColorGreen(_ICE_annun_4))
                ' This is the last block sent with 2 in this stretch; the probe heat lights that
                ' follow return to 1.
                If row105.enable Then srlObject.setSrial(row105.port, "ED" & _ICE_annun_4.ToString(), 2, 1)
            End If

            ' The probe heat lights, captain, left elevator, left alpha vane, left temperature,
            ' first officer, right elevator, right alpha vane and auxiliary, are orange with 1,
            ' with codes EE to EL in that order.
            If _ICE_annunCAPT_PITOT <> ICE_annunCAPT_PITOT.Value Then
                ' The captain probe is row 106 with "EE". Row minus 106 gives how many letters the
                ' second character lies past E, so row 113 lands on L.
                _ICE_annunCAPT_PITOT = ICE_annunCAPT_PITOT.Value
                row106.val = _ICE_annunCAPT_PITOT
                gridUpdateAnnunCiator(106, _ICE_annunCAPT_PITOT, annunColorOrange(_ICE_annunCAPT_PITOT))
                ' A value printing as 1 gives "EE1".
                If row106.enable Then srlObject.setSrial(row106.port, "EE" & _ICE_annunCAPT_PITOT.ToString(), 1, 1)
            End If

            If _ICE_annunL_ELEV_PITOT <> ICE_annunL_ELEV_PITOT.Value Then
                ' The left elevator probe is row 107, one past 106, giving "EF".
                _ICE_annunL_ELEV_PITOT = ICE_annunL_ELEV_PITOT.Value
                row107.val = _ICE_annunL_ELEV_PITOT
                gridUpdateAnnunCiator(107, _ICE_annunL_ELEV_PITOT, annunColorOrange(_ICE_annunL_ELEV_PITOT))
                ' "EF" plus the value text, for example "EF0" when the light goes out.
                If row107.enable Then srlObject.setSrial(row107.port, "EF" & _ICE_annunL_ELEV_PITOT.ToString(), 1, 1)
            End If

            If _ICE_annunL_ALPHA_VANE <> ICE_annunL_ALPHA_VANE.Value Then
                ' The left alpha vane is row 108, two past 106, giving "EG".
                _ICE_annunL_ALPHA_VANE = ICE_annunL_ALPHA_VANE.Value
                row108.val = _ICE_annunL_ALPHA_VANE
                gridUpdateAnnunCiator(108, _ICE_annunL_ALPHA_VANE, annunColorOrange(_ICE_annunL_ALPHA_VANE))
                ' "EG" goes to row108.port only when row 108 is enabled.
                If row108.enable Then srlObject.setSrial(row108.port, "EG" & _ICE_annunL_ALPHA_VANE.ToString(), 1, 1)
            End If

            If _ICE_annunL_TEMP_PROBE <> ICE_annunL_TEMP_PROBE.Value Then
                ' The left temperature probe is row 109, three past 106, giving "EH".
                _ICE_annunL_TEMP_PROBE = ICE_annunL_TEMP_PROBE.Value
                row109.val = _ICE_annunL_TEMP_PROBE
                gridUpdateAnnunCiator(109, _ICE_annunL_TEMP_PROBE, annunColorOrange(_ICE_annunL_TEMP_PROBE))
                ' A value printing as 1 sends "EH1".
                If row109.enable Then srlObject.setSrial(row109.port, "EH" & _ICE_annunL_TEMP_PROBE.ToString(), 1, 1)
            End If

            If _ICE_annunFO_PITOT <> ICE_annunFO_PITOT.Value Then
                ' The first officer probe is row 110, four past 106, giving "EI".
                _ICE_annunFO_PITOT = ICE_annunFO_PITOT.Value
                row110.val = _ICE_annunFO_PITOT
                gridUpdateAnnunCiator(110, _ICE_annunFO_PITOT, annunColorOrange(_ICE_annunFO_PITOT))
                ' "EI" is sent with 1 and 1, like every probe heat light here.
                If row110.enable Then srlObject.setSrial(row110.port, "EI" & _ICE_annunFO_PITOT.ToString(), 1, 1)
            End If

            If _ICE_annunR_ELEV_PITOT <> ICE_annunR_ELEV_PITOT.Value Then
                ' The right elevator probe is row 111, five past 106, giving "EJ".
                _ICE_annunR_ELEV_PITOT = ICE_annunR_ELEV_PITOT.Value
                row111.val = _ICE_annunR_ELEV_PITOT
                gridUpdateAnnunCiator(111, _ICE_annunR_ELEV_PITOT, annunColorOrange(_ICE_annunR_ELEV_PITOT))
                ' A value printing as 1 gives "EJ1".
                If row111.enable Then srlObject.setSrial(row111.port, "EJ" & _ICE_annunR_ELEV_PITOT.ToString(), 1, 1)
            End If

            If _ICE_annunR_ALPHA_VANE <> ICE_annunR_ALPHA_VANE.Value Then
                ' The right alpha vane is row 112, six past 106, giving "EK".
                _ICE_annunR_ALPHA_VANE = ICE_annunR_ALPHA_VANE.Value
                row112.val = _ICE_annunR_ALPHA_VANE
                gridUpdateAnnunCiator(112, _ICE_annunR_ALPHA_VANE, annunColorOrange(_ICE_annunR_ALPHA_VANE))
                ' "EK" plus the value text goes to row112.port.
                If row112.enable Then srlObject.setSrial(row112.port, "EK" & _ICE_annunR_ALPHA_VANE.ToString(), 1, 1)
            End If

            If _ICE_annunAUX_PITOT <> ICE_annunAUX_PITOT.Value Then
                ' The auxiliary probe is row 113, seven past 106, giving "EL", the last probe
                ' code.
                _ICE_annunAUX_PITOT = ICE_annunAUX_PITOT.Value
                row113.val = _ICE_annunAUX_PITOT
                gridUpdateAnnunCiator(113, _ICE_annunAUX_PITOT, annunColorOrange(_ICE_annunAUX_PITOT))
                ' After this send the next block jumps to row 116; rows 114 and 115 get no block
                ' in this method.
                If row113.enable Then srlObject.setSrial(row113.port, "EL" & _ICE_annunAUX_PITOT.ToString(), 1, 1)
            End If

            ' The cowl anti-ice and valve-open lights are blue with 3 (codes EM to ER, rows 116 to 121).
            If _ICE_annunCOWL_ANTI_ICE_1 <> ICE_annunCOWL_ANTI_ICE_1.Value Then
                ' Cowl anti-ice 1 is row 116 with "EM". Row minus 116 gives how many letters the
                ' second character lies past M, up to row 121 and "ER".
                _ICE_annunCOWL_ANTI_ICE_1 = ICE_annunCOWL_ANTI_ICE_1.Value
                row116.val = _ICE_annunCOWL_ANTI_ICE_1
                gridUpdateAnnunCiator(116, _ICE_annunCOWL_ANTI_ICE_1, annunColorBlue(_ICE_annunCOWL_ANTI_ICE_1))
                ' A value printing as 1 gives "EM1" with 3 as the third argument.
                If row116.enable Then srlObject.setSrial(row116.port, "EM" & _ICE_annunCOWL_ANTI_ICE_1.ToString(), 3, 1)
            End If

            If _ICE_annunCOWL_ANTI_ICE_2 <> ICE_annunCOWL_ANTI_ICE_2.Value Then
                ' Cowl anti-ice 2 is row 117, giving "EN".
                _ICE_annunCOWL_ANTI_ICE_2 = ICE_annunCOWL_ANTI_ICE_2.Value
                row117.val = _ICE_annunCOWL_ANTI_ICE_2
                gridUpdateAnnunCiator(117, _ICE_annunCOWL_ANTI_ICE_2, annunColorBlue(_ICE_annunCOWL_ANTI_ICE_2))
                ' "EN" plus the value text is sent with 3 and 1.
                If row117.enable Then srlObject.setSrial(row117.port, "EN" & _ICE_annunCOWL_ANTI_ICE_2.ToString(), 3, 1)
            End If

            If _ICE_annunVALVE_OPEN_1 <> ICE_annunVALVE_OPEN_1.Value Then
                ' Valve open 1 is row 118, two past 116, giving "EO".
                _ICE_annunVALVE_OPEN_1 = ICE_annunVALVE_OPEN_1.Value
                row118.val = _ICE_annunVALVE_OPEN_1
                gridUpdateAnnunCiator(118, _ICE_annunVALVE_OPEN_1, annunColorBlue(_ICE_annunVALVE_OPEN_1))
                ' A value printing as 0 sends "EO0" when the valve-open light goes out.
                If row118.enable Then srlObject.setSrial(row118.port, "EO" & _ICE_annunVALVE_OPEN_1.ToString(), 3, 1)
            End If

            If _ICE_annunVALVE_OPEN_2 <> ICE_annunVALVE_OPEN_2.Value Then
                ' Valve open 2 is row 119, three past 116, giving "EP".
                _ICE_annunVALVE_OPEN_2 = ICE_annunVALVE_OPEN_2.Value
                row119.val = _ICE_annunVALVE_OPEN_2
                gridUpdateAnnunCiator(119, _ICE_annunVALVE_OPEN_2, annunColorBlue(_ICE_annunVALVE_OPEN_2))
                ' "EP" goes to row119.port only when row 119 is enabled.
                If row119.enable Then srlObject.setSrial(row119.port, "EP" & _ICE_annunVALVE_OPEN_2.ToString(), 3, 1)
            End If

            If _ICE_annunCOWL_VALVE_OPEN_1 <> ICE_annunCOWL_VALVE_OPEN_1.Value Then
                ' Cowl valve open 1 is row 120, four past 116, giving "EQ".
                _ICE_annunCOWL_VALVE_OPEN_1 = ICE_annunCOWL_VALVE_OPEN_1.Value
                row120.val = _ICE_annunCOWL_VALVE_OPEN_1
                gridUpdateAnnunCiator(120, _ICE_annunCOWL_VALVE_OPEN_1, annunColorBlue(_ICE_annunCOWL_VALVE_OPEN_1))
                ' A value printing as 1 gives "EQ1".
                If row120.enable Then srlObject.setSrial(row120.port, "EQ" & _ICE_annunCOWL_VALVE_OPEN_1.ToString(), 3, 1)
            End If

            If _ICE_annunCOWL_VALVE_OPEN_2 <> ICE_annunCOWL_VALVE_OPEN_2.Value Then
                ' Cowl valve open 2 is row 121, five past 116, giving "ER", the last cowl code.
                _ICE_annunCOWL_VALVE_OPEN_2 = ICE_annunCOWL_VALVE_OPEN_2.Value
                row121.val = _ICE_annunCOWL_VALVE_OPEN_2
                gridUpdateAnnunCiator(121, _ICE_annunCOWL_VALVE_OPEN_2, annunColorBlue(_ICE_annunCOWL_VALVE_OPEN_2))
                ' The hydraulic group that follows starts two rows later, at 124, and its codes
                ' continue straight on from ER to ES.
                If row121.enable Then srlObject.setSrial(row121.port, "ER" & _ICE_annunCOWL_VALVE_OPEN_2.ToString(), 3, 1)
            End If

            ' The hydraulic lights are orange but pass 3, unlike most other orange lights. Codes
            ' run ES to EX over rows 124 to 129.
            If _HYD_annunOVERHEAT_elec_1 <> HYD_annunOVERHEAT_elec_1.Value Then
                ' Electric pump overheat 1 is row 124 with "ES". Row minus 124 gives how many
                ' letters the second character lies past S, up to row 129 and "EX".
                _HYD_annunOVERHEAT_elec_1 = HYD_annunOVERHEAT_elec_1.Value
                row124.val = _HYD_annunOVERHEAT_elec_1
                gridUpdateAnnunCiator(124, _HYD_annunOVERHEAT_elec_1, annunColorOrange(_HYD_annunOVERHEAT_elec_1))
                ' A value printing as 1 gives "ES1" with 3.
                If row124.enable Then srlObject.setSrial(row124.port, "ES" & _HYD_annunOVERHEAT_elec_1.ToString(), 3, 1)
            End If

            If _HYD_annunOVERHEAT_elec_2 <> HYD_annunOVERHEAT_elec_2.Value Then
                ' Overheat 2 is row 125, giving "ET".
                _HYD_annunOVERHEAT_elec_2 = HYD_annunOVERHEAT_elec_2.Value
                row125.val = _HYD_annunOVERHEAT_elec_2
                gridUpdateAnnunCiator(125, _HYD_annunOVERHEAT_elec_2, annunColorOrange(_HYD_annunOVERHEAT_elec_2))
                ' "ET" plus the value text goes to row125.port.
                If row125.enable Then srlObject.setSrial(row125.port, "ET" & _HYD_annunOVERHEAT_elec_2.ToString(), 3, 1)
            End If

            If _HYD_annunLOW_PRESS_eng_1 <> HYD_annunLOW_PRESS_eng_1.Value Then
                ' Engine pump low pressure 1 is row 126, two past 124, giving "EU".
                _HYD_annunLOW_PRESS_eng_1 = HYD_annunLOW_PRESS_eng_1.Value
                row126.val = _HYD_annunLOW_PRESS_eng_1
                gridUpdateAnnunCiator(126, _HYD_annunLOW_PRESS_eng_1, annunColorOrange(_HYD_annunLOW_PRESS_eng_1))
                ' A value printing as 1 sends "EU1".
                If row126.enable Then srlObject.setSrial(row126.port, "EU" & _HYD_annunLOW_PRESS_eng_1.ToString(), 3, 1)
            End If

            If _HYD_annunLOW_PRESS_eng_2 <> HYD_annunLOW_PRESS_eng_2.Value Then
                ' Engine pump low pressure 2 is row 127, giving "EV".
                _HYD_annunLOW_PRESS_eng_2 = HYD_annunLOW_PRESS_eng_2.Value
                row127.val = _HYD_annunLOW_PRESS_eng_2
                gridUpdateAnnunCiator(127, _HYD_annunLOW_PRESS_eng_2, annunColorOrange(_HYD_annunLOW_PRESS_eng_2))
                ' The message is "EV" plus the value text, for example "EV0" when the light goes
                ' out.
                If row127.enable Then srlObject.setSrial(row127.port, "EV" & _HYD_annunLOW_PRESS_eng_2.ToString(), 3, 1)
            End If

            If _HYD_annunLOW_PRESS_elec_1 <> HYD_annunLOW_PRESS_elec_1.Value Then
                ' Electric pump low pressure 1 is row 128, four past 124, giving "EW".
                _HYD_annunLOW_PRESS_elec_1 = HYD_annunLOW_PRESS_elec_1.Value
                row128.val = _HYD_annunLOW_PRESS_elec_1
                gridUpdateAnnunCiator(128, _HYD_annunLOW_PRESS_elec_1, annunColorOrange(_HYD_annunLOW_PRESS_elec_1))
                ' "EW" goes out only when row 128 is enabled.
                If row128.enable Then srlObject.setSrial(row128.port, "EW" & _HYD_annunLOW_PRESS_elec_1.ToString(), 3, 1)
            End If

            If _HYD_annunLOW_PRESS_elec_2 <> HYD_annunLOW_PRESS_elec_2.Value Then
                ' Electric pump low pressure 2 is row 129, giving "EX", the last hydraulic code.
                _HYD_annunLOW_PRESS_elec_2 = HYD_annunLOW_PRESS_elec_2.Value
                row129.val = _HYD_annunLOW_PRESS_elec_2
                gridUpdateAnnunCiator(129, _HYD_annunLOW_PRESS_elec_2, annunColorOrange(_HYD_annunLOW_PRESS_elec_2))
                ' After this send the door group starts at row 132, and its codes carry on from EX
                ' to EY.
                If row129.enable Then srlObject.setSrial(row129.port, "EX" & _HYD_annunLOW_PRESS_elec_2.ToString(), 3, 1)
            End If

            ' The eleven door lights are orange with 1, on rows 132 to 143 with codes EY to FJ.
            ' Code FA follows EZ across the letter change.
            If _DOOR_annunFWD_ENTRY <> DOOR_annunFWD_ENTRY.Value Then
                ' The forward entry door is row 132 with "EY". Rows 132 to 143 and codes EY to FJ
                ' advance one step per block, so, for example, row 137 sends "FD".
                _DOOR_annunFWD_ENTRY = DOOR_annunFWD_ENTRY.Value
                row132.val = _DOOR_annunFWD_ENTRY
                gridUpdateAnnunCiator(132, _DOOR_annunFWD_ENTRY, annunColorOrange(_DOOR_annunFWD_ENTRY))
                ' A value printing as 1 gives "EY1".
                If row132.enable Then srlObject.setSrial(row132.port, "EY" & _DOOR_annunFWD_ENTRY.ToString(), 1, 1)
            End If

            If _DOOR_annunFWD_SERVICE <> DOOR_annunFWD_SERVICE.Value Then
                ' The forward service door is row 133 with "EZ", the last E code.
                _DOOR_annunFWD_SERVICE = DOOR_annunFWD_SERVICE.Value
                row133.val = _DOOR_annunFWD_SERVICE
                gridUpdateAnnunCiator(133, _DOOR_annunFWD_SERVICE, annunColorOrange(_DOOR_annunFWD_SERVICE))
                ' "EZ" plus the value text; the next door block's code moves to the F range.
                If row133.enable Then srlObject.setSrial(row133.port, "EZ" & _DOOR_annunFWD_SERVICE.ToString(), 1, 1)
            End If

            If _DOOR_annunAIRSTAIR <> DOOR_annunAIRSTAIR.Value Then
                ' The airstair is row 134 with "FA", two steps past EY once the carry from Z to A
                ' is counted.
                _DOOR_annunAIRSTAIR = DOOR_annunAIRSTAIR.Value
                row134.val = _DOOR_annunAIRSTAIR
                gridUpdateAnnunCiator(134, _DOOR_annunAIRSTAIR, annunColorOrange(_DOOR_annunAIRSTAIR))
                ' A value printing as 1 sends "FA1" on row134.port.
                If row134.enable Then srlObject.setSrial(row134.port, "FA" & _DOOR_annunAIRSTAIR.ToString(), 1, 1)
            End If

            If _DOOR_annunLEFT_FWD_OVERWING <> DOOR_annunLEFT_FWD_OVERWING.Value Then
                ' The left forward overwing exit is row 135 with "FB".
                _DOOR_annunLEFT_FWD_OVERWING = DOOR_annunLEFT_FWD_OVERWING.Value
                row135.val = _DOOR_annunLEFT_FWD_OVERWING
                gridUpdateAnnunCiator(135, _DOOR_annunLEFT_FWD_OVERWING, annunColorOrange(_DOOR_annunLEFT_FWD_OVERWING))
                ' "FB" plus the value text is sent with 1 and 1.
                If row135.enable Then srlObject.setSrial(row135.port, "FB" & _DOOR_annunLEFT_FWD_OVERWING.ToString(), 1, 1)
            End If

            If _DOOR_annunRIGHT_FWD_OVERWING <> DOOR_annunRIGHT_FWD_OVERWING.Value Then
                ' The right forward overwing exit is row 136 with "FC".
                _DOOR_annunRIGHT_FWD_OVERWING = DOOR_annunRIGHT_FWD_OVERWING.Value
                row136.val = _DOOR_annunRIGHT_FWD_OVERWING
                gridUpdateAnnunCiator(136, _DOOR_annunRIGHT_FWD_OVERWING, annunColorOrange(_DOOR_annunRIGHT_FWD_OVERWING))
                ' A value printing as 0 sends "FC0" when the light goes out.
                If row136.enable Then srlObject.setSrial(row136.port, "FC" & _DOOR_annunRIGHT_FWD_OVERWING.ToString(), 1, 1)
            End If

            If _DOOR_annunFWD_CARGO <> DOOR_annunFWD_CARGO.Value Then
                ' The forward cargo door is row 137 with "FD", five steps past row 132 as the rule
                ' gives.
                _DOOR_annunFWD_CARGO = DOOR_annunFWD_CARGO.Value
                row137.val = _DOOR_annunFWD_CARGO
                gridUpdateAnnunCiator(137, _DOOR_annunFWD_CARGO, annunColorOrange(_DOOR_annunFWD_CARGO))
                ' "FD" goes only to row137.port.
                If row137.enable Then srlObject.setSrial(row137.port, "FD" & _DOOR_annunFWD_CARGO.ToString(), 1, 1)
            End If

            If _DOOR_annunEQUIP <> DOOR_annunEQUIP.Value Then
                ' The equipment door is row 138 with "FE".
                _DOOR_annunEQUIP = DOOR_annunEQUIP.Value
                row138.val = _DOOR_annunEQUIP
                gridUpdateAnnunCiator(138, _DOOR_annunEQUIP, annunColorOrange(_DOOR_annunEQUIP))
                ' A value printing as 1 gives "FE1".
                If row138.enable Then srlObject.setSrial(row138.port, "FE" & _DOOR_annunEQUIP.ToString(), 1, 1)
            End If

            If _DOOR_annunLEFT_AFT_OVERWING <> DOOR_annunLEFT_AFT_OVERWING.Value Then
                ' The left aft overwing exit is row 139 with "FF".
                _DOOR_annunLEFT_AFT_OVERWING = DOOR_annunLEFT_AFT_OVERWING.Value
                row139.val = _DOOR_annunLEFT_AFT_OVERWING
                gridUpdateAnnunCiator(139, _DOOR_annunLEFT_AFT_OVERWING, annunColorOrange(_DOOR_annunLEFT_AFT_OVERWING))
                ' "FF" plus the value text is sent if row 139 is enabled.
                If row139.enable Then srlObject.setSrial(row139.port, "FF" & _DOOR_annunLEFT_AFT_OVERWING.ToString(), 1, 1)
            End If

            If _DOOR_annunRIGHT_AFT_OVERWING <> DOOR_annunRIGHT_AFT_OVERWING.Value Then
                ' The right aft overwing exit is row 140 with "FG".
                _DOOR_annunRIGHT_AFT_OVERWING = DOOR_annunRIGHT_AFT_OVERWING.Value
                row140.val = _DOOR_annunRIGHT_AFT_OVERWING
                gridUpdateAnnunCiator(140, _DOOR_annunRIGHT_AFT_OVERWING, annunColorOrange(_DOOR_annunRIGHT_AFT_OVERWING))
                ' A value printing as 1 sends "FG1".
                If row140.enable Then srlObject.setSrial(row140.port, "FG" & _DOOR_annunRIGHT_AFT_OVERWING.ToString(), 1, 1)
            End If

            If _DOOR_annunAFT_CARGO <> DOOR_annunAFT_CARGO.Value Then
                ' The aft cargo door is row 141 with "FH".
                _DOOR_annunAFT_CARGO = DOOR_annunAFT_CARGO.Value
                row141.val = _DOOR_annunAFT_CARGO
                gridUpdateAnnunCiator(141, _DOOR_annunAFT_CARGO, annunColorOrange(_DOOR_annunAFT_CARGO))
                ' "FH" plus the value text goes to row141.port.
                If row141.enable Then srlObject.setSrial(row141.port, "FH" & _DOOR_annunAFT_CARGO.ToString(), 1, 1)
            End If

            If _DOOR_annunAFT_ENTRY <> DOOR_annunAFT_ENTRY.Value Then
                ' The aft entry door is row 142 with "FI".
                _DOOR_annunAFT_ENTRY = DOOR_annunAFT_ENTRY.Value
                row142.val = _DOOR_annunAFT_ENTRY
                gridUpdateAnnunCiator(142, _DOOR_annunAFT_ENTRY, annunColorOrange(_DOOR_annunAFT_ENTRY))
                ' A value printing as 0 sends "FI0".
                If row142.enable Then srlObject.setSrial(row142.port, "FI" & _DOOR_annunAFT_ENTRY.ToString(), 1, 1)
            End If

            If _DOOR_annunAFT_SERVICE <> DOOR_annunAFT_SERVICE.Value Then
                ' The aft service door is row 143 with "FJ", the last door code.
                _DOOR_annunAFT_SERVICE = DOOR_annunAFT_SERVICE.Value
                row143.val = _DOOR_annunAFT_SERVICE
                gridUpdateAnnunCiator(143, _DOOR_annunAFT_SERVICE, annunColorOrange(_DOOR_annunAFT_SERVICE))
                ' After this send the next block jumps to row 146 and code "FO".
                If row143.enable Then srlObject.setSrial(row143.port, "FJ" & _DOOR_annunAFT_SERVICE.ToString(), 1, 1)
            End If

            ' The three zone temperature lights send FO, FP and FQ. The dual bleed light that
            ' follows sends FR. All are orange with 1.
            If _AIR_annunZoneTemp_1 <> AIR_annunZoneTemp_1.Value Then
                ' Zone temperature 1 is row 146 with "FO". Row minus 146 gives how many letters
                ' the second character lies past O, up through row 157 and "FZ".
                _AIR_annunZoneTemp_1 = AIR_annunZoneTemp_1.Value
                row146.val = _AIR_annunZoneTemp_1
                gridUpdateAnnunCiator(146, _AIR_annunZoneTemp_1, annunColorOrange(_AIR_annunZoneTemp_1))
                ' A value printing as 1 gives "FO1".
                If row146.enable Then srlObject.setSrial(row146.port, "FO" & _AIR_annunZoneTemp_1.ToString(), 1, 1)
            End If

            If _AIR_annunZoneTemp_2 <> AIR_annunZoneTemp_2.Value Then
                ' Zone temperature 2 is row 147, giving "FP".
                _AIR_annunZoneTemp_2 = AIR_annunZoneTemp_2.Value
                row147.val = _AIR_annunZoneTemp_2
                gridUpdateAnnunCiator(147, _AIR_annunZoneTemp_2, annunColorOrange(_AIR_annunZoneTemp_2))
                ' "FP" plus the value text goes to row147.port.
                If row147.enable Then srlObject.setSrial(row147.port, "FP" & _AIR_annunZoneTemp_2.ToString(), 1, 1)
            End If

            If _AIR_annunZoneTemp_3 <> AIR_annunZoneTemp_3.Value Then
                ' Zone temperature 3 is row 148, giving "FQ".
                _AIR_annunZoneTemp_3 = AIR_annunZoneTemp_3.Value
                row148.val = _AIR_annunZoneTemp_3
                gridUpdateAnnunCiator(148, _AIR_annunZoneTemp_3, annunColorOrange(_AIR_annunZoneTemp_3))
                ' A value printing as 1 sends "FQ1".
                If row148.enable Then srlObject.setSrial(row148.port, "FQ" & _AIR_annunZoneTemp_3.ToString(), 1, 1)
            End If

            If _AIR_annunDualBleed <> AIR_annunDualBleed.Value Then
                ' Dual bleed is row 149, three past 146, giving "FR".
                _AIR_annunDualBleed = AIR_annunDualBleed.Value
                row149.val = _AIR_annunDualBleed
                gridUpdateAnnunCiator(149, _AIR_annunDualBleed, annunColorOrange(_AIR_annunDualBleed))
                ' "FR" is the last message in this stretch sent with 1; the ram door blocks use 3.
                If row149.enable Then srlObject.setSrial(row149.port, "FR" & _AIR_annunDualBleed.ToString(), 1, 1)
            End If

            ' The ram door, pack trip, wing-body overheat and bleed trip lights are all blue with
            ' 3, in left/right or 1/2 pairs with codes FS to FZ.
            If _AIR_annunRamDoorL <> AIR_annunRamDoorL.Value Then
                ' The left ram door is row 150, four past 146, giving "FS".
                _AIR_annunRamDoorL = AIR_annunRamDoorL.Value
                row150.val = _AIR_annunRamDoorL
                gridUpdateAnnunCiator(150, _AIR_annunRamDoorL, annunColorBlue(_AIR_annunRamDoorL))
                ' A value printing as 1 gives "FS1" with 3.
                If row150.enable Then srlObject.setSrial(row150.port, "FS" & _AIR_annunRamDoorL.ToString(), 3, 1)
            End If

            If _AIR_annunRamDoorR <> AIR_annunRamDoorR.Value Then
                ' The right ram door is row 151, giving "FT".
                _AIR_annunRamDoorR = AIR_annunRamDoorR.Value
                row151.val = _AIR_annunRamDoorR
                gridUpdateAnnunCiator(151, _AIR_annunRamDoorR, annunColorBlue(_AIR_annunRamDoorR))
                ' "FT" plus the value text goes to row151.port.
                If row151.enable Then srlObject.setSrial(row151.port, "FT" & _AIR_annunRamDoorR.ToString(), 3, 1)
            End If

            If _AIR_annunPackTripOff_1 <> AIR_annunPackTripOff_1.Value Then
                ' Pack trip off 1 is row 152, giving "FU".
                _AIR_annunPackTripOff_1 = AIR_annunPackTripOff_1.Value
                row152.val = _AIR_annunPackTripOff_1
                gridUpdateAnnunCiator(152, _AIR_annunPackTripOff_1, annunColorBlue(_AIR_annunPackTripOff_1))
                ' A value printing as 1 sends "FU1".
                If row152.enable Then srlObject.setSrial(row152.port, "FU" & _AIR_annunPackTripOff_1.ToString(), 3, 1)
            End If

            If _AIR_annunPackTripOff_2 <> AIR_annunPackTripOff_2.Value Then
                ' Pack trip off 2 is row 153, giving "FV".
                _AIR_annunPackTripOff_2 = AIR_annunPackTripOff_2.Value
                row153.val = _AIR_annunPackTripOff_2
                gridUpdateAnnunCiator(153, _AIR_annunPackTripOff_2, annunColorBlue(_AIR_annunPackTripOff_2))
                ' "FV" is sent only when row 153 is enabled.
                If row153.enable Then srlObject.setSrial(row153.port, "FV" & _AIR_annunPackTripOff_2.ToString(), 3, 1)
            End If

            If _AIR_annunWingBodyOverheat_1 <> AIR_annunWingBodyOverheat_1.Value Then
                ' Wing-body overheat 1 is row 154, giving "FW".
                _AIR_annunWingBodyOverheat_1 = AIR_annunWingBodyOverheat_1.Value
                row154.val = _AIR_annunWingBodyOverheat_1
                gridUpdateAnnunCiator(154, _AIR_annunWingBodyOverheat_1, annunColorBlue(_AIR_annunWingBodyOverheat_1))
                ' A value printing as 0 sends "FW0" when the light goes out.
                If row154.enable Then srlObject.setSrial(row154.port, "FW" & _AIR_annunWingBodyOverheat_1.ToString(), 3, 1)
            End If

            If _AIR_annunWingBodyOverheat_2 <> AIR_annunWingBodyOverheat_2.Value Then
                ' Wing-body overheat 2 is row 155, giving "FX".
                _AIR_annunWingBodyOverheat_2 = AIR_annunWingBodyOverheat_2.Value
                row155.val = _AIR_annunWingBodyOverheat_2
                gridUpdateAnnunCiator(155, _AIR_annunWingBodyOverheat_2, annunColorBlue(_AIR_annunWingBodyOverheat_2))
                ' "FX" plus the value text is sent with 3 and 1.
                If row155.enable Then srlObject.setSrial(row155.port, "FX" & _AIR_annunWingBodyOverheat_2.ToString(), 3, 1)
            End If

            If _AIR_annunBleedTripOff_1 <> AIR_annunBleedTripOff_1.Value Then
                ' Bleed trip off 1 is row 156, giving "FY".
                _AIR_annunBleedTripOff_1 = AIR_annunBleedTripOff_1.Value
                row156.val = _AIR_annunBleedTripOff_1
                gridUpdateAnnunCiator(156, _AIR_annunBleedTripOff_1, annunColorBlue(_AIR_annunBleedTripOff_1))
                ' A value printing as 1 gives "FY1".
                If row156.enable Then srlObject.setSrial(row156.port, "FY" & _AIR_annunBleedTripOff_1.ToString(), 3, 1)
            End If

            If _AIR_annunBleedTripOff_2 <> AIR_annunBleedTripOff_2.Value Then
                ' Bleed trip off 2 is row 157, eleven past 146, giving "FZ", the last code of the
                ' run.
                _AIR_annunBleedTripOff_2 = AIR_annunBleedTripOff_2.Value
                row157.val = _AIR_annunBleedTripOff_2
                gridUpdateAnnunCiator(157, _AIR_annunBleedTripOff_2, annunColorBlue(_AIR_annunBleedTripOff_2))
                ' After "FZ" the next block sends "GC" from row 160; the codes between them belong
                ' to no block in this method.
                If row157.enable Then srlObject.setSrial(row157.port, "FZ" & _AIR_annunBleedTripOff_2.ToString(), 3, 1)
            End If

            ' The pressurisation lights on rows 160 to 163, codes GC to GF, are blue with 3.
            If _AIR_annunAUTO_FAIL <> AIR_annunAUTO_FAIL.Value Then
                ' The auto fail light is row 160 with "GC". Row minus 160 gives how many letters
                ' the second character lies past C, up to row 163 and "GF".
                _AIR_annunAUTO_FAIL = AIR_annunAUTO_FAIL.Value
                row160.val = _AIR_annunAUTO_FAIL
                gridUpdateAnnunCiator(160, _AIR_annunAUTO_FAIL, annunColorBlue(_AIR_annunAUTO_FAIL))
                ' A value printing as 1 gives "GC1" with 3.
                If row160.enable Then srlObject.setSrial(row160.port, "GC" & _AIR_annunAUTO_FAIL.ToString(), 3, 1)
            End If

            If _AAIR_annunOFFSCHED_DESCENT <> AAIR_annunOFFSCHED_DESCENT.Value Then
                ' Row 161 sends "GD". The AAIR prefix appears on the offset, the cache and the row
                ' call alike, so all three still name the same light.
                _AAIR_annunOFFSCHED_DESCENT = AAIR_annunOFFSCHED_DESCENT.Value
                row161.val = _AAIR_annunOFFSCHED_DESCENT
                gridUpdateAnnunCiator(161, _AAIR_annunOFFSCHED_DESCENT, annunColorBlue(_AAIR_annunOFFSCHED_DESCENT))
                ' "GD" plus the value text goes to row161.port.
                If row161.enable Then srlObject.setSrial(row161.port, "GD" & _AAIR_annunOFFSCHED_DESCENT.ToString(), 3, 1)
            End If

            If _AIR_annunALTN <> AIR_annunALTN.Value Then
                ' The alternate light is row 162, giving "GE".
                _AIR_annunALTN = AIR_annunALTN.Value
                row162.val = _AIR_annunALTN
                gridUpdateAnnunCiator(162, _AIR_annunALTN, annunColorBlue(_AIR_annunALTN))
                ' A value printing as 1 sends "GE1".
                If row162.enable Then srlObject.setSrial(row162.port, "GE" & _AIR_annunALTN.ToString(), 3, 1)
            End If

            If _AIR_annunMANUAL <> AIR_annunMANUAL.Value Then
                ' The manual light is row 163, giving "GF".
                _AIR_annunMANUAL = AIR_annunMANUAL.Value
                row163.val = _AIR_annunMANUAL
                gridUpdateAnnunCiator(163, _AIR_annunMANUAL, annunColorBlue(_AIR_annunMANUAL))
                ' After "GF" the next block is the first fire warning at row 167.
                If row163.enable Then srlObject.setSrial(row163.port, "GF" & _AIR_annunMANUAL.ToString(), 3, 1)
            End If

            ' Fire warnings use annunColorRed; the first one sends upper-case "KR" with 3.
            If _WARN_annunFIRE_WARN_1 <> WARN_annunFIRE_WARN_1.Value Then
                ' The first fire warning is row 167. Its second counterpart is row 177, ten rows
                ' later, and the two are cached and sent separately.
                _WARN_annunFIRE_WARN_1 = WARN_annunFIRE_WARN_1.Value
                row167.val = _WARN_annunFIRE_WARN_1
                gridUpdateAnnunCiator(167, _WARN_annunFIRE_WARN_1, annunColorRed(_WARN_annunFIRE_WARN_1))
                ' A value printing as 1 gives "KR1" with 3.
                If row167.enable Then srlObject.setSrial(row167.port, "KR" & _WARN_annunFIRE_WARN_1.ToString(), 3, 1)
            End If

            ' Master caution is the only K-code light drawn with the yellow helper. It sends "KS",
            ' and its second counterpart sends "Ks".
            If _WARN_annunMASTER_CAUTION_1 <> WARN_annunMASTER_CAUTION_1.Value Then
                ' The first master caution is row 168, and its counterpart is row 178, ten rows on
                ' like the fire warnings.
                _WARN_annunMASTER_CAUTION_1 = WARN_annunMASTER_CAUTION_1.Value
                row168.val = _WARN_annunMASTER_CAUTION_1
                gridUpdateAnnunCiator(168, _WARN_annunMASTER_CAUTION_1, annunColorYellow(_WARN_annunMASTER_CAUTION_1))
                ' A value printing as 1 sends "KS1".
                If row168.enable Then srlObject.setSrial(row168.port, "KS" & _WARN_annunMASTER_CAUTION_1.ToString(), 3, 1)
            End If

            ' The first set of system lights, flight controls, electrical, IRS, APU, fuel and
            ' overheat detection, sends upper-case KT to KY. All are orange with 3.
            If _WARN_annunFLT_CONT <> WARN_annunFLT_CONT.Value Then
                ' Flight controls is row 169 with "KT". Row minus 169 gives how many letters the
                ' second character lies past T, up to row 174 and "KY".
                _WARN_annunFLT_CONT = WARN_annunFLT_CONT.Value
                row169.val = _WARN_annunFLT_CONT
                gridUpdateAnnunCiator(169, _WARN_annunFLT_CONT, annunColorOrange(_WARN_annunFLT_CONT))
                ' A value printing as 1 gives "KT1".
                If row169.enable Then srlObject.setSrial(row169.port, "KT" & _WARN_annunFLT_CONT.ToString(), 3, 1)
            End If

            If _WARN_annunELEC <> WARN_annunELEC.Value Then
                ' The WARN electrical light is row 170, giving "KU". It has its own cache, so it
                ' is compared apart from the electrical panel lights earlier in the method.
                _WARN_annunELEC = WARN_annunELEC.Value
                row170.val = _WARN_annunELEC
                gridUpdateAnnunCiator(170, _WARN_annunELEC, annunColorOrange(_WARN_annunELEC))
                ' "KU" plus the value text goes to row170.port.
                If row170.enable Then srlObject.setSrial(row170.port, "KU" & _WARN_annunELEC.ToString(), 3, 1)
            End If

            If _WARN_annunIRS <> WARN_annunIRS.Value Then
                ' The WARN IRS light is row 171, giving "KV".
                _WARN_annunIRS = WARN_annunIRS.Value
                row171.val = _WARN_annunIRS
                gridUpdateAnnunCiator(171, _WARN_annunIRS, annunColorOrange(_WARN_annunIRS))
                ' A value printing as 1 sends "KV1".
                If row171.enable Then srlObject.setSrial(row171.port, "KV" & _WARN_annunIRS.ToString(), 3, 1)
            End If

            If _WARN_annunAPU <> WARN_annunAPU.Value Then
                ' The WARN APU light is row 172, giving "KW".
                _WARN_annunAPU = WARN_annunAPU.Value
                row172.val = _WARN_annunAPU
                gridUpdateAnnunCiator(172, _WARN_annunAPU, annunColorOrange(_WARN_annunAPU))
                ' "KW" is sent only when row 172 is enabled.
                If row172.enable Then srlObject.setSrial(row172.port, "KW" & _WARN_annunAPU.ToString(), 3, 1)
            End If

            If _WARN_annunFUEL <> WARN_annunFUEL.Value Then
                ' The WARN fuel light is row 173, giving "KX".
                _WARN_annunFUEL = WARN_annunFUEL.Value
                row173.val = _WARN_annunFUEL
                gridUpdateAnnunCiator(173, _WARN_annunFUEL, annunColorOrange(_WARN_annunFUEL))
                ' A value printing as 0 sends "KX0" when the light goes out.
                If row173.enable Then srlObject.setSrial(row173.port, "KX" & _WARN_annunFUEL.ToString(), 3, 1)
            End If

            If _WARN_annunOVHT_DET <> WARN_annunOVHT_DET.Value Then
                ' Overheat detection is row 174, giving "KY", the last upper-case K code.
                _WARN_annunOVHT_DET = WARN_annunOVHT_DET.Value
                row174.val = _WARN_annunOVHT_DET
                gridUpdateAnnunCiator(174, _WARN_annunOVHT_DET, annunColorOrange(_WARN_annunOVHT_DET))
                ' After this send the second fire warning follows at row 177.
                If row174.enable Then srlObject.setSrial(row174.port, "KY" & _WARN_annunOVHT_DET.ToString(), 3, 1)
            End If

            If _WARN_annunFIRE_WARN_2 <> WARN_annunFIRE_WARN_2.Value Then
                ' The second fire warning is row 177, ten rows after the first at 167. It pairs
                ' with the first by row spacing and by code letters that differ only in case.
                _WARN_annunFIRE_WARN_2 = WARN_annunFIRE_WARN_2.Value
                row177.val = _WARN_annunFIRE_WARN_2
                gridUpdateAnnunCiator(177, _WARN_annunFIRE_WARN_2, annunColorRed(_WARN_annunFIRE_WARN_2))
                ' Message codes are case-sensitive. "Kr" here and "KR" for the first fire warning
                ' are different lights, and so are "Ba"/"Bb" and any upper-case pair. Keep the
                ' exact case when copying or editing a block.
                If row177.enable Then srlObject.setSrial(row177.port, "Kr" & _WARN_annunFIRE_WARN_2.ToString(), 3, 1)
            End If

            If _WARN_annunMASTER_CAUTION_2 <> WARN_annunMASTER_CAUTION_2.Value Then
                ' The second master caution is row 178, ten rows after the first at 168.
                _WARN_annunMASTER_CAUTION_2 = WARN_annunMASTER_CAUTION_2.Value
                row178.val = _WARN_annunMASTER_CAUTION_2
                gridUpdateAnnunCiator(178, _WARN_annunMASTER_CAUTION_2, annunColorYellow(_WARN_annunMASTER_CAUTION_2))
                ' A value printing as 1 gives "Ks1", which differs from the first master caution's
                ' "KS1" only in the case of the second letter.
                If row178.enable Then srlObject.setSrial(row178.port, "Ks" & _WARN_annunMASTER_CAUTION_2.ToString(), 3, 1)
            End If

            ' The second set of system lights, anti-ice, engine, hydraulics, overhead, doors and
            ' air conditioning, sends lower-case Kt to Ky. These are distinct codes from the
            ' upper-case set above.
            If _WARN_annunANTI_ICE <> WARN_annunANTI_ICE.Value Then
                ' The WARN anti-ice light is row 179 with "Kt". Row minus 179 gives how many
                ' letters the lower-case second character lies past t, up to row 184 and "Ky".
                _WARN_annunANTI_ICE = WARN_annunANTI_ICE.Value
                row179.val = _WARN_annunANTI_ICE
                gridUpdateAnnunCiator(179, _WARN_annunANTI_ICE, annunColorOrange(_WARN_annunANTI_ICE))
                ' A value printing as 1 sends "Kt1".
                If row179.enable Then srlObject.setSrial(row179.port, "Kt" & _WARN_annunANTI_ICE.ToString(), 3, 1)
            End If

            If _WARN_annunENG <> WARN_annunENG.Value Then
                ' The WARN engine light is row 180, giving "Ku".
                _WARN_annunENG = WARN_annunENG.Value
                row180.val = _WARN_annunENG
                gridUpdateAnnunCiator(180, _WARN_annunENG, annunColorOrange(_WARN_annunENG))
                ' "Ku" plus the value text goes to row180.port.
                If row180.enable Then srlObject.setSrial(row180.port, "Ku" & _WARN_annunENG.ToString(), 3, 1)
            End If

            If _WARN_annunHYD <> WARN_annunHYD.Value Then
                ' The WARN hydraulic light is row 181, giving "Kv".
                _WARN_annunHYD = WARN_annunHYD.Value
                row181.val = _WARN_annunHYD
                gridUpdateAnnunCiator(181, _WARN_annunHYD, annunColorOrange(_WARN_annunHYD))
                ' A value printing as 1 gives "Kv1".
                If row181.enable Then srlObject.setSrial(row181.port, "Kv" & _WARN_annunHYD.ToString(), 3, 1)
            End If

            If _WARN_annunOVERHEAD <> WARN_annunOVERHEAD.Value Then
                ' The WARN overhead light is row 182, giving "Kw".
                _WARN_annunOVERHEAD = WARN_annunOVERHEAD.Value
                row182.val = _WARN_annunOVERHEAD
                gridUpdateAnnunCiator(182, _WARN_annunOVERHEAD, annunColorOrange(_WARN_annunOVERHEAD))
                ' "Kw" is sent only when row 182 is enabled.
                If row182.enable Then srlObject.setSrial(row182.port, "Kw" & _WARN_annunOVERHEAD.ToString(), 3, 1)
            End If

            If _WARN_annunDOORS <> WARN_annunDOORS.Value Then
                ' The WARN doors light is row 183, giving "Kx".
                _WARN_annunDOORS = WARN_annunDOORS.Value
                row183.val = _WARN_annunDOORS
                gridUpdateAnnunCiator(183, _WARN_annunDOORS, annunColorOrange(_WARN_annunDOORS))
                ' A value printing as 0 sends "Kx0" when the light goes out.
                If row183.enable Then srlObject.setSrial(row183.port, "Kx" & _WARN_annunDOORS.ToString(), 3, 1)
            End If

            If _WARN_annunAIR_COND <> WARN_annunAIR_COND.Value Then
                ' The WARN air-conditioning light is row 184, giving "Ky", the last lower-case
                ' code.
                _WARN_annunAIR_COND = WARN_annunAIR_COND.Value
                row184.val = _WARN_annunAIR_COND
                gridUpdateAnnunCiator(184, _WARN_annunAIR_COND, annunColorOrange(_WARN_annunAIR_COND))
                ' After this send the MCP group starts at row 188.
                If row184.enable Then srlObject.setSrial(row184.port, "Ky" & _WARN_annunAIR_COND.ToString(), 3, 1)
            End If

            ' MCP mode lights are green and pass 3. Their codes run from LI to MA but are not
            ' contiguous.
            If _MCP_annunN1 <> MCP_annunN1.Value Then
                ' N1 is row 188 with "LI". The MCP rows rise by one per block from 188 to 202,
                ' while the codes skip letters, so each code must be read from its own block.
                _MCP_annunN1 = MCP_annunN1.Value
                row188.val = _MCP_annunN1
                gridUpdateAnnunCiator(188, _MCP_annunN1, annunColorGreen(_MCP_annunN1))
                ' A value printing as 1 gives "LI1" with 3.
                If row188.enable Then srlObject.setSrial(row188.port, "LI" & _MCP_annunN1.ToString(), 3, 1)
            End If

            If _MCP_annunATArm <> MCP_annunATArm.Value Then
                ' The autothrottle arm cache is written first, as in every block, so the row, grid
                ' and message below all use the new value.
                _MCP_annunATArm = MCP_annunATArm.Value
                row189.val = _MCP_annunATArm
                gridUpdateAnnunCiator(189, _MCP_annunATArm, annunColorGreen(_MCP_annunATArm))
                If row189.enable Then srlObject.setSrial(row189.port, "LJ" & _MCP_annunATArm, 3, 1)
            End If

            If _MCP_annunSPEED <> MCP_annunSPEED.Value Then
                ' Speed is row 190 with "LL". The row is one past the block above, but the code is
                ' two letters past "LJ".
                _MCP_annunSPEED = MCP_annunSPEED.Value
                row190.val = _MCP_annunSPEED
                gridUpdateAnnunCiator(190, _MCP_annunSPEED, annunColorGreen(_MCP_annunSPEED))
                ' A value printing as 1 sends "LL1".
                If row190.enable Then srlObject.setSrial(row190.port, "LL" & _MCP_annunSPEED.ToString(), 3, 1)
            End If

            If _MCP_annunVNAV <> MCP_annunVNAV.Value Then
                ' VNAV is row 191, giving "LM".
                _MCP_annunVNAV = MCP_annunVNAV.Value
                row191.val = _MCP_annunVNAV
                gridUpdateAnnunCiator(191, _MCP_annunVNAV, annunColorGreen(_MCP_annunVNAV))
                ' "LM" plus the value text goes to row191.port.
                If row191.enable Then srlObject.setSrial(row191.port, "LM" & _MCP_annunVNAV.ToString(), 3, 1)
            End If

            If _MCP_annunLNAV <> MCP_annunLNAV.Value Then
                ' LNAV is row 192, giving "LN".
                _MCP_annunLNAV = MCP_annunLNAV.Value
                row192.val = _MCP_annunLNAV
                gridUpdateAnnunCiator(192, _MCP_annunLNAV, annunColorGreen(_MCP_annunLNAV))
                ' A value printing as 0 sends "LN0" when the light goes out.
                If row192.enable Then srlObject.setSrial(row192.port, "LN" & _MCP_annunLNAV.ToString(), 3, 1)
            End If

            If _MCP_annunVOR_LOC <> MCP_annunVOR_LOC.Value Then
                ' VOR/LOC is row 193 with "LP", again a step of two letters for a step of one row.
                _MCP_annunVOR_LOC = MCP_annunVOR_LOC.Value
                row193.val = _MCP_annunVOR_LOC
                gridUpdateAnnunCiator(193, _MCP_annunVOR_LOC, annunColorGreen(_MCP_annunVOR_LOC))
                ' "LP" is sent only when row 193 is enabled.
                If row193.enable Then srlObject.setSrial(row193.port, "LP" & _MCP_annunVOR_LOC.ToString(), 3, 1)
            End If

            If _MCP_annunLVL_CHG <> MCP_annunLVL_CHG.Value Then
                ' Level change is row 194, giving "LQ".
                _MCP_annunLVL_CHG = MCP_annunLVL_CHG.Value
                row194.val = _MCP_annunLVL_CHG
                gridUpdateAnnunCiator(194, _MCP_annunLVL_CHG, annunColorGreen(_MCP_annunLVL_CHG))
                ' A value printing as 1 gives "LQ1".
                If row194.enable Then srlObject.setSrial(row194.port, "LQ" & _MCP_annunLVL_CHG.ToString(), 3, 1)
            End If

            If _MCP_annunHDG_SEL <> MCP_annunHDG_SEL.Value Then
                ' Heading select is row 195, giving "LR".
                _MCP_annunHDG_SEL = MCP_annunHDG_SEL.Value
                row195.val = _MCP_annunHDG_SEL
                gridUpdateAnnunCiator(195, _MCP_annunHDG_SEL, annunColorGreen(_MCP_annunHDG_SEL))
                ' "LR" plus the value text goes to row195.port.
                If row195.enable Then srlObject.setSrial(row195.port, "LR" & _MCP_annunHDG_SEL.ToString(), 3, 1)
            End If

            If _MCP_annunAPP <> MCP_annunAPP.Value Then
                ' Approach is row 196, giving "LS".
                _MCP_annunAPP = MCP_annunAPP.Value
                row196.val = _MCP_annunAPP
                gridUpdateAnnunCiator(196, _MCP_annunAPP, annunColorGreen(_MCP_annunAPP))
                ' A value printing as 1 sends "LS1".
                If row196.enable Then srlObject.setSrial(row196.port, "LS" & _MCP_annunAPP.ToString(), 3, 1)
            End If

            If _MCP_annunALT_HOLD <> MCP_annunALT_HOLD.Value Then
                ' Altitude hold is row 197 with "LU", two letters past "LS".
                _MCP_annunALT_HOLD = MCP_annunALT_HOLD.Value
                row197.val = _MCP_annunALT_HOLD
                gridUpdateAnnunCiator(197, _MCP_annunALT_HOLD, annunColorGreen(_MCP_annunALT_HOLD))
                ' "LU" plus the value text is sent with 3 and 1.
                If row197.enable Then srlObject.setSrial(row197.port, "LU" & _MCP_annunALT_HOLD.ToString(), 3, 1)
            End If

            If _MCP_annunVS <> MCP_annunVS.Value Then
                ' Vertical speed is row 198, giving "LV".
                _MCP_annunVS = MCP_annunVS.Value
                row198.val = _MCP_annunVS
                gridUpdateAnnunCiator(198, _MCP_annunVS, annunColorGreen(_MCP_annunVS))
                ' A value printing as 0 sends "LV0".
                If row198.enable Then srlObject.setSrial(row198.port, "LV" & _MCP_annunVS.ToString(), 3, 1)
            End If

            ' The CMD A/B and CWS A/B lights send LX, LY, LZ and MA.
            If _MCP_annunCMD_A <> MCP_annunCMD_A.Value Then
                ' CMD A is row 199 with "LX", two letters past "LV".
                _MCP_annunCMD_A = MCP_annunCMD_A.Value
                row199.val = _MCP_annunCMD_A
                gridUpdateAnnunCiator(199, _MCP_annunCMD_A, annunColorGreen(_MCP_annunCMD_A))
                ' A value printing as 1 gives "LX1".
                If row199.enable Then srlObject.setSrial(row199.port, "LX" & _MCP_annunCMD_A.ToString(), 3, 1)
            End If

            If _MCP_annunCMD_B <> MCP_annunCMD_B.Value Then
                ' CMD B is row 200, giving "LY".
                _MCP_annunCMD_B = MCP_annunCMD_B.Value
                row200.val = _MCP_annunCMD_B
                gridUpdateAnnunCiator(200, _MCP_annunCMD_B, annunColorGreen(_MCP_annunCMD_B))
                ' "LY" plus the value text goes to row200.port.
                If row200.enable Then srlObject.setSrial(row200.port, "LY" & _MCP_annunCMD_B.ToString(), 3, 1)
            End If

            If _MCP_annunCWS_A <> MCP_annunCWS_A.Value Then
                ' CWS A is row 201, giving "LZ".
                _MCP_annunCWS_A = MCP_annunCWS_A.Value
                row201.val = _MCP_annunCWS_A
                gridUpdateAnnunCiator(201, _MCP_annunCWS_A, annunColorGreen(_MCP_annunCWS_A))
                ' A value printing as 1 sends "LZ1".
                If row201.enable Then srlObject.setSrial(row201.port, "LZ" & _MCP_annunCWS_A.ToString(), 3, 1)
            End If

            If _MCP_annunCWS_B <> MCP_annunCWS_B.Value Then
                ' CWS B is row 202, where the code carries from "LZ" to "MA".
                _MCP_annunCWS_B = MCP_annunCWS_B.Value
                row202.val = _MCP_annunCWS_B
                gridUpdateAnnunCiator(202, _MCP_annunCWS_B, annunColorGreen(_MCP_annunCWS_B))
                ' After "MA" the next block jumps to row 206 and the P codes.
                If row202.enable Then srlObject.setSrial(row202.port, "MA" & _MCP_annunCWS_B.ToString(), 3, 1)
            End If

            ' Main panel lights begin at row 206. Below glideslope 1 is orange and sends "PK".
            If _MAIN_annunBELOW_GS_1 <> MAIN_annunBELOW_GS_1.Value Then
                ' Below glideslope 1 is row 206. Rows 206 to 216 step one per block alongside
                ' codes PK to PU.
                _MAIN_annunBELOW_GS_1 = MAIN_annunBELOW_GS_1.Value
                row206.val = _MAIN_annunBELOW_GS_1
                gridUpdateAnnunCiator(206, _MAIN_annunBELOW_GS_1, annunColorOrange(_MAIN_annunBELOW_GS_1))
                ' A value printing as 1 gives "PK1" with 3.
                If row206.enable Then srlObject.setSrial(row206.port, "PK" & _MAIN_annunBELOW_GS_1.ToString(), 3, 1)
            End If

            ' The first autopilot and autothrottle disconnect lights use annunColorRed. The first
            ' FMC light uses the yellow helper.
            If _MAIN_annunAP_1 <> MAIN_annunAP_1.Value Then
                ' Autopilot 1 is row 207, giving "PL".
                _MAIN_annunAP_1 = MAIN_annunAP_1.Value
                row207.val = _MAIN_annunAP_1
                gridUpdateAnnunCiator(207, _MAIN_annunAP_1, annunColorRed(_MAIN_annunAP_1))
                ' A value printing as 1 sends "PL1".
                If row207.enable Then srlObject.setSrial(row207.port, "PL" & _MAIN_annunAP_1.ToString(), 3, 1)
            End If

            If _MAIN_annunAT_1 <> MAIN_annunAT_1.Value Then
                ' Autothrottle 1 is row 208, giving "PM".
                _MAIN_annunAT_1 = MAIN_annunAT_1.Value
                row208.val = _MAIN_annunAT_1
                gridUpdateAnnunCiator(208, _MAIN_annunAT_1, annunColorRed(_MAIN_annunAT_1))
                ' "PM" plus the value text goes to row208.port.
                If row208.enable Then srlObject.setSrial(row208.port, "PM" & _MAIN_annunAT_1.ToString(), 3, 1)
            End If

            If _MAIN_annunFMC_1 <> MAIN_annunFMC_1.Value Then
                ' FMC 1 is row 209, giving "PN".
                _MAIN_annunFMC_1 = MAIN_annunFMC_1.Value
                row209.val = _MAIN_annunFMC_1
                gridUpdateAnnunCiator(209, _MAIN_annunFMC_1, annunColorYellow(_MAIN_annunFMC_1))
                ' A value printing as 0 sends "PN0" when the light goes out.
                If row209.enable Then srlObject.setSrial(row209.port, "PN" & _MAIN_annunFMC_1.ToString(), 3, 1)
            End If

            ' Speedbrake armed and leading-edge flaps extended are green. Do not arm, stabiliser
            ' out of trim, autobrake disarm, anti-skid inop and leading-edge flaps transit are
            ' orange. All pass 3.
            If _MAIN_annunSPEEDBRAKE_ARMED <> MAIN_annunSPEEDBRAKE_ARMED.Value Then
                ' Speedbrake armed is row 210, giving "PO".
                _MAIN_annunSPEEDBRAKE_ARMED = MAIN_annunSPEEDBRAKE_ARMED.Value
                row210.val = _MAIN_annunSPEEDBRAKE_ARMED
                gridUpdateAnnunCiator(210, _MAIN_annunSPEEDBRAKE_ARMED, annunColorGreen(_MAIN_annunSPEEDBRAKE_ARMED))
                ' A value printing as 1 gives "PO1".
                If row210.enable Then srlObject.setSrial(row210.port, "PO" & _MAIN_annunSPEEDBRAKE_ARMED.ToString(), 3, 1)
            End If

            If _MAIN_annunSPEEDBRAKE_DO_NOT_ARM <> MAIN_annunSPEEDBRAKE_DO_NOT_ARM.Value Then
                ' Do not arm is row 211, giving "PP".
                _MAIN_annunSPEEDBRAKE_DO_NOT_ARM = MAIN_annunSPEEDBRAKE_DO_NOT_ARM.Value
                row211.val = _MAIN_annunSPEEDBRAKE_DO_NOT_ARM
                gridUpdateAnnunCiator(211, _MAIN_annunSPEEDBRAKE_DO_NOT_ARM, annunColorOrange(_MAIN_annunSPEEDBRAKE_DO_NOT_ARM))
                ' "PP" is sent only when row 211 is enabled.
                If row211.enable Then srlObject.setSrial(row211.port, "PP" & _MAIN_annunSPEEDBRAKE_DO_NOT_ARM.ToString(), 3, 1)
            End If

            If _MAIN_annunSTAB_OUT_OF_TRIM <> MAIN_annunSTAB_OUT_OF_TRIM.Value Then
                ' Stabiliser out of trim is row 212, giving "PQ".
                _MAIN_annunSTAB_OUT_OF_TRIM = MAIN_annunSTAB_OUT_OF_TRIM.Value
                row212.val = _MAIN_annunSTAB_OUT_OF_TRIM
                gridUpdateAnnunCiator(212, _MAIN_annunSTAB_OUT_OF_TRIM, annunColorOrange(_MAIN_annunSTAB_OUT_OF_TRIM))
                ' A value printing as 1 sends "PQ1".
                If row212.enable Then srlObject.setSrial(row212.port, "PQ" & _MAIN_annunSTAB_OUT_OF_TRIM.ToString(), 3, 1)
            End If

            If _MAIN_annunAUTO_BRAKE_DISARM <> MAIN_annunAUTO_BRAKE_DISARM.Value Then
                ' Autobrake disarm is row 213, giving "PR".
                _MAIN_annunAUTO_BRAKE_DISARM = MAIN_annunAUTO_BRAKE_DISARM.Value
                row213.val = _MAIN_annunAUTO_BRAKE_DISARM
                gridUpdateAnnunCiator(213, _MAIN_annunAUTO_BRAKE_DISARM, annunColorOrange(_MAIN_annunAUTO_BRAKE_DISARM))
                ' "PR" plus the value text goes to row213.port.
                If row213.enable Then srlObject.setSrial(row213.port, "PR" & _MAIN_annunAUTO_BRAKE_DISARM.ToString(), 3, 1)
            End If

            If _MAIN_annunANTI_SKID_INOP <> MAIN_annunANTI_SKID_INOP.Value Then
                ' Anti-skid inop is row 214, giving "PS".
                _MAIN_annunANTI_SKID_INOP = MAIN_annunANTI_SKID_INOP.Value
                row214.val = _MAIN_annunANTI_SKID_INOP
                gridUpdateAnnunCiator(214, _MAIN_annunANTI_SKID_INOP, annunColorOrange(_MAIN_annunANTI_SKID_INOP))
                ' A value printing as 0 sends "PS0".
                If row214.enable Then srlObject.setSrial(row214.port, "PS" & _MAIN_annunANTI_SKID_INOP.ToString(), 3, 1)
            End If

            If _MAIN_annunLE_FLAPS_TRANSIT <> MAIN_annunLE_FLAPS_TRANSIT.Value Then
                ' Leading-edge flaps transit is row 215, giving "PT".
                _MAIN_annunLE_FLAPS_TRANSIT = MAIN_annunLE_FLAPS_TRANSIT.Value
                row215.val = _MAIN_annunLE_FLAPS_TRANSIT
                gridUpdateAnnunCiator(215, _MAIN_annunLE_FLAPS_TRANSIT, annunColorOrange(_MAIN_annunLE_FLAPS_TRANSIT))
                ' A value printing as 1 gives "PT1".
                If row215.enable Then srlObject.setSrial(row215.port, "PT" & _MAIN_annunLE_FLAPS_TRANSIT.ToString(), 3, 1)
            End If

            If _MAIN_annunLE_FLAPS_EXT <> MAIN_annunLE_FLAPS_EXT.Value Then
                ' Leading-edge flaps extended is row 216, giving "PU", the last code before the
                ' gear lights skip a letter.
                _MAIN_annunLE_FLAPS_EXT = MAIN_annunLE_FLAPS_EXT.Value
                row216.val = _MAIN_annunLE_FLAPS_EXT
                gridUpdateAnnunCiator(216, _MAIN_annunLE_FLAPS_EXT, annunColorGreen(_MAIN_annunLE_FLAPS_EXT))
                ' After "PU" the next block sends "PW" from row 217, so a letter is skipped while
                ' the row count goes on by one.
                If row216.enable Then srlObject.setSrial(row216.port, "PU" & _MAIN_annunLE_FLAPS_EXT.ToString(), 3, 1)
            End If

            ' Each gear position has a transit light drawn with annunColorRed and a locked light
            ' drawn green. The third gear's codes QA and QB sit between the codes of gears 1 and 2
            ' (PW, PX, PY, PZ), because each light keeps its own code regardless of block order.
            If _MAIN_annunGEAR_transit_1 <> MAIN_annunGEAR_transit_1.Value Then
                ' Gear transit 1 is row 217 with "PW". The rows stay in block order, 217 to 222,
                ' while the codes jump as the existing note describes.
                _MAIN_annunGEAR_transit_1 = MAIN_annunGEAR_transit_1.Value
                row217.val = _MAIN_annunGEAR_transit_1
                gridUpdateAnnunCiator(217, _MAIN_annunGEAR_transit_1, annunColorRed(_MAIN_annunGEAR_transit_1))
                ' A value printing as 1 gives "PW1".
                If row217.enable Then srlObject.setSrial(row217.port, "PW" & _MAIN_annunGEAR_transit_1.ToString(), 3, 1)
            End If

            If _MAIN_annunGEAR_locked_1 <> MAIN_annunGEAR_locked_1.Value Then
                ' Gear locked 1 is row 218 with "PX".
                _MAIN_annunGEAR_locked_1 = MAIN_annunGEAR_locked_1.Value
                row218.val = _MAIN_annunGEAR_locked_1
                gridUpdateAnnunCiator(218, _MAIN_annunGEAR_locked_1, annunColorGreen(_MAIN_annunGEAR_locked_1))
                ' "PX" plus the value text goes to row218.port.
                If row218.enable Then srlObject.setSrial(row218.port, "PX" & _MAIN_annunGEAR_locked_1.ToString(), 3, 1)
            End If

            If _MAIN_annunGEAR_transit_3 <> MAIN_annunGEAR_transit_3.Value Then
                ' Gear transit 3 is row 219 but sends "QA". The code comes from the literal, not
                ' from the row.
                _MAIN_annunGEAR_transit_3 = MAIN_annunGEAR_transit_3.Value
                row219.val = _MAIN_annunGEAR_transit_3
                gridUpdateAnnunCiator(219, _MAIN_annunGEAR_transit_3, annunColorRed(_MAIN_annunGEAR_transit_3))
                ' A value printing as 1 sends "QA1".
                If row219.enable Then srlObject.setSrial(row219.port, "QA" & _MAIN_annunGEAR_transit_3.ToString(), 3, 1)
            End If

            If _MAIN_annunGEAR_locked_3 <> MAIN_annunGEAR_locked_3.Value Then
                ' Gear locked 3 is row 220 with "QB".
                _MAIN_annunGEAR_locked_3 = MAIN_annunGEAR_locked_3.Value
                row220.val = _MAIN_annunGEAR_locked_3
                gridUpdateAnnunCiator(220, _MAIN_annunGEAR_locked_3, annunColorGreen(_MAIN_annunGEAR_locked_3))
                ' "QB" is sent only when row 220 is enabled.
                If row220.enable Then srlObject.setSrial(row220.port, "QB" & _MAIN_annunGEAR_locked_3.ToString(), 3, 1)
            End If

            If _MAIN_annunGEAR_transit_2 <> MAIN_annunGEAR_transit_2.Value Then
                ' Gear transit 2 is row 221 with "PY", back in the P range after the two Q codes.
                _MAIN_annunGEAR_transit_2 = MAIN_annunGEAR_transit_2.Value
                row221.val = _MAIN_annunGEAR_transit_2
                gridUpdateAnnunCiator(221, _MAIN_annunGEAR_transit_2, annunColorRed(_MAIN_annunGEAR_transit_2))
                ' A value printing as 0 sends "PY0" when the light goes out.
                If row221.enable Then srlObject.setSrial(row221.port, "PY" & _MAIN_annunGEAR_transit_2.ToString(), 3, 1)
            End If

            If _MAIN_annunGEAR_locked_2 <> MAIN_annunGEAR_locked_2.Value Then
                ' Gear locked 2 is row 222 with "PZ".
                _MAIN_annunGEAR_locked_2 = MAIN_annunGEAR_locked_2.Value
                row222.val = _MAIN_annunGEAR_locked_2
                gridUpdateAnnunCiator(222, _MAIN_annunGEAR_locked_2, annunColorGreen(_MAIN_annunGEAR_locked_2))
                ' After "PZ" the next block sends "QD".
                If row222.enable Then srlObject.setSrial(row222.port, "PZ" & _MAIN_annunGEAR_locked_2.ToString(), 3, 1)
            End If

            If _MAIN_annunAP_2 <> MAIN_annunAP_2.Value Then
                ' Autopilot 2 is row 223 with "QD". Rows 223 to 227 then step one per block with
                ' codes QD to QH.
                _MAIN_annunAP_2 = MAIN_annunAP_2.Value
                row223.val = _MAIN_annunAP_2
                gridUpdateAnnunCiator(223, _MAIN_annunAP_2, annunColorGreen(_MAIN_annunAP_2))
                ' A value printing as 1 gives "QD1".
                If row223.enable Then srlObject.setSrial(row223.port, "QD" & _MAIN_annunAP_2.ToString(), 3, 1)
            End If

            If _MAIN_annunAT_2 <> MAIN_annunAT_2.Value Then
                ' Autothrottle 2 is row 224, giving "QE".
                _MAIN_annunAT_2 = MAIN_annunAT_2.Value
                row224.val = _MAIN_annunAT_2
                gridUpdateAnnunCiator(224, _MAIN_annunAT_2, annunColorGreen(_MAIN_annunAT_2))
                ' "QE" plus the value text goes to row224.port.
                If row224.enable Then srlObject.setSrial(row224.port, "QE" & _MAIN_annunAT_2.ToString(), 3, 1)
            End If

            If _MAIN_annunFMC_2 <> MAIN_annunFMC_2.Value Then
                ' FMC 2 is row 225, giving "QF".
                _MAIN_annunFMC_2 = MAIN_annunFMC_2.Value
                row225.val = _MAIN_annunFMC_2
                gridUpdateAnnunCiator(225, _MAIN_annunFMC_2, annunColorGreen(_MAIN_annunFMC_2))
                ' A value printing as 1 sends "QF1".
                If row225.enable Then srlObject.setSrial(row225.port, "QF" & _MAIN_annunFMC_2.ToString(), 3, 1)
            End If

            If _MAIN_annunSPEEDBRAKE_EXTENDED <> MAIN_annunSPEEDBRAKE_EXTENDED.Value Then
                ' Speedbrake extended is row 226, giving "QG".
                _MAIN_annunSPEEDBRAKE_EXTENDED = MAIN_annunSPEEDBRAKE_EXTENDED.Value
                row226.val = _MAIN_annunSPEEDBRAKE_EXTENDED
                gridUpdateAnnunCiator(226, _MAIN_annunSPEEDBRAKE_EXTENDED, annunColorGreen(_MAIN_annunSPEEDBRAKE_EXTENDED))
                ' "QG" is sent with 3 and 1.
                If row226.enable Then srlObject.setSrial(row226.port, "QG" & _MAIN_annunSPEEDBRAKE_EXTENDED.ToString(), 3, 1)
            End If

            If _MAIN_annunBELOW_GS_2 <> MAIN_annunBELOW_GS_2.Value Then
                ' Below glideslope 2 is row 227, giving "QH", the last main-panel code.
                _MAIN_annunBELOW_GS_2 = MAIN_annunBELOW_GS_2.Value
                row227.val = _MAIN_annunBELOW_GS_2
                gridUpdateAnnunCiator(227, _MAIN_annunBELOW_GS_2, annunColorGreen(_MAIN_annunBELOW_GS_2))
                ' After this send the next block jumps to row 232.
                If row227.enable Then srlObject.setSrial(row227.port, "QH" & _MAIN_annunBELOW_GS_2.ToString(), 3, 1)
            End If

            ' The parking brake light uses annunColorRed and sends "SB" with 3.
            If _PED_annunParkingBrake <> PED_annunParkingBrake.Value Then
                ' The parking brake is row 232. Its cache is compared like every other light, so
                ' the brake's message goes out once per change, not once per tick.
                _PED_annunParkingBrake = PED_annunParkingBrake.Value
                row232.val = _PED_annunParkingBrake
                gridUpdateAnnunCiator(232, _PED_annunParkingBrake, annunColorRed(_PED_annunParkingBrake))
                ' A value printing as 1 gives "SB1".
                If row232.enable Then srlObject.setSrial(row232.port, "SB" & _PED_annunParkingBrake.ToString(), 3, 1)
            End If

            ' The fire panel covers engine overheat 1 and 2 (orange), wheel well (annunColorRed),
            ' fault, APU detector inop and three bottle-discharge lights (orange). Codes run SC to
            ' SJ, all with 3.
            If _FIRE_annunENG_OVERHEAT_1 <> FIRE_annunENG_OVERHEAT_1.Value Then
                ' Engine overheat 1 is row 235 with "SC". Rows 235 to 242 step one per block with
                ' codes SC to SJ, so row minus 235 gives how many letters the second character
                ' lies past C.
                _FIRE_annunENG_OVERHEAT_1 = FIRE_annunENG_OVERHEAT_1.Value
                row235.val = _FIRE_annunENG_OVERHEAT_1
                gridUpdateAnnunCiator(235, _FIRE_annunENG_OVERHEAT_1, annunColorOrange(_FIRE_annunENG_OVERHEAT_1))
                ' A value printing as 1 sends "SC1".
                If row235.enable Then srlObject.setSrial(row235.port, "SC" & _FIRE_annunENG_OVERHEAT_1.ToString(), 3, 1)
            End If

            If _FIRE_annunENG_OVERHEAT_2 <> FIRE_annunENG_OVERHEAT_2.Value Then
                ' Engine overheat 2 is row 236, giving "SD".
                _FIRE_annunENG_OVERHEAT_2 = FIRE_annunENG_OVERHEAT_2.Value
                row236.val = _FIRE_annunENG_OVERHEAT_2
                gridUpdateAnnunCiator(236, _FIRE_annunENG_OVERHEAT_2, annunColorOrange(_FIRE_annunENG_OVERHEAT_2))
                ' "SD" plus the value text goes to row236.port.
                If row236.enable Then srlObject.setSrial(row236.port, "SD" & _FIRE_annunENG_OVERHEAT_2.ToString(), 3, 1)
            End If

            If _FIRE_annunWHEEL_WELL <> FIRE_annunWHEEL_WELL.Value Then
                ' The wheel well light is row 237, giving "SE".
                _FIRE_annunWHEEL_WELL = FIRE_annunWHEEL_WELL.Value
                row237.val = _FIRE_annunWHEEL_WELL
                gridUpdateAnnunCiator(237, _FIRE_annunWHEEL_WELL, annunColorRed(_FIRE_annunWHEEL_WELL))
                ' A value printing as 1 gives "SE1".
                If row237.enable Then srlObject.setSrial(row237.port, "SE" & _FIRE_annunWHEEL_WELL.ToString(), 3, 1)
            End If

            If _FIRE_annunFAULT <> FIRE_annunFAULT.Value Then
                ' The fire fault light is row 238, giving "SF".
                _FIRE_annunFAULT = FIRE_annunFAULT.Value
                row238.val = _FIRE_annunFAULT
                gridUpdateAnnunCiator(238, _FIRE_annunFAULT, annunColorOrange(_FIRE_annunFAULT))
                ' "SF" is sent only when row 238 is enabled.
                If row238.enable Then srlObject.setSrial(row238.port, "SF" & _FIRE_annunFAULT.ToString(), 3, 1)
            End If

            If _FIRE_annunAPU_DET_INOP <> FIRE_annunAPU_DET_INOP.Value Then
                ' APU detector inop is row 239, giving "SG".
                _FIRE_annunAPU_DET_INOP = FIRE_annunAPU_DET_INOP.Value
                row239.val = _FIRE_annunAPU_DET_INOP
                gridUpdateAnnunCiator(239, _FIRE_annunAPU_DET_INOP, annunColorOrange(_FIRE_annunAPU_DET_INOP))
                ' A value printing as 0 sends "SG0" when the light goes out.
                If row239.enable Then srlObject.setSrial(row239.port, "SG" & _FIRE_annunAPU_DET_INOP.ToString(), 3, 1)
            End If

            If _FIRE_annunAPU_BOTTLE_DISCHARGE <> FIRE_annunAPU_BOTTLE_DISCHARGE.Value Then
                ' APU bottle discharge is row 240, giving "SH".
                _FIRE_annunAPU_BOTTLE_DISCHARGE = FIRE_annunAPU_BOTTLE_DISCHARGE.Value
                row240.val = _FIRE_annunAPU_BOTTLE_DISCHARGE
                gridUpdateAnnunCiator(240, _FIRE_annunAPU_BOTTLE_DISCHARGE, annunColorOrange(_FIRE_annunAPU_BOTTLE_DISCHARGE))
                ' A value printing as 1 gives "SH1".
                If row240.enable Then srlObject.setSrial(row240.port, "SH" & _FIRE_annunAPU_BOTTLE_DISCHARGE.ToString(), 3, 1)
            End If

            If _FIRE_annunBOTTLE_DISCHARGE_1 <> FIRE_annunBOTTLE_DISCHARGE_1.Value Then
                ' Bottle discharge 1 is row 241, giving "SI".
                _FIRE_annunBOTTLE_DISCHARGE_1 = FIRE_annunBOTTLE_DISCHARGE_1.Value
                row241.val = _FIRE_annunBOTTLE_DISCHARGE_1
                gridUpdateAnnunCiator(241, _FIRE_annunBOTTLE_DISCHARGE_1, annunColorOrange(_FIRE_annunBOTTLE_DISCHARGE_1))
                ' "SI" plus the value text goes to row241.port.
                If row241.enable Then srlObject.setSrial(row241.port, "SI" & _FIRE_annunBOTTLE_DISCHARGE_1.ToString(), 3, 1)
            End If

            If _FIRE_annunBOTTLE_DISCHARGE_2 <> FIRE_annunBOTTLE_DISCHARGE_2.Value Then
                ' Bottle discharge 2 is row 242, giving "SJ", the last of this run.
                _FIRE_annunBOTTLE_DISCHARGE_2 = FIRE_annunBOTTLE_DISCHARGE_2.Value
                row242.val = _FIRE_annunBOTTLE_DISCHARGE_2
                gridUpdateAnnunCiator(242, _FIRE_annunBOTTLE_DISCHARGE_2, annunColorOrange(_FIRE_annunBOTTLE_DISCHARGE_2))
                ' After this send the fire handle blocks start at row 246.
                If row242.enable Then srlObject.setSrial(row242.port, "SJ" & _FIRE_annunBOTTLE_DISCHARGE_2.ToString(), 3, 1)
            End If

            ' The three fire handle illumination lights use annunColorRed with codes SK, SL and
            ' SM on rows 246 to 248.
            If _FIRE_HandleIlluminated_1 <> FIRE_HandleIlluminated_1.Value Then
                ' Fire handle 1 is row 246 with "SK". Row minus 246 gives how many letters the
                ' second character lies past K, up to row 248 and "SM".
                _FIRE_HandleIlluminated_1 = FIRE_HandleIlluminated_1.Value
                row246.val = _FIRE_HandleIlluminated_1
                gridUpdateAnnunCiator(246, _FIRE_HandleIlluminated_1, annunColorRed(_FIRE_HandleIlluminated_1))
                ' A value printing as 1 gives "SK1" with 3.
                If row246.enable Then srlObject.setSrial(row246.port, "SK" & _FIRE_HandleIlluminated_1.ToString(), 3, 1)
            End If

            If _FIRE_HandleIlluminated_2 <> FIRE_HandleIlluminated_2.Value Then
                ' Fire handle 2 is row 247, giving "SL".
                _FIRE_HandleIlluminated_2 = FIRE_HandleIlluminated_2.Value
                row247.val = _FIRE_HandleIlluminated_2
                gridUpdateAnnunCiator(247, _FIRE_HandleIlluminated_2, annunColorRed(_FIRE_HandleIlluminated_2))
                ' "SL" plus the value text goes to row247.port.
                If row247.enable Then srlObject.setSrial(row247.port, "SL" & _FIRE_HandleIlluminated_2.ToString(), 3, 1)
            End If

            If _FIRE_HandleIlluminated_3 <> FIRE_HandleIlluminated_3.Value Then
                ' Fire handle 3 is row 248, giving "SM".
                _FIRE_HandleIlluminated_3 = FIRE_HandleIlluminated_3.Value
                row248.val = _FIRE_HandleIlluminated_3
                gridUpdateAnnunCiator(248, _FIRE_HandleIlluminated_3, annunColorRed(_FIRE_HandleIlluminated_3))
                ' After this send the next block jumps to row 259 and code "SU".
                If row248.enable Then srlObject.setSrial(row248.port, "SM" & _FIRE_HandleIlluminated_3.ToString(), 3, 1)
            End If

            ' All six cargo fire lights use annunColorRed with 3, on rows 259 to 264 with codes
            ' SU to SZ.
            If _CARGO_annunExtTest_1 <> CARGO_annunExtTest_1.Value Then
                ' Cargo extinguisher test 1 is row 259 with "SU". Row minus 259 gives how many
                ' letters the second character lies past U, up to row 264 and "SZ".
                _CARGO_annunExtTest_1 = CARGO_annunExtTest_1.Value
                row259.val = _CARGO_annunExtTest_1
                gridUpdateAnnunCiator(259, _CARGO_annunExtTest_1, annunColorRed(_CARGO_annunExtTest_1))
                ' A value printing as 1 gives "SU1".
                If row259.enable Then srlObject.setSrial(row259.port, "SU" & _CARGO_annunExtTest_1.ToString(), 3, 1)
            End If

            If _CARGO_annunExtTest_2 <> CARGO_annunExtTest_2.Value Then
                ' Extinguisher test 2 is row 260, giving "SV".
                _CARGO_annunExtTest_2 = CARGO_annunExtTest_2.Value
                row260.val = _CARGO_annunExtTest_2
                gridUpdateAnnunCiator(260, _CARGO_annunExtTest_2, annunColorRed(_CARGO_annunExtTest_2))
                ' "SV" plus the value text goes to row260.port.
                If row260.enable Then srlObject.setSrial(row260.port, "SV" & _CARGO_annunExtTest_2.ToString(), 3, 1)
            End If

            If _CARGO_annunFWD <> CARGO_annunFWD.Value Then
                ' The forward cargo light is row 261, giving "SW".
                _CARGO_annunFWD = CARGO_annunFWD.Value
                row261.val = _CARGO_annunFWD
                gridUpdateAnnunCiator(261, _CARGO_annunFWD, annunColorRed(_CARGO_annunFWD))
                ' A value printing as 1 sends "SW1".
                If row261.enable Then srlObject.setSrial(row261.port, "SW" & _CARGO_annunFWD.ToString(), 3, 1)
            End If

            If _CARGO_annunAFT <> CARGO_annunAFT.Value Then
                ' The aft cargo light is row 262, giving "SX".
                _CARGO_annunAFT = CARGO_annunAFT.Value
                row262.val = _CARGO_annunAFT
                gridUpdateAnnunCiator(262, _CARGO_annunAFT, annunColorRed(_CARGO_annunAFT))
                ' "SX" is sent only when row 262 is enabled.
                If row262.enable Then srlObject.setSrial(row262.port, "SX" & _CARGO_annunAFT.ToString(), 3, 1)
            End If

            If _CARGO_annunDETECTOR_FAULT <> CARGO_annunDETECTOR_FAULT.Value Then
                ' The detector fault light is row 263, giving "SY".
                _CARGO_annunDETECTOR_FAULT = CARGO_annunDETECTOR_FAULT.Value
                row263.val = _CARGO_annunDETECTOR_FAULT
                gridUpdateAnnunCiator(263, _CARGO_annunDETECTOR_FAULT, annunColorRed(_CARGO_annunDETECTOR_FAULT))
                ' A value printing as 0 sends "SY0" when the light goes out.
                If row263.enable Then srlObject.setSrial(row263.port, "SY" & _CARGO_annunDETECTOR_FAULT.ToString(), 3, 1)
            End If

            If _CARGO_annunDISCH <> CARGO_annunDISCH.Value Then
                ' The discharge light is row 264, giving "SZ", the last S code.
                _CARGO_annunDISCH = CARGO_annunDISCH.Value
                row264.val = _CARGO_annunDISCH
                gridUpdateAnnunCiator(264, _CARGO_annunDISCH, annunColorRed(_CARGO_annunDISCH))
                ' After "SZ" the HGS blocks carry into the T range with "TA".
                If row264.enable Then srlObject.setSrial(row264.port, "SZ" & _CARGO_annunDISCH.ToString(), 3, 1)
            End If

            ' The HGS lights are checked last. An exception in any earlier block ends the pass
            ' before these are compared, so they wait for a later tick that gets through.
            If _HGS_annunRWY <> HGS_annunRWY.Value Then
                ' The HGS runway light is row 265 with "TA". Row minus 265 gives how many letters
                ' the second character lies past A, up to row 268 and "TD".
                _HGS_annunRWY = HGS_annunRWY.Value
                row265.val = _HGS_annunRWY
                gridUpdateAnnunCiator(265, _HGS_annunRWY, annunColorRed(_HGS_annunRWY))
                ' A value printing as 1 gives "TA1" with 3.
                If row265.enable Then srlObject.setSrial(row265.port, "TA" & _HGS_annunRWY.ToString(), 3, 1)
            End If

            If _HGS_annunGS <> HGS_annunGS.Value Then
                ' The HGS glideslope light is row 266, giving "TB".
                _HGS_annunGS = HGS_annunGS.Value
                row266.val = _HGS_annunGS
                gridUpdateAnnunCiator(266, _HGS_annunGS, annunColorRed(_HGS_annunGS))
                ' "TB" plus the value text goes to row266.port.
                If row266.enable Then srlObject.setSrial(row266.port, "TB" & _HGS_annunGS.ToString(), 3, 1)
            End If

            If _HGS_annunFAULT <> HGS_annunFAULT.Value Then
                ' The HGS fault light is row 267, giving "TC".
                _HGS_annunFAULT = HGS_annunFAULT.Value
                row267.val = _HGS_annunFAULT
                gridUpdateAnnunCiator(267, _HGS_annunFAULT, annunColorRed(_HGS_annunFAULT))
                ' A value printing as 1 sends "TC1".
                If row267.enable Then srlObject.setSrial(row267.port, "TC" & _HGS_annunFAULT.ToString(), 3, 1)
            End If

            If _HGS_annunCLR <> HGS_annunCLR.Value Then
                ' The HGS clear light is row 268, giving "TD", the last block of the pass.
                _HGS_annunCLR = HGS_annunCLR.Value
                row268.val = _HGS_annunCLR
                gridUpdateAnnunCiator(268, _HGS_annunCLR, annunColorRed(_HGS_annunCLR))
                ' When this send returns, the pass is complete. Every light's cache now matches
                ' the snapshot that Process took at the top.
                If row268.enable Then srlObject.setSrial(row268.port, "TD" & _HGS_annunCLR.ToString(), 3, 1)
            End If

        Catch ex As FSUIPCException
            ' Only a failed message send ends polling. Any other FSUIPC error, and any other
            ' exception caught below, is dropped and the timer keeps firing. The next tick calls
            ' Process again and re-checks every light whose cache was not yet updated.
            If ex.FSUIPCErrorCode = FSUIPCError.FSUIPC_ERR_SENDMSG Then
                ' The timer is stopped before the connection is closed, so no further tick enters
                ' this method and calls Process while the link is being torn down.
                MainClass.TimerAnnun.Stop()
                ' FSUIPCConnection is a shared static connection, so closing it here ends the link
                ' for every offset group in the program, not just "Annun". If Close itself throws,
                ' the exception leaves this method, because a Catch clause does not guard code
                ' inside a sibling Catch, and the flag below stays unchanged.
                FSUIPCConnection.Close()
                ' SimConnnectState is cleared last, after the timer and connection are down.
                ' Anything that sees it as False can rely on polling having already stopped.
                MainClass.SimConnnectState = False
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
