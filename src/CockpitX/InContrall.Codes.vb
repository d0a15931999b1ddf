Namespace CockpitX
Partial Public Class InContrall

    ''' <summary>
    ''' Handles one code from the panel hardware. mKey selects the panel, sKey selects the control
    ''' on that panel, and val is the position. Most branches update a status grid row, then only
    ''' set eFS.Value and rely on the single Process("Toglle") at the end to send it. Some branches
    ''' call Process themselves for two-write commands. Encoder branches hand val to roObj instead
    ''' of setting eFS. An mKey or sKey with no matching Case changes nothing, but it still reaches
    ''' the final Process.
    ''' </summary>
    Private Sub contrall(ByVal mKey As Char, ByVal sKey As Char, ByVal val As Integer)

        ' The Try covers the grid updates as well as the writes. If grdInUpdate or a switchLabels
        ' lookup throws, execution jumps to the Catch and the final Process is skipped for that
        ' code.
        Try

            ' mKey and sKey are compared as single characters, so upper- and lower-case letters
            ' are separate controls. This relies on binary comparison, the Visual Basic default;
            ' under Option Compare Text, "v" and "V" would match the same Case and only the first
            ' would run.
            Select Case mKey
                ' Panel G covers rows 2 to 7 with multi-position selectors labelled through
                ' switchLabels.IRS_*, and rows 10 and 11 with two on/off switches. Rows 24 to 31
                ' belong to an eight-key group that sends a two-write pair. Rows 32 to 49 hold
                ' two-position toggles whose values panels A, B and H also send. Row 17 is shared
                ' text for the two mode selectors.
                Case "G"
                    Select Case sKey

                        Case "L"
                            ' The grid row is written before the command is chosen. A position
                            ' with no Case below still changes the grid, and if the Process at the
                            ' end throws, the grid keeps showing the new position.
                            grdInUpdate(2, switchLabels.IRS_WLAN(val))
                            ' val is an Integer, and each Case string is converted to a number for
                            ' the comparison, so "1" matches 1. Under Option Strict On these Case
                            ' lines would not compile.
                            Select Case val
                                ' Multi-position values follow position × 4294967296 + base, with
                                ' the position in the upper 32 bits and the position 0 value in
                                ' the lower 32. For example, 2 × 4294967296 + 70520 = 8590005112.
                                ' A new position for the same control can be added the same way.
                                Case "0" : eFS.Value = 70520
                                ' Position 1 is 1 × 4294967296 + 70520 = 4295037816. Any val
                                ' outside 0 to 2 matches no Case here, so this branch does not
                                ' change eFS. The grid row has already been written with whatever
                                ' IRS_WLAN returns for that val.
                                Case "1" : eFS.Value = 4295037816
                                Case "2" : eFS.Value = 8590005112
                            End Select

                        Case "M"
                            ' Row 3 shows this five-position selector. Its values use base 69861,
                            ' so position 4 is 4 × 4294967296 + 69861 = 17179869184 + 69861 =
                            ' 17179939045.
                            grdInUpdate(3, switchLabels.IRS_DISPLAY_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69861
                                Case "1" : eFS.Value = 4295037157
                                Case "2" : eFS.Value = 8590004453
                                Case "3" : eFS.Value = 12884971749
                                Case "4" : eFS.Value = 17179939045
                            End Select

                        Case "N"
                            ' Row 4. Base 69863 is the same number the keypad branch below counts
                            ' its keys up from. Here it is sent whole for position 0, and position
                            ' 1 adds 4294967296 to reach 4295037159.
                            grdInUpdate(4, switchLabels.IRS_SYS_DISPLAY_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69863
                                Case "1" : eFS.Value = 4295037159
                            End Select

                        Case "O"
                            ' Row 5 takes the label for val before the keypad mapping runs, so the
                            ' grid shows the new key even when no Case below sets a value for it.
                            grdInUpdate(5, switchLabels.IRS_KEYBOARD(val))

                            ' CStr turns val into text, so here the Case strings are compared as
                            ' strings rather than as numbers. A val of 0 gives "0" and sends
                            ' 69875, not 69863 + 0. A val of 10 or more gives two characters and
                            ' matches nothing.
                            Select Case CStr(val)
                                ' For positions 1 through 9 the value is 69863 + position, for
                                ' example 69863 + 5 = 69868.
                                Case "1" : eFS.Value = 69864
                                Case "2" : eFS.Value = 69865
                                Case "3" : eFS.Value = 69866
                                Case "4" : eFS.Value = 69867
                                Case "5" : eFS.Value = 69868
                                Case "6" : eFS.Value = 69869
                                Case "7" : eFS.Value = 69870
                                Case "8" : eFS.Value = 69871
                                Case "9" : eFS.Value = 69872
                                Case "E" : eFS.Value = 69873
                                Case "0" : eFS.Value = 69875
                                Case "C" : eFS.Value = 69876
                            End Select
                        Case "P"
                            ' Row 6 gets its label from IRS_MODE_SEL, and the same lookup feeds
                            ' row 7 for G Q, so both selectors show their positions with one set
                            ' of texts.
                            grdInUpdate(6, switchLabels.IRS_MODE_SEL(val))
                            Select Case val
                                ' Both G P and G Q write their text into row 17, so that row shows
                                ' the mode of whichever of the two selectors was moved last.
                                Case "0" : eFS.Value = 69887 : grdInUpdate(17, "[ OFF ]")
                                ' Position 1 is 4294967296 + 69887 = 4295037183, and position 3 is
                                ' 3 × 4294967296 + 69887 = 12884901888 + 69887 = 12884971775. A
                                ' position above 3 leaves both eFS and row 17 as they were.
                                Case "1" : eFS.Value = 4295037183 : grdInUpdate(17, "[ ALIGN ]")
                                Case "2" : eFS.Value = 8590004479 : grdInUpdate(17, "[ NAV ]")
                                Case "3" : eFS.Value = 12884971775 : grdInUpdate(17, "[ ATT ]")
                            End Select

                        Case "Q"
                            ' Row 7 belongs to this selector alone. Row 17, written in the Cases
                            ' below, is shared with G P and also with H R, which writes a
                            ' push-button label into it.
                            grdInUpdate(7, switchLabels.IRS_MODE_SEL(val))

                            Select Case val
                                ' The values are one above those of G P at each position, for
                                ' example 69888 versus 69887 at position 0, and position ×
                                ' 4294967296 is added in the same way.
                                Case "0" : eFS.Value = 69888 : grdInUpdate(17, "[ OFF ]")
                                ' Position 1 here is 4294967296 + 69888 = 4295037184, one above
                                ' the 4295037183 that G P sends at the same position.
                                Case "1" : eFS.Value = 4295037184 : grdInUpdate(17, "[ ALIGN ]")
                                Case "2" : eFS.Value = 8590004480 : grdInUpdate(17, "[ NAV ]")
                                Case "3" : eFS.Value = 12884971776 : grdInUpdate(17, "[ ATT ]")

                            End Select

                        Case "R"
                            ' Rows 10 and 11 hold the two on/off switches of this panel, both
                            ' labelled through SWITCH_ON_OFF.
                            grdInUpdate(10, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                ' G R uses base 69856, so position 1 is 4294967296 + 69856 =
                                ' 4295037152.
                                Case "0" : eFS.Value = 69856
                                Case "1" : eFS.Value = 4295037152
                            End Select
                        Case "S"
                            grdInUpdate(11, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                ' G S uses base 69889, one above the 69888 that G Q sends for
                                ' position 0. The values 69887, 69888 and 69889 therefore go to G
                                ' P, G Q and G S in that order.
                                Case "0" : eFS.Value = 69889
                                Case "1" : eFS.Value = 4295037185
                            End Select

                        Case "T"
                            ' All eight rows 24 through 31 are reset to state 0 before the row for
                            ' this control is set, so at most one of G T, U, v, V, W, X, Y and Z
                            ' shows active at a time. Every one of these branches repeats the
                            ' reset, so a control added to this group needs the same loop.
                            For k As Byte = 0 To 7
                                ' As k runs from 0 to 7, 24 + k visits rows 24, 25 and so on up to
                                ' 31. The sum is an Integer, so the Byte counter never has to hold
                                ' the row number itself. Row 24, which G T owns, is reset here and
                                ' then written again on the next line.
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next

                            ' G T owns row 24. The other keys own rows 25 to 31 in the order U, v,
                            ' V, W, X, Y, Z, which is the same order as k = 1 to 7 in the reset
                            ' loop.
                            grdInUpdate(24, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            ' Only position 1 sends anything. Position 0 only updates the grid,
                            ' through the reset loop and the row write above.
                            Select Case val
                                ' eFS holds one value at a time, so each of the two writes needs
                                ' its own Process; setting Value twice before one Process would
                                ' send only the second. Both hex strings are parsed in base 16 and
                                ' end in the same digits, so the same low 32 bits go out twice
                                ' with different high bits. If the first Process throws, the
                                ' second write is never sent.
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011123", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011123", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "U"
                            ' Suppose val is 1 for this key while another key of the group shows
                            ' active. The loop clears the other key's row in the grid, but no
                            ' command goes out for that key; only this key's pair is sent.
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next

                            ' Row 25. With val 0 the branch sends nothing and only leaves all
                            ' eight rows at state 0.
                            grdInUpdate(25, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                ' Both strings of this pair differ from those of G T only in their
                                ' last hex digit, 4 instead of 3, and both strings end with the
                                ' same digits.
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011124", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011124", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        ' Lower-case "v" is a different control from upper-case "V" below; it
                        ' drives row 26 and the value ending in 11125.
                        Case "v"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 26 belongs to lower-case v and row 27 to upper-case V, so the
                            ' grid keeps the two keys apart even though their codes differ only in
                            ' case.
                            grdInUpdate(26, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                ' The pair for v ends in 11125, between the 11124 used by U and
                                ' the 11126 used by V.
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011125", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011125", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "V"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 27 belongs to upper-case V, the fourth row the reset loop
                            ' clears.
                            grdInUpdate(27, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                ' The strings end in 11126. As with the other keys of the group,
                                ' position 0 sets no value here.
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011126", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011126", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "W"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 28 belongs to W, and the pair below ends in 11127.
                            grdInUpdate(28, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011127", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011127", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "X"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 29 belongs to X, with the pair ending in 11128.
                            grdInUpdate(29, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011128", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011128", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "Y"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 30 belongs to Y, with the pair ending in 11129, the last of the
                            ' run that starts at 11123 with G T.
                            grdInUpdate(30, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011129", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011129", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "Z"
                            For k As Byte = 0 To 7
                                grdInUpdate(24 + k, switchLabels.SWITCH_ACTIVE_DEACTIVE(0))
                            Next
                            ' Row 31 belongs to Z. It is the last row the reset loop clears, 24 +
                            ' 7.
                            grdInUpdate(31, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val
                                ' This group ends in 11369 rather than continuing the 11123 to
                                ' 11129 run used by the six keys above.
                                Case "1" : eFS.Value = Convert.ToInt64("2000000011369", 16) : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = Convert.ToInt64("40000000011369", 16) : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        ' G t and A W send the same two values, 69918 and 4295037214. Changing one
                        ' mapping without the other makes the two codes send different commands.
                        Case "t"
                            ' Row 32. G t and G b use SWITCH_ACTIVE_DEACTIVE labels like the group
                            ' above, but they take no part in the reset loop. Several of rows 32
                            ' to 49 can therefore show active at once.
                            grdInUpdate(32, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69918
                                Case "1" : eFS.Value = 4295037214

                            End Select

                        Case "b"
                            ' Row 33. The values 69919 and 4295037215 are also sent by A X, which
                            ' records its state in AFT_Rec_Annun(1) instead of a grid row.
                            grdInUpdate(33, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))

                            Select Case val

                                Case "0" : eFS.Value = 69919
                                Case "1" : eFS.Value = 4295037215

                            End Select

                        Case "a"
                            ' Row 34. G a uses base 70506, so position 1 is 4294967296 + 70506 =
                            ' 4295037802. No other branch in this method sends 70506.
                            grdInUpdate(34, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 70506
                                Case "1" : eFS.Value = 4295037802
                            End Select

                        Case "c"
                            ' Row 35. G a, G c and G w take bases 70506, 70507 and 70508, one
                            ' apart, and rows 34 to 36 follow the same order.
                            grdInUpdate(35, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 70507
                                Case "1" : eFS.Value = 4295037803
                            End Select

                        Case "w"
                            ' Row 36. Base 70508 gives 4295037804 for position 1.
                            grdInUpdate(36, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 70508
                                Case "1" : eFS.Value = 4295037804
                            End Select

                        Case "x"
                            ' Row 37. G x, G y and G z fill rows 37 to 39 with bases 69920 to
                            ' 69922, one per key in order.
                            grdInUpdate(37, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                ' G x, G y and G z send the same values as B A, B B and B C, and G
                                ' d through G h send the same values as B D through B I. The B
                                ' keys set AFT_Rec_Annun flags in place of a grid row.
                                Case "0" : eFS.Value = 69920
                                Case "1" : eFS.Value = 4295037216

                            End Select

                        Case "y"
                            grdInUpdate(38, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69921
                                Case "1" : eFS.Value = 4295037217
                            End Select

                        Case "z"
                            grdInUpdate(39, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69922
                                Case "1" : eFS.Value = 4295037218
                            End Select

                        Case "d"
                            ' Row 40. G d, G m, G e, G f, G g and G h occupy rows 40 to 45 in that
                            ' order, with bases 69912 to 69917. So m sits between d and e in both
                            ' the rows and the values.
                            grdInUpdate(40, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69912
                                Case "1" : eFS.Value = 4295037208

                            End Select

                        Case "m"
                            grdInUpdate(41, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69913
                                Case "1" : eFS.Value = 4295037209
                            End Select

                        Case "e"
                            grdInUpdate(42, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69914
                                Case "1" : eFS.Value = 4295037210
                            End Select

                        Case "f"
                            grdInUpdate(43, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69915
                                Case "1" : eFS.Value = 4295037211
                            End Select

                        Case "g"
                            grdInUpdate(44, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69916
                                Case "1" : eFS.Value = 4295037212
                            End Select

                        Case "h"
                            grdInUpdate(45, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69917
                                Case "1" : eFS.Value = 4295037213
                            End Select

                        Case "i"
                            ' Row 46 takes its text from SWITCH_OFF_ON, while rows 47 and 49 for G
                            ' j and G l use SWITCH_ACTIVE_DEACTIVE. The same val can therefore
                            ' read differently in neighbouring rows.
                            grdInUpdate(46, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                ' G i, G j and G l send the same values as H G, H H and H J.
                                Case "0" : eFS.Value = 69908
                                Case "1" : eFS.Value = 4295037204
                            End Select

                        Case "j"
                            grdInUpdate(47, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69909
                                Case "1" : eFS.Value = 4295037205

                            End Select

                        Case "k"
                            ' Row 48 is the only row from 32 to 49 with three positions. Base
                            ' 69910 gives 2 × 4294967296 + 69910 = 8589934592 + 69910 = 8590004502
                            ' for position 2. No other branch in this method uses base 69910.
                            grdInUpdate(48, switchLabels.SWITCH_VBR(val))
                            Select Case val
                                Case "0" : eFS.Value = 69910
                                Case "1" : eFS.Value = 4295037206
                                Case "2" : eFS.Value = 8590004502
                            End Select

                        Case "l"
                            ' Row 49. Base 69911 gives 4295037207 for position 1, and H J records
                            ' the same pair in AFT_Rec_Annun(17).
                            grdInUpdate(49, switchLabels.SWITCH_ACTIVE_DEACTIVE(val))
                            Select Case val
                                Case "0" : eFS.Value = 69911
                                Case "1" : eFS.Value = 4295037207
                            End Select
                    End Select

                ' Panel A has two kinds of key. A N to A U and A W to A Z keep their state in the
                ' AFT_Mic_Annun and AFT_Rec_Annun arrays and write no grid row. A b to A u write
                ' rows 154 to 169 and 444 to 447 and send selector values in the position ×
                ' 4294967296 + base form.
                Case "A"

                    Select Case sKey

                        Case "N"
                            Select Case val
                                ' The A N to A U keys have no grid row; the position is kept in
                                ' AFT_Mic_Annun, indexes 0 to 7, set True only for position 1.
                                Case "0" : eFS.Value = 69923 : AFT_Mic_Annun(0) = False
                                ' Each of these keys sets its flag in the same Case as its value.
                                ' A val other than 0 or 1 therefore changes neither the flag nor
                                ' eFS.
                                Case "1" : eFS.Value = 4295037219 : AFT_Mic_Annun(0) = True
                            End Select

                        Case "O"
                            Select Case val
                                Case "0" : eFS.Value = 69924 : AFT_Mic_Annun(1) = False
                                Case "1" : eFS.Value = 4295037220 : AFT_Mic_Annun(1) = True

                            End Select

                        Case "P"
                            Select Case val
                                Case "0" : eFS.Value = 69925 : AFT_Mic_Annun(2) = False
                                Case "1" : eFS.Value = 4295037221 : AFT_Mic_Annun(2) = True
                            End Select

                        Case "Q"
                            Select Case val
                                Case "0" : eFS.Value = 69926 : AFT_Mic_Annun(3) = False
                                Case "1" : eFS.Value = 4295037222 : AFT_Mic_Annun(3) = True

                            End Select

                        Case "R"
                            Select Case val
                                Case "0" : eFS.Value = 69927 : AFT_Mic_Annun(4) = False
                                Case "1" : eFS.Value = 4295037223 : AFT_Mic_Annun(4) = True

                            End Select

                        Case "S"
                            Select Case val
                                Case "0" : eFS.Value = 69928 : AFT_Mic_Annun(5) = False
                                Case "1" : eFS.Value = 4295037224 : AFT_Mic_Annun(5) = True

                            End Select

                        Case "T"
                            Select Case val
                                Case "0" : eFS.Value = 69929 : AFT_Mic_Annun(6) = False
                                Case "1" : eFS.Value = 4295037225 : AFT_Mic_Annun(6) = True

                            End Select

                        ' A U breaks the run 69923 to 69929 used by A N to A T and sends base
                        ' 70505 instead, one below the 70506 of G a. Its flag is index 7, the last
                        ' of the eight.
                        Case "U"
                            Select Case val
                                Case "0" : eFS.Value = 70505 : AFT_Mic_Annun(7) = False
                                Case "1" : eFS.Value = 4295037801 : AFT_Mic_Annun(7) = True

                            End Select


                            'REC
                        Case "W"
                            Select Case val
                                ' A W to A Z set AFT_Rec_Annun indexes 0, 1, 3 and 4. Panels B and
                                ' H set indexes 5 to 15 and 17. No branch in this method sets
                                ' index 2 or index 16.
                                Case "0" : eFS.Value = 69918 : AFT_Rec_Annun(0) = False
                                Case "1" : eFS.Value = 4295037214 : AFT_Rec_Annun(0) = True

                            End Select


                        Case "X"
                            Select Case val
                                Case "0" : eFS.Value = 69919 : AFT_Rec_Annun(1) = False
                                Case "1" : eFS.Value = 4295037215 : AFT_Rec_Annun(1) = True

                            End Select


                        Case "Y"
                            Select Case val
                                ' A Y and A Z send the same values as G c and G w.
                                Case "0" : eFS.Value = 70507 : AFT_Rec_Annun(3) = False
                                Case "1" : eFS.Value = 4295037803 : AFT_Rec_Annun(3) = True

                            End Select

                        Case "Z"
                            Select Case val
                                Case "0" : eFS.Value = 70508 : AFT_Rec_Annun(4) = False
                                Case "1" : eFS.Value = 4295037804 : AFT_Rec_Annun(4) = True

                            End Select

                        Case "b"
                            ' Row 154 takes its label from RETRACT_LAND_LTS, which is called
                            ' directly rather than through switchLabels. Base 69743 gives 2 ×
                            ' 4294967296 + 69743 = 8590004335 for position 2.
                            grdInUpdate(154, RETRACT_LAND_LTS(val))
                            Select Case val
                                Case "0" : eFS.Value = 69743
                                Case "1" : eFS.Value = 4295037039
                                Case "2" : eFS.Value = 8590004335
                            End Select

                        Case "c"
                            ' Row 155 uses base 69744, one above A b, with the same three
                            ' positions and the same label lookup.
                            grdInUpdate(155, RETRACT_LAND_LTS(val))

                            Select Case val
                                Case "0" : eFS.Value = 69744
                                Case "1" : eFS.Value = 4295037040
                                Case "2" : eFS.Value = 8590004336
                            End Select

                        Case "d"
                            ' Rows 156 to 160 belong to A d to A h, whose bases run from 69745 to
                            ' 69749, one per key. A h position 1 is therefore 4294967296 + 69749 =
                            ' 4295037045.
                            grdInUpdate(156, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69745
                                Case "1" : eFS.Value = 4295037041
                            End Select

                        Case "e"
                            grdInUpdate(157, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69746
                                Case "1" : eFS.Value = 4295037042
                            End Select

                        Case "f"
                            grdInUpdate(158, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69747
                                Case "1" : eFS.Value = 4295037043
                            End Select

                        Case "g"
                            grdInUpdate(159, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69748
                                Case "1" : eFS.Value = 4295037044
                            End Select

                        Case "h"
                            grdInUpdate(160, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69749
                                Case "1" : eFS.Value = 4295037045
                            End Select

                        Case "i"
                            ' Row 161. Base 69750 and its three positions are the same values J r
                            ' sends. A i and J r thus issue identical commands while writing
                            ' different grid rows, 161 and 94.
                            grdInUpdate(161, APU_GENARATOR_SWITCH(val))
                            Select Case val
                                Case "0" : eFS.Value = 69750
                                Case "1" : eFS.Value = 4295037046
                                Case "2" : eFS.Value = 8590004342
                            End Select
                        Case "j"
                            ' Row 162. The four positions run from 69751 up to 3 × 4294967296 +
                            ' 69751 = 12884901888 + 69751 = 12884971639.
                            grdInUpdate(162, ENGINE_STARTER_SWITCH(val))
                            Select Case val
                                Case "0" : eFS.Value = 69751
                                Case "1" : eFS.Value = 4295037047
                                Case "2" : eFS.Value = 8590004343
                                Case "3" : eFS.Value = 12884971639
                            End Select
                        Case "k"

                            ' Row 163 with base 69753. A j, A l and A k use 69751, 69752 and 69753
                            ' in that order, while their rows are 162, 164 and 163. The row order
                            ' and the base order therefore differ for A k and A l.
                            grdInUpdate(163, ENGINE_STARTER_SWITCH(val))
                            Select Case val
                                Case "0" : eFS.Value = 69753
                                Case "1" : eFS.Value = 4295037049
                                Case "2" : eFS.Value = 8590004345
                                Case "3" : eFS.Value = 12884971641
                            End Select

                        Case "l"

                            ' Row 164 uses ENGINE_IGNATAION_SWITCH and sends three positions. A j
                            ' and A k use ENGINE_STARTER_SWITCH and send four.
                            grdInUpdate(164, ENGINE_IGNATAION_SWITCH(val))
                            Select Case val
                                Case "0" : eFS.Value = 69752
                                Case "1" : eFS.Value = 4295037048
                                Case "2" : eFS.Value = 8590004344
                            End Select


                        Case "m"
                            ' Rows 165 to 169 belong to A m to A q, with bases 69754 to 69758 in
                            ' key order. Of these, A n is the one with three positions and its own
                            ' label lookup.
                            grdInUpdate(165, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69754
                                Case "1" : eFS.Value = 4295037050
                            End Select

                        Case "n"
                            ' Position 2 is 2 × 4294967296 + 69755 = 8590004347.
                            grdInUpdate(166, STROBE_LIGHT_SWITCH(val))

                            Select Case val
                                Case "0" : eFS.Value = 69755
                                Case "1" : eFS.Value = 4295037051
                                Case "2" : eFS.Value = 8590004347

                            End Select
                        Case "o"

                            grdInUpdate(167, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69756
                                Case "1" : eFS.Value = 4295037052
                            End Select

                        Case "p"

                            grdInUpdate(168, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69757
                                Case "1" : eFS.Value = 4295037053
                            End Select

                        Case "q"
                            grdInUpdate(169, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69758
                                Case "1" : eFS.Value = 4295037054
                            End Select

                        Case "r"
                            ' A r writes row 447, while A s, A t and A u write rows 444, 445 and
                            ' 446. A r thus sits last in the grid though it comes first here. Base
                            ' 70614 gives 4295037910 for position 1.
                            grdInUpdate(447, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 70614
                                Case "1" : eFS.Value = 4295037910
                            End Select

                        Case "s"
                            grdInUpdate(444, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69815
                                Case "1" : eFS.Value = 4295037111
                            End Select

                        Case "t"
                            ' Rows 445 and 446 use push-button labels, yet both positions send a
                            ' value: base 69943 for A t and base 69831 for A u.
                            grdInUpdate(445, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69943
                                Case "1" : eFS.Value = 4295037239
                            End Select

                        Case "u"
                            grdInUpdate(446, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69831
                                Case "1" : eFS.Value = 4295037127
                            End Select
                    End Select

                ' Panel B writes no grid rows. Each key records its position in AFT_Rec_Annun,
                ' indexes 5 to 13, and sends a value that a panel G key also sends.
                Case "B"

                    Select Case sKey

                        Case "A"
                            Select Case val
                                Case "0" : eFS.Value = 69920 : AFT_Rec_Annun(5) = False
                                Case "1" : eFS.Value = 4295037216 : AFT_Rec_Annun(5) = True

                            End Select

                        Case "B"
                            Select Case val
                                Case "0" : eFS.Value = 69921 : AFT_Rec_Annun(6) = False
                                Case "1" : eFS.Value = 4295037217 : AFT_Rec_Annun(6) = True
                            End Select

                        Case "C"
                            Select Case val
                                Case "0" : eFS.Value = 69922 : AFT_Rec_Annun(7) = False
                                Case "1" : eFS.Value = 4295037218 : AFT_Rec_Annun(7) = True

                            End Select

                        Case "D"
                            Select Case val
                                Case "0" : eFS.Value = 69912 : AFT_Rec_Annun(8) = False
                                Case "1" : eFS.Value = 4295037208 : AFT_Rec_Annun(8) = True

                            End Select

                        Case "E"
                            Select Case val
                                Case "0" : eFS.Value = 69913 : AFT_Rec_Annun(9) = False
                                Case "1" : eFS.Value = 4295037209 : AFT_Rec_Annun(9) = True

                            End Select

                        Case "F"
                            Select Case val
                                Case "0" : eFS.Value = 69914 : AFT_Rec_Annun(10) = False
                                Case "1" : eFS.Value = 4295037210 : AFT_Rec_Annun(10) = True

                            End Select

                        Case "G"
                            Select Case val
                                Case "0" : eFS.Value = 69915 : AFT_Rec_Annun(11) = False
                                Case "1" : eFS.Value = 4295037211 : AFT_Rec_Annun(11) = True

                            End Select

                        Case "H"
                            Select Case val
                                Case "0" : eFS.Value = 69916 : AFT_Rec_Annun(12) = False
                                Case "1" : eFS.Value = 4295037212 : AFT_Rec_Annun(12) = True

                            End Select

                        Case "I"
                            Select Case val
                                Case "0" : eFS.Value = 69917 : AFT_Rec_Annun(13) = False
                                Case "1" : eFS.Value = 4295037213 : AFT_Rec_Annun(13) = True

                            End Select

                    End Select
                ' Panel H mixes AFT_Rec_Annun keys (G, H and J, indexes 14, 15 and 17) with rows
                ' 1, 13 to 17, 20, 21 and 52 to 61. Three of its push buttons also write status
                ' text into rows 84 to 86.
                Case "H"

                    Select Case sKey

                        Case "G"
                            Select Case val
                                Case "0" : eFS.Value = 69908 : AFT_Rec_Annun(14) = False
                                Case "1" : eFS.Value = 4295037204 : AFT_Rec_Annun(14) = True

                            End Select

                        Case "H"
                            Select Case val
                                Case "0" : eFS.Value = 69909 : AFT_Rec_Annun(15) = False
                                Case "1" : eFS.Value = 4295037205 : AFT_Rec_Annun(15) = True

                            End Select

                        Case "M"
                            ' Row 1. Base 69896 gives 4294967296 + 69896 = 4295037192 for position
                            ' 1.
                            grdInUpdate(1, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69896
                                Case "1" : eFS.Value = 4295037192
                            End Select
                        Case "J"
                            Select Case val
                                ' H J comes after H M here but sets index 17, two above the index
                                ' 15 that H H sets.
                                Case "0" : eFS.Value = 69911 : AFT_Rec_Annun(17) = False
                                Case "1" : eFS.Value = 4295037207 : AFT_Rec_Annun(17) = True
                            End Select
                        Case "N" 'NO For contrall
                            ' Row 13. Base 69930 follows the 69929 used by A T.
                            grdInUpdate(13, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69930
                                Case "1" : eFS.Value = 4295037226
                            End Select
                        Case "O" 'CAPT_CALL
                            ' Row 14. H O's base 69935 sits between H R's 69934 and H P's 69936,
                            ' while H Q uses 69933.
                            grdInUpdate(14, switchLabels.SWITCH_PUSH_BTN(val))

                            Select Case val
                                Case "0" : eFS.Value = 69935
                                Case "1" : eFS.Value = 4295037231
                            End Select
                        Case "P" 'F/O_CALL
                            ' Row 15 holds the push-button label, and row 84 holds the text set
                            ' below. I S also writes row 84 with its SWITCH_BAT_OFF_AUTO text, so
                            ' that row shows whichever of H P and I S arrived last.
                            grdInUpdate(15, switchLabels.SWITCH_PUSH_BTN(val))

                            Select Case val
                                Case "0" : eFS.Value = 69936 : grdInUpdate(84, "[ OFF ]")
                                Case "1" : eFS.Value = 4295037232 : grdInUpdate(84, "[ PRESSED ]")
                            End Select
                        Case "Q" 'NO For contrall
                            ' Row 16 and row 85 work as rows 15 and 84 do for H P; I T writes row
                            ' 85 too. H Q prints "[ ON ]" where H P prints "[ PRESSED ]".
                            grdInUpdate(16, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69933 : grdInUpdate(85, "[ OFF ]")
                                Case "1" : eFS.Value = 4295037229 : grdInUpdate(85, "[ ON ]")
                            End Select
                        Case "R" 'NO For contrall
                            ' G P and G Q also write row 17, with mode text. After H R arrives,
                            ' the row holds a push-button label until one of those selectors moves
                            ' again. Row 86 is shared with I U.
                            grdInUpdate(17, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69934 : grdInUpdate(86, "[ OFF ]")
                                Case "1" : eFS.Value = 4295037230 : grdInUpdate(86, "[ ON ]")

                            End Select
                        Case "S" 'FLT_CONTRL SELECTOR (AUTO+ASAB+MANUAL)
                            ' Row 52 holds three positions from base 69710. H T uses base 69712,
                            ' two above, so neither selector sends 69711.
                            grdInUpdate(52, switchLabels.FLT_CONTRL_B(val))
                            Select Case val
                                Case "0" : eFS.Value = 69710
                                Case "1" : eFS.Value = 4295037006
                                Case "2" : eFS.Value = 8590004302
                            End Select
                        Case "T" 'FLT_CONTRL SELECTOR
                            ' Position 2 is 2 × 4294967296 + 69712 = 8590004304.
                            grdInUpdate(53, switchLabels.FLT_CONTRL_A(val))
                            Select Case val
                                Case "0" : eFS.Value = 69712
                                Case "1" : eFS.Value = 4295037008
                                Case "2" : eFS.Value = 8590004304
                            End Select
                        Case "U" 'ALTERNATE_FLAPS
                            ' Rows 54 and 55 go to H U and H V, with bases 69705 and 69707.
                            grdInUpdate(54, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69705
                                Case "1" : eFS.Value = 4295037001
                            End Select
                        Case "V" 'ALTERNATE_FLAPS
                            ' Row 55 takes its text from Alternative_Flaps, called directly. The
                            ' three positions send 69707, 4295037003 and 8590004299.
                            grdInUpdate(55, Alternative_Flaps(val))
                            Select Case val
                                Case "0" : eFS.Value = 69707
                                Case "1" : eFS.Value = 4295037003
                                Case "2" : eFS.Value = 8590004299
                            End Select

                        Case "W" 'L SPOILER
                            ' Rows 56 and 57 share the FLT_SPOILER lookup. H W uses base 69697 and
                            ' H X uses 69699.
                            grdInUpdate(56, switchLabels.FLT_SPOILER(val))
                            Select Case val
                                Case "0" : eFS.Value = 69697
                                Case "1" : eFS.Value = 4295036993
                            End Select
                        Case "X" 'R SPOILER
                            grdInUpdate(57, switchLabels.FLT_SPOILER(val))
                            Select Case val
                                Case "0" : eFS.Value = 69699
                                Case "1" : eFS.Value = 4295036995
                            End Select

                        Case "Y" 'RUDDER TRIM
                            ' Row 58 uses base 69695, one above the 69694 that H Z sends for
                            ' position 0.
                            grdInUpdate(58, switchLabels.SWITCH_ON_OFF(val))

                            Select Case val
                                Case "0" : eFS.Value = 69695
                                Case "1" : eFS.Value = 4295036991
                            End Select
                        Case "K"
                            ' Rows 20 and 21 belong to H K and H L. These push-button branches
                            ' send a value on both positions; for H K that is 69900 or 4295037196.
                            grdInUpdate(20, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69900
                                Case "1" : eFS.Value = 4295037196
                            End Select
                        Case "L"
                            grdInUpdate(21, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69903
                                Case "1" : eFS.Value = 4295037199
                            End Select
                        Case "Z" 'NAV_VHF Selector
                            ' Row 61 shows NAV_VHF_SEL. Base 69694 starts a run going down: I A to
                            ' I D use 69693, 69692, 69690 and 69691.
                            grdInUpdate(61, switchLabels.NAV_VHF_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69694
                                Case "1" : eFS.Value = 4295036990
                                Case "2" : eFS.Value = 8590004286
                            End Select
                    End Select


                Case "I"

                    Select Case sKey
                        Case "A"
                            ' Row 62 holds three positions from 69693. Position 2 is 8589934592 +
                            ' 69693 = 8590004285.
                            grdInUpdate(62, switchLabels.NAV_IRS_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69693
                                Case "1" : eFS.Value = 4295036989
                                Case "2" : eFS.Value = 8590004285
                            End Select
                        Case "B"
                            ' Row 63. The values are out of key order: I B uses 69692 and I C uses
                            ' 69690, with I D taking 69691.
                            grdInUpdate(63, switchLabels.NAV_FMC_SEL(val))

                            Select Case val
                                Case "0" : eFS.Value = 69692
                                Case "1" : eFS.Value = 4295036988
                                Case "2" : eFS.Value = 8590004284
                            End Select
                        Case "C"
                            grdInUpdate(64, switchLabels.NAV_DISPLAY_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69690
                                Case "1" : eFS.Value = 4295036986
                                Case "2" : eFS.Value = 8590004282
                            End Select
                        Case "D"
                            grdInUpdate(65, switchLabels.NAV_CTRL_PNEL_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69691
                                Case "1" : eFS.Value = 4295036987
                                Case "2" : eFS.Value = 8590004283
                            End Select
                        Case "E"
                            ' Rows 68 to 74 belong to I E to I K. Their bases are 69681, 69677,
                            ' 69678, 69669, 69672, 69670 and 69671, so the values do not follow
                            ' the row order.
                            grdInUpdate(68, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69681
                                ' Position 1 is 4294967296 + 69681 = 4295036977.
                                Case "1" : eFS.Value = 4295036977
                            End Select
                        Case "F"
                            grdInUpdate(69, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69677
                                Case "1" : eFS.Value = 4295036973
                            End Select
                        Case "G"
                            grdInUpdate(70, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69678
                                Case "1" : eFS.Value = 4295036974
                            End Select
                        Case "H"
                            grdInUpdate(71, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69669
                                Case "1" : eFS.Value = 4295036965
                            End Select
                        Case "I"
                            grdInUpdate(72, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69672
                                Case "1" : eFS.Value = 4295036968
                            End Select
                        Case "J"
                            grdInUpdate(73, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69670
                                Case "1" : eFS.Value = 4295036966
                            End Select
                        Case "K"
                            grdInUpdate(74, switchLabels.SWITCH_CLOSED_OPEN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69671
                                Case "1" : eFS.Value = 4295036967
                            End Select
                        Case "L"
                            ' Row 77 is written, but both position Cases below are empty, so I L
                            ' sets no eFS value for any val.
                            grdInUpdate(77, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0"
                                Case "1"
                            End Select
                        Case "M"
                            ' Row 78 uses push-button labels. I M sends 69725 for position 0 and
                            ' 4295037021 for position 1.
                            grdInUpdate(78, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69725
                                Case "1" : eFS.Value = 4295037021
                            End Select
                        Case "N"
                            ' Row 79 shows ELE_DC_SOURCE_SEL. With eight positions, this is the
                            ' widest selector on panel I.
                            grdInUpdate(79, switchLabels.ELE_DC_SOURCE_SEL(val))
                            Select Case val
                                Case "0" : eFS.Value = 69635
                                ' The 8-position form: position 7 is 7 × 4294967296 + 69635 =
                                ' 30064840707.
                                Case "1" : eFS.Value = 4295036931
                                Case "2" : eFS.Value = 8590004227
                                Case "3" : eFS.Value = 12884971523
                                Case "4" : eFS.Value = 17179938819
                                Case "5" : eFS.Value = 21474906115
                                Case "6" : eFS.Value = 25769873411
                                Case "7" : eFS.Value = 30064840707
                            End Select
                        Case "O"
                            ' Row 80 holds seven positions from base 69636, one above I N.
                            ' Position 6 is 6 × 4294967296 + 69636 = 25769803776 + 69636 =
                            ' 25769873412.
                            grdInUpdate(80, switchLabels.ELE_AC_SOURCE_SEL(val))

                            Select Case val
                                Case "0" : eFS.Value = 69636
                                Case "1" : eFS.Value = 4295036932
                                Case "2" : eFS.Value = 8590004228
                                Case "3" : eFS.Value = 12884971524
                                Case "4" : eFS.Value = 17179938820
                                Case "5" : eFS.Value = 21474906116
                                Case "6" : eFS.Value = 25769873412
                            End Select
                        Case "P"
                            ' Row 81 uses SWITCH_OFF_ON. Base 69633 is the lowest value sent on
                            ' panel I.
                            grdInUpdate(81, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69633
                                Case "1" : eFS.Value = 4295036929
                            End Select

                        Case "Q"
                            ' Rows 82 and 83 go to I Q and I R, with bases 69637 and 69638.
                            grdInUpdate(82, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69637
                                Case "1" : eFS.Value = 4295036933
                            End Select
                        Case "R"
                            grdInUpdate(83, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69638
                                Case "1" : eFS.Value = 4295036934
                            End Select

                        Case "S" 'BATTERY_SEL
                            ' This selector has three positions from 69642; position 2 is
                            ' 8589934592 + 69642 = 8590004234. Row 84 is shared with H P.
                            grdInUpdate(84, switchLabels.SWITCH_BAT_OFF_AUTO(val))
                            Select Case val
                                Case "0" : eFS.Value = 69642
                                Case "1" : eFS.Value = 4295036938
                                Case "2" : eFS.Value = 8590004234
                            End Select

                        Case "T" 'BATTERY_SEL
                            ' Row 85 is shared with H Q. I T uses base 69644.
                            grdInUpdate(85, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69644
                                Case "1" : eFS.Value = 4295036940
                            End Select

                        Case "U" 'BATTERY_SEL
                            ' Row 86 is shared with H R. I S, I T and I U use bases two apart:
                            ' 69642, 69644 and 69646.
                            grdInUpdate(86, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69646
                                Case "1" : eFS.Value = 4295036942
                            End Select

                        Case "V" 'GEN1_SEL
                            ' Three positions are sent from base 69649, up to 8590004241 for
                            ' position 2. The grid row is filled from SWITCH_ON_OFF for each of
                            ' them.
                            grdInUpdate(87, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69649
                                Case "1" : eFS.Value = 4295036945
                                Case "2" : eFS.Value = 8590004241
                            End Select


                        Case "W" 'BUS_TIE_ISOLATION
                            ' Row 88 uses SWITCH_OFF_AUTO, with base 69650, one above I V.
                            grdInUpdate(88, switchLabels.SWITCH_OFF_AUTO(val))
                            Select Case val
                                Case "0" : eFS.Value = 69650
                                Case "1" : eFS.Value = 4295036946
                            End Select

                        Case "X" 'GALLEY_FWD_AND_AFT_BEFORE
                            ' I X, I Z, J A and I Y use bases 69659, 69660, 69661 and 69662 and
                            ' write rows 89, 91, 92 and 90. Each has three positions and uses the
                            ' SWITCH_ON_OFF lookup.
                            grdInUpdate(89, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69659
                                Case "1" : eFS.Value = 4295036955
                                Case "2" : eFS.Value = 8590004251
                            End Select
                        Case "Y"
                            grdInUpdate(90, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69662
                                Case "1" : eFS.Value = 4295036958
                                Case "2" : eFS.Value = 8590004254
                            End Select
                        Case "Z"
                            grdInUpdate(91, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69660
                                Case "1" : eFS.Value = 4295036956
                                Case "2" : eFS.Value = 8590004252
                            End Select
                    End Select


                ' Panel J holds wiper selectors in rows 93 and 94, switches in rows 100 to 126,
                ' and two push buttons in rows 150 and 151.
                Case "J"
                    Select Case sKey

                        Case "A"
                            grdInUpdate(92, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69661
                                Case "1" : eFS.Value = 4295036957
                                Case "2" : eFS.Value = 8590004253
                            End Select
                        Case "B"
                            ' Row 93 holds four positions from 69668. Position 3 is 12884901888 +
                            ' 69668 = 12884971556.
                            grdInUpdate(93, switchLabels.SWITCH_WIPER(val))
                            Select Case val
                                Case "0" : eFS.Value = 69668
                                Case "1" : eFS.Value = 4295036964
                                Case "2" : eFS.Value = 8590004260
                                Case "3" : eFS.Value = 12884971556
                            End Select
                        Case "C"
                            ' Row 94 holds four positions from 69741. Position 3 is 12884901888 +
                            ' 69741 = 12884971629.
                            grdInUpdate(94, switchLabels.SWITCH_WIPER(val))
                            Select Case val
                                Case "0" : eFS.Value = 69741
                                Case "1" : eFS.Value = 4295037037
                                Case "2" : eFS.Value = 8590004333
                                Case "3" : eFS.Value = 12884971629
                            End Select
                        Case "r"
                            ' J r writes row 94, as J C does, so that row shows whichever of the
                            ' two arrived last. J r sends the same three values as A i, from base
                            ' 69750.
                            grdInUpdate(94, switchLabels.SWITCH_WIPER(val))
                            Select Case val
                                Case "0" : eFS.Value = 69750
                                Case "1" : eFS.Value = 4295037046
                                Case "2" : eFS.Value = 8590004342
                            End Select
                        Case "D"

                            ' Rows 100 and 101 belong to J D and J E, with bases 69728 and 69729.
                            grdInUpdate(100, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69728
                                Case "1" : eFS.Value = 4295037024
                            End Select
                        Case "E"
                            grdInUpdate(101, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69729
                                Case "1" : eFS.Value = 4295037025
                            End Select
                        Case "F"
                            ' Row 102 uses SWITCH_OFF_ARMED_ON. It has three positions from 69732,
                            ' so position 2 is 8590004324.
                            grdInUpdate(102, switchLabels.SWITCH_OFF_ARMED_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69732
                                Case "1" : eFS.Value = 4295037028
                                Case "2" : eFS.Value = 8590004324
                            End Select

                        Case "G"
                            ' J G and J H share the SWITCH_OFF_AUTO_ON lookup, but J G sends two
                            ' positions and J H sends three. A val of 2 on J G matches no Case.
                            grdInUpdate(103, switchLabels.SWITCH_OFF_AUTO_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69735
                                Case "1" : eFS.Value = 4295037031
                            End Select
                        Case "H"
                            grdInUpdate(104, switchLabels.SWITCH_OFF_AUTO_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69736
                                Case "1" : eFS.Value = 4295037032
                                Case "2" : eFS.Value = 8590004328
                            End Select
                        Case "I"
                            grdInUpdate(105, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69737
                                Case "1" : eFS.Value = 4295037033
                            End Select
                        Case "J"
                            grdInUpdate(106, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 69738
                                Case "1" : eFS.Value = 4295037034
                            End Select


                        Case "K"
                            ' Rows 109 to 115 belong to J K to J Q. Between them they use each
                            ' base from 69767 to 69773 once, but not in key order: K 69767, M
                            ' 69768, Q 69769, N 69770, L 69771, O 69772, P 69773.
                            grdInUpdate(109, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69767
                                Case "1" : eFS.Value = 4295037063
                            End Select
                        Case "L"
                            grdInUpdate(110, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69771
                                Case "1" : eFS.Value = 4295037067
                            End Select
                        Case "M"
                            grdInUpdate(111, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69768
                                Case "1" : eFS.Value = 4295037064
                            End Select


                        Case "N"
                            grdInUpdate(112, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69770
                                Case "1" : eFS.Value = 4295037066
                            End Select
                        Case "O"
                            grdInUpdate(113, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69772
                                Case "1" : eFS.Value = 4295037068
                            End Select
                        Case "P"
                            grdInUpdate(114, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69773
                                Case "1" : eFS.Value = 4295037069
                            End Select

                        Case "Q"
                            grdInUpdate(115, switchLabels.SWITCH_ON_OFF(val))
                            ' J Q is the only key of this run with three positions. Position 2 is
                            ' 8589934592 + 69769 = 8590004361.
                            Select Case val
                                Case "0" : eFS.Value = 69769
                                Case "1" : eFS.Value = 4295037065
                                Case "2" : eFS.Value = 8590004361
                            End Select

                        Case "R"
                            ' Rows 118 to 120 go to J R, J S and J T, with bases 69788 to 69790,
                            ' one apart in key order.
                            grdInUpdate(118, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69788
                                Case "1" : eFS.Value = 4295037084
                            End Select

                        Case "S"
                            grdInUpdate(119, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69789
                                Case "1" : eFS.Value = 4295037085
                            End Select

                        Case "T"
                            grdInUpdate(120, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69790
                                Case "1" : eFS.Value = 4295037086
                            End Select


                        Case "U"
                            ' Rows 123 to 126 go to J U to J X. J W uses 69800 and J X uses 69799,
                            ' so these two run opposite to their row order.
                            grdInUpdate(123, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69797
                                Case "1" : eFS.Value = 4295037093
                            End Select
                        Case "V"
                            grdInUpdate(124, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69798
                                Case "1" : eFS.Value = 4295037094
                            End Select

                        Case "W"
                            grdInUpdate(125, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69800
                                Case "1" : eFS.Value = 4295037096
                            End Select
                        Case "X"
                            grdInUpdate(126, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 69799
                                Case "1" : eFS.Value = 4295037095
                            End Select

                        Case "Y"
                            ' Rows 150 and 151 use push-button labels. J Y sends 69810 or
                            ' 4295037106, and J Z sends 69812 or 4295037108.
                            grdInUpdate(150, switchLabels.SWITCH_PUSH_BTN(val))

                            Select Case val
                                Case "0" : eFS.Value = 69810
                                Case "1" : eFS.Value = 4295037106
                            End Select
                        Case "Z"
                            grdInUpdate(151, switchLabels.SWITCH_PUSH_BTN(val))

                            Select Case val
                                Case "0" : eFS.Value = 69812
                                Case "1" : eFS.Value = 4295037108
                            End Select
                    End Select
                ' Panel K has an air-temperature selector in row 129 and three keys in rows 130 to
                ' 132 that pass a flag to roObj. Switches fill rows 133 to 141. Two keys call
                ' roObj methods with no grid row, and two selectors, K Q and K P, send values with
                ' no grid row.
                Case "K"

                    Select Case sKey

                        Case "A"
                            ' Rows 129 to 132 all use SWITCH_AIR_TEMP_SOURCE, but only K A turns
                            ' the position into a value. K B to K D reduce it to True or False for
                            ' roObj.
                            grdInUpdate(129, switchLabels.SWITCH_AIR_TEMP_SOURCE(val))
                            Select Case val
                                ' Position 6 is 6 × 4294967296 + 69945 = 25769873721.
                                Case "0" : eFS.Value = 69945
                                Case "1" : eFS.Value = 4295037241
                                Case "2" : eFS.Value = 8590004537
                                Case "3" : eFS.Value = 12884971833
                                Case "4" : eFS.Value = 17179939129
                                Case "5" : eFS.Value = 21474906425
                                Case "6" : eFS.Value = 25769873721

                            End Select
                        Case "B"
                            grdInUpdate(130, switchLabels.SWITCH_AIR_TEMP_SOURCE(val))
                            ' Any nonzero position is passed as True, so positions 1 through 6 of
                            ' this selector all reach tempSourceA the same way.
                            roObj.tempSourceA(val <> 0)
                        Case "C"
                            grdInUpdate(131, switchLabels.SWITCH_AIR_TEMP_SOURCE(val))
                            ' tempSourceB gets False for position 0 and True for any other
                            ' position, as tempSourceA does above.
                            roObj.tempSourceB(val <> 0)
                        Case "D"
                            grdInUpdate(132, switchLabels.SWITCH_AIR_TEMP_SOURCE(val))
                            ' tempSourceC follows the same rule. None of these three keys sets
                            ' eFS.
                            roObj.tempSourceC(val <> 0)
                        Case "E"
                            ' Row 133 uses base 70504, one below the 70505 of A U.
                            grdInUpdate(133, switchLabels.SWITCH_OFF_AUTO(val))
                            Select Case val
                                Case "0" : eFS.Value = 70504
                                Case "1" : eFS.Value = 4295037800
                            End Select


                        Case "F"
                            ' Row 134 uses base 69828. K I, K J and K G use 69832, 69833 and
                            ' 69834.
                            grdInUpdate(134, switchLabels.SWITCH_OFF_AUTO(val))
                            Select Case val
                                Case "0" : eFS.Value = 69828
                                Case "1" : eFS.Value = 4295037124
                            End Select

                        Case "G"
                            ' Row 135 uses SWITCH_BAT_OFF_AUTO, as I S does. Three positions from
                            ' 69834 make position 2 equal to 8590004426.
                            grdInUpdate(135, switchLabels.SWITCH_BAT_OFF_AUTO(val))
                            Select Case val
                                Case "0" : eFS.Value = 69834
                                Case "1" : eFS.Value = 4295037130
                                Case "2" : eFS.Value = 8590004426
                            End Select

                        Case "H"
                            ' Row 136 uses base 69841, so position 1 gives 4295037137.
                            grdInUpdate(136, switchLabels.SWITCH_PUSH_BTN(val))

                            Select Case val
                                Case "0" : eFS.Value = 69841
                                Case "1" : eFS.Value = 4295037137
                            End Select

                        Case "I"
                            grdInUpdate(137, switchLabels.SWITCH_OFF_AUTO_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69832
                                Case "1" : eFS.Value = 4295037128
                                Case "2" : eFS.Value = 8590004424
                            End Select

                        Case "J"
                            grdInUpdate(138, switchLabels.SWITCH_OFF_AUTO_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69833
                                Case "1" : eFS.Value = 4295037129
                                Case "2" : eFS.Value = 8590004425
                            End Select
                        Case "K"
                            ' Rows 139 to 141 belong to K K, K L and K M, with bases 69842, 69844
                            ' and 69843. K L and K M are therefore swapped in value order.
                            grdInUpdate(139, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69842
                                Case "1" : eFS.Value = 4295037138
                            End Select
                        Case "L"
                            grdInUpdate(140, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69844
                                Case "1" : eFS.Value = 4295037140
                            End Select
                        Case "M"
                            grdInUpdate(141, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 69843
                                Case "1" : eFS.Value = 4295037139
                            End Select
                        Case "N"
                            Select Case val
                                ' Position 0 calls the Mns method and position 1 the Pls method;
                                ' any other position does nothing, and no eFS value is set.
                                Case "0" : roObj.Pres_FLT_ALT_Mns()
                                Case "1" : roObj.Pres_FLT_ALT_Pls()
                            End Select

                        Case "O"
                            Select Case val
                                ' K O follows K N with the landing-altitude pair of roObj methods.
                                ' Each code calls at most one of the two methods and leaves the
                                ' grid untouched.
                                Case "0" : roObj.Pres_FLT_LAND_ALT_Mns()
                                Case "1" : roObj.Pres_FLT_LAND_ALT_Pls()
                            End Select
                        Case "Q"
                            ' K Q and K P write no grid row. K Q sends three positions from 69854
                            ' and K P from 69855, so K P position 2 is 8589934592 + 69855 =
                            ' 8590004447.
                            Select Case val
                                Case "0" : eFS.Value = 69854
                                Case "1" : eFS.Value = 4295037150
                                Case "2" : eFS.Value = 8590004446
                            End Select

                        Case "P"
                            Select Case val
                                Case "0" : eFS.Value = 69855
                                Case "1" : eFS.Value = 4295037151
                                Case "2" : eFS.Value = 8590004447
                            End Select
                    End Select

                Case "M"

                    Select Case sKey

                        ' Panel M mixes three kinds of key: fixed commands that ignore val,
                        ' encoders handled by roObj, and selectors using the position × 4294967296
                        ' + base form.
                        Case "K"
                            ' The value is set whatever val is, so this command goes out on both
                            ' positions and only the grid shows which one arrived. -4294897317 is
                            ' -1 × 4294967296 + 69979; the next two keys use 69980 and 69981.
                            eFS.Value = -4294897317 'CDU power loss
                            ' Row 219. M K, M L and M M fill rows 219 to 221 and send their value
                            ' for either position.
                            grdInUpdate(219, switchLabels.SWITCH_PUSH_BTN(val))

                        Case "L"
                            eFS.Value = -4294897316 ' TO CO chiled available
                            grdInUpdate(220, switchLabels.SWITCH_PUSH_BTN(val))
                        Case "M"
                            eFS.Value = -4294897315 'AIR START
                            grdInUpdate(221, switchLabels.SWITCH_PUSH_BTN(val))
                        Case "k"
                            ' M k, M l and M m count down, using low words 70071, 70070 and 70069
                            ' with the upper word all ones.
                            eFS.Value = -4294897225 ' DOME 13
                            ' Rows 224 to 226 belong to M k, M l and M m. As with the upper-case
                            ' keys above, the value is fixed whatever val is.
                            grdInUpdate(224, switchLabels.SWITCH_PUSH_BTN(val))
                        Case "l"
                            eFS.Value = -4294897226 ' STUP 14
                            grdInUpdate(225, switchLabels.SWITCH_PUSH_BTN(val))
                        Case "m"
                            eFS.Value = -4294897227 '  STROBE LIGHT
                            grdInUpdate(226, switchLabels.SWITCH_PUSH_BTN(val))
                        Case "N" 'Capt_EFIS_Control_Panel
                            ' The captain and the other EFIS panel call the same roObj methods and
                            ' are told apart only by the second argument: 355 here and 411 under O
                            ' M for minimums, 365 here and 421 under O X for baro. New panels must
                            ' keep these arguments distinct.
                            roObj.EFIS_CAP_Minimus(val, 355)
                            ' Here the grid row is written after the roObj call, the reverse of
                            ' most encoder branches in this method. If EFIS_CAP_Minimus throws,
                            ' row 173 is therefore not updated.
                            grdInUpdate(173, switchLabels.SWITCH_Enconder(val))
                        Case "P"
                            Select Case val
                                ' Row 174 takes plain text, "RADIO" or "BARO", instead of a
                                ' lookup. Base 69988 gives 4295037284 for position 1.
                                Case "0" : eFS.Value = 69988 : grdInUpdate(174, "RADIO")
                                Case "1" : eFS.Value = 4295037284 : grdInUpdate(174, "BARO")
                            End Select

                        Case "Q"
                            Select Case val
                                ' Only position 0 sends a command, and the grid row is written
                                ' only inside that Case, so position 1 changes neither.
                                Case "0" : eFS.Value = -4294897307 : grdInUpdate(175, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "R"
                            ' Row 176 uses VOR_Selector_1, with three positions from 69990, so
                            ' position 2 is 8590004582.
                            grdInUpdate(176, switchLabels.VOR_Selector_1(val))
                            Select Case val
                                Case "0" : eFS.Value = 69990
                                Case "1" : eFS.Value = 4295037286
                                Case "2" : eFS.Value = 8590004582
                            End Select
                        Case "S"
                            ' Row 177 holds four positions from 69991. Position 3 is 12884901888 +
                            ' 69991 = 12884971879.
                            grdInUpdate(177, switchLabels.EFIS_MODE_Selector(val))
                            Select Case val
                                Case "0" : eFS.Value = 69991
                                Case "1" : eFS.Value = 4295037287
                                Case "2" : eFS.Value = 8590004583
                                Case "3" : eFS.Value = 12884971879
                            End Select
                        Case "T"
                            ' Here the grid row is written for every position, but only position 0
                            ' sends a command.
                            grdInUpdate(178, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897304
                            End Select

                        Case "U"
                            ' Row 179. Position 0 sends 69993 with a zero upper word. Positions 1
                            ' to 7 keep 69993 in the low 32 bits and carry upper words from -15 to
                            ' -9. Position 1 is -15 × 4294967296 + 69993 = -64424509440 + 69993 =
                            ' -64424439447, and position 7 is -9 × 4294967296 + 69993 =
                            ' -38654635671. O T uses the plain position × 4294967296 form for its
                            ' eight positions.
                            grdInUpdate(179, switchLabels.EFIS_RANGE_Selector(val))
                            Select Case val
                                Case "0" : eFS.Value = 69993
                                Case "1" : eFS.Value = -64424439447
                                Case "2" : eFS.Value = -60129472151
                                Case "3" : eFS.Value = -55834504855
                                Case "4" : eFS.Value = -51539537559
                                Case "5" : eFS.Value = -47244570263
                                Case "6" : eFS.Value = -42949602967
                                Case "7" : eFS.Value = -38654635671
                            End Select
                        Case "V"
                            Select Case val
                                ' M V, M W and M X write their rows, 180 to 182, only for position
                                ' 0. They send low words 69994, 69995 and 69996 under an all-ones
                                ' upper word.
                                Case "0" : eFS.Value = -4294897302 : grdInUpdate(180, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "W"
                            Select Case val
                                Case "0" : eFS.Value = -4294897301 : grdInUpdate(181, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "X"
                            Select Case val
                                Case "0" : eFS.Value = -4294897300 : grdInUpdate(182, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "Y" 'Capt_EFIS_Control_Panel
                            ' Baro on this panel passes 365. The grid row, 183, is written after
                            ' the call, as at M N.
                            roObj.EFIS_CAP_Baro(val, 365)
                            grdInUpdate(183, switchLabels.SWITCH_Enconder(val))

                        Case "Z"

                            Select Case val
                                ' Row 184 takes "IN" or "HPA" as text. Base 69998 gives 4295037294
                                ' for position 1.
                                Case "0" : eFS.Value = 69998 : grdInUpdate(184, "IN")
                                Case "1" : eFS.Value = 4295037294 : grdInUpdate(184, "HPA")

                            End Select

                    End Select

                ' Panel N holds the rest of the first EFIS keys in rows 185 to 193. From row 229
                ' on come the MCP keys and knobs: encoder branches pass val to roObj, and most
                ' push buttons send only on position 0.
                Case "N"

                    Select Case sKey

                        Case "A"
                            Select Case val
                                ' N A, like M V to M X, writes row 185 only inside the position 0
                                ' Case. Its low word is 69999.
                                Case "0" : eFS.Value = -4294897297 : grdInUpdate(185, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "B"
                            ' Row 186 uses VOR_Selector_2, with three positions from 70000, so
                            ' position 2 is 8589934592 + 70000 = 8590004592.
                            grdInUpdate(186, switchLabels.VOR_Selector_2(val))

                            Select Case val
                                Case "0" : eFS.Value = 70000
                                Case "1" : eFS.Value = 4295037296
                                Case "2" : eFS.Value = 8590004592
                            End Select
                        Case "C" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897295 : grdInUpdate(187, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "D" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897294 : grdInUpdate(188, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "E" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897293 : grdInUpdate(189, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "F" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897292 : grdInUpdate(190, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "G" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897291 : grdInUpdate(191, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "H" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897290 : grdInUpdate(192, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "I" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897289 : grdInUpdate(193, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "L"
                            grdInUpdate(229, switchLabels.SWITCH_EncorderAnimation(val))
                            ' Encoder branches set no eFS value. The knob position goes to roObj,
                            ' and the final Process still runs without a new eFS value from this
                            ' branch.
                            roObj.MCP_KNOB_Course_A(val)

                        Case "M"
                            ' Row 230 uses SWITCH_Enconder, while N L uses
                            ' SWITCH_EncorderAnimation for row 229. The two course knobs thus show
                            ' their position through different lookups.
                            grdInUpdate(230, switchLabels.SWITCH_Enconder(val))
                            roObj.MCP_KNOB_Course_B(val)
                        Case "N"
                            ' Rows 232 to 234 belong to N N, N O and N P. Their bases are 70010,
                            ' 70039 and 70012, so N O stands apart from its neighbours.
                            grdInUpdate(232, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 70010
                                Case "1" : eFS.Value = 4295037306
                            End Select
                        Case "O"
                            grdInUpdate(233, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 70039
                                Case "1" : eFS.Value = 4295037335
                            End Select
                        Case "P"
                            grdInUpdate(234, switchLabels.SWITCH_OFF_ON(val))
                            Select Case val
                                Case "0" : eFS.Value = 70012
                                Case "1" : eFS.Value = 4295037308
                            End Select

                        Case "Q"
                            grdInUpdate(235, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' The N Q, R and S push buttons send low words 70013, 70014 and
                                ' 70015 with the upper word all ones, and only on position 0.
                                Case "0" : eFS.Value = -4294897283
                            End Select
                        Case "R"
                            grdInUpdate(236, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897282
                            End Select

                        Case "S"
                            grdInUpdate(237, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897281
                            End Select

                        Case "T"
                            grdInUpdate(238, switchLabels.SWITCH_Enconder(val))
                            ' The speed, heading, altitude and vertical speed knobs of the MCP all
                            ' go through roObj with the raw position; none of them sets eFS here.
                            roObj.MCP_Knob_Speed(val)


                        Case "U"
                            ' N U, N V and N W write rows 239 to 241 for any val but send only for
                            ' position 0. Their low words are 70019, 70023 and 70018.
                            grdInUpdate(239, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897277
                            End Select
                        Case "V"
                            grdInUpdate(240, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897273
                            End Select
                        Case "W"
                            grdInUpdate(241, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897278
                            End Select

                        Case "X"
                            ' N W also writes row 241. After the heading knob moves, the row shows
                            ' the encoder text until N W arrives again.
                            grdInUpdate(241, switchLabels.SWITCH_Enconder(val))
                            roObj.MCP_Knob_Heading(val)

                        Case "Y"
                            ' This selector has no grid row; only the command is sent, using
                            ' position × 4294967296 + 70021 for positions 0 to 4.
                            Select Case val
                                ' Position 4 is 4 × 4294967296 + 70021 = 17179869184 + 70021 =
                                ' 17179939205.
                                Case "0" : eFS.Value = 70021
                                Case "1" : eFS.Value = 4295037317
                                Case "2" : eFS.Value = 8590004613
                                Case "3" : eFS.Value = 12884971909
                                Case "4" : eFS.Value = 17179939205
                            End Select

                        Case "Z"
                            ' Row 245 is shared with O A. N Z sends low word 70024 for position 0.
                            grdInUpdate(245, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897272
                            End Select

                    End Select
                ' Panel O continues the MCP keys in rows 245 to 255. It then holds the second EFIS
                ' panel in rows 196 to 208, with keys of the same kinds as panel M, its own bases,
                ' and the roObj arguments 411 and 421.
                Case "O"
                    Select Case sKey

                        Case "A"
                            ' O A writes row 245, as N Z does, and sends low word 70028 for
                            ' position 0.
                            grdInUpdate(245, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897268
                            End Select
                        Case "B"
                            ' O B, O D and O E use low words 70025, 70026 and 70027 for rows 246,
                            ' 248 and 249, just below the 70028 of O A.
                            grdInUpdate(246, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897271
                            End Select

                        Case "C"
                            grdInUpdate(247, switchLabels.SWITCH_Enconder(val))
                            ' Row 247 shows the altitude knob through SWITCH_Enconder. The
                            ' position goes to roObj, and eFS is left as it was.
                            roObj.MCP_Knob_ALtitude(val)


                        Case "D"
                            grdInUpdate(248, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897270
                            End Select

                        Case "E"
                            grdInUpdate(249, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897269
                            End Select
                        Case "F"
                            grdInUpdate(250, switchLabels.SWITCH_PUSH_BTN(val))
                            ' O F's low word is 4294967296 − 4294896779 = 70517, well apart from
                            ' the 70025 to 70037 used around it.
                            Select Case val
                                Case "0" : eFS.Value = -4294896779
                            End Select

                        Case "G"

                            ' This knob has no grid row; only roObj receives the position.
                            roObj.MCP_Knob_VSpeed(val)

                        Case "H"
                            grdInUpdate(252, switchLabels.SWITCH_PUSH_BTN(val))
                            ' O H to O K write rows 252 to 255 for any val. They send low words
                            ' 70034 to 70037, one per key, only for position 0.
                            Select Case val
                                Case "0" : eFS.Value = -4294897262
                            End Select

                        Case "I"
                            grdInUpdate(253, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897261
                            End Select

                        Case "J"
                            grdInUpdate(254, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897260
                            End Select
                        Case "K"
                            grdInUpdate(255, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897259
                            End Select

                        Case "L"
                            Select Case val
                                ' O L and O O both write their text into row 197, so that row
                                ' shows whichever of the two was moved last.
                                Case "0" : eFS.Value = 70038 : grdInUpdate(197, "RADIO")
                                Case "1" : eFS.Value = 4295037334 : grdInUpdate(197, "BARO")
                            End Select
                        Case "M"
                            ' Row 196 is written after the roObj call, as at M N, so a throw from
                            ' EFIS_CAP_Minimus leaves that row unchanged.
                            roObj.EFIS_CAP_Minimus(val, 411)
                            grdInUpdate(196, switchLabels.SWITCH_Enconder(val))
                        Case "O"
                            Select Case val
                                Case "0" : eFS.Value = 70044 : grdInUpdate(197, "RADIO")
                                Case "1" : eFS.Value = 4295037340 : grdInUpdate(197, "BARO")
                            End Select
                        Case "P"
                            Select Case val
                                ' O P writes row 198 only for position 0, with low word 70045.
                                Case "0" : eFS.Value = -4294897251 : grdInUpdate(198, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "Q"
                            ' Row 199 holds three positions from 70046. Position 2 is 8589934592 +
                            ' 70046 = 8590004638.
                            grdInUpdate(199, switchLabels.VOR_Selector_1(val))
                            Select Case val
                                Case "0" : eFS.Value = 70046
                                Case "1" : eFS.Value = 4295037342
                                Case "2" : eFS.Value = 8590004638
                            End Select

                        Case "R"
                            ' Row 200 holds four positions from 70047. Position 3 is 12884901888 +
                            ' 70047 = 12884971935.
                            grdInUpdate(200, switchLabels.EFIS_MODE_Selector(val))
                            Select Case val
                                Case "0" : eFS.Value = 70047
                                Case "1" : eFS.Value = 4295037343
                                Case "2" : eFS.Value = 8590004639
                                Case "3" : eFS.Value = 12884971935
                            End Select

                        Case "S"
                            grdInUpdate(201, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' This is the same two-write pattern in decimal:
                                ' 2305843009213764000 is 2^61 + 70048 and 562949953491360 is 2^49
                                ' + 70048. The order is high-bit value first, then the 2^49 value,
                                ' each followed by its own Process.
                                Case "0" : eFS.Value = 2305843009213764000 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491360 : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "T"
                            grdInUpdate(202, switchLabels.EFIS_RANGE_Selector(val))
                            Select Case val
                                ' Position 7 is 7 × 4294967296 + 70049 = 30064841121.
                                Case "0" : eFS.Value = 70049
                                Case "1" : eFS.Value = 4295037345
                                Case "2" : eFS.Value = 8590004641
                                Case "3" : eFS.Value = 12884971937
                                Case "4" : eFS.Value = 17179939233
                                Case "5" : eFS.Value = 21474906529
                                Case "6" : eFS.Value = 25769873825
                                Case "7" : eFS.Value = 30064841121
                            End Select
                        Case "U"
                            Select Case val
                                ' O U, O V and O W write rows 203 to 205 only on position 0, with
                                ' low words 70050, 70051 and 70052.
                                Case "0" : eFS.Value = -4294897246 : grdInUpdate(203, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "V"
                            Select Case val
                                Case "0" : eFS.Value = -4294897245 : grdInUpdate(204, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "W"

                            Select Case val
                                Case "0" : eFS.Value = -4294897244 : grdInUpdate(205, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "X"
                            ' Baro on this panel passes 421, and row 206 is written after the
                            ' call.
                            roObj.EFIS_CAP_Baro(val, 421)
                            grdInUpdate(206, switchLabels.SWITCH_Enconder(val))
                        Case "Y"

                            Select Case val
                                ' Row 207 takes "IN" or "HPA", as row 184 does for M Z. Base 70054
                                ' gives 4295037350 for position 1.
                                Case "0" : eFS.Value = 70054 : grdInUpdate(207, "IN")
                                Case "1" : eFS.Value = 4295037350 : grdInUpdate(207, "HPA")
                            End Select
                        Case "Z"
                            Select Case val
                                ' This key uses low word 70055 and writes row 208 only for
                                ' position 0.
                                Case "0" : eFS.Value = -4294897241 : grdInUpdate(208, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                    End Select

                ' Panel P ends the second EFIS panel with a three-position selector in row 209 and
                ' seven push buttons in rows 210 to 216.
                Case "P"
                    Select Case sKey


                        Case "A" 'Capt_EFIS_Control_Panel
                            ' Row 209 uses VOR_Selector_2, with three positions from 70056, so
                            ' position 2 is 8590004648.
                            grdInUpdate(209, switchLabels.VOR_Selector_2(val))
                            Select Case val
                                Case "0" : eFS.Value = 70056
                                Case "1" : eFS.Value = 4295037352
                                Case "2" : eFS.Value = 8590004648
                            End Select
                        Case "B"
                            Select Case val
                                ' P B to P H send low words 70057 to 70063 in key order, each
                                ' under an all-ones upper word, and write their rows only for
                                ' position 0. P B, for example, is -4294967296 + 70057 =
                                ' -4294897239.
                                Case "0" : eFS.Value = -4294897239 : grdInUpdate(210, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "C" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897238 : grdInUpdate(211, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "D" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897237 : grdInUpdate(212, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "E" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897236 : grdInUpdate(213, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select

                        Case "F" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897235 : grdInUpdate(214, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "G" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897234 : grdInUpdate(215, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                        Case "H" 'Capt_EFIS_Control_Panel
                            Select Case val
                                Case "0" : eFS.Value = -4294897233 : grdInUpdate(216, switchLabels.SWITCH_PUSH_BTN(val))
                            End Select
                    End Select
                ' Panel Q holds ten empty keys, A to J, and then selectors and push buttons in
                ' rows 257 to 272.
                Case "Q"
                    Select Case sKey

                        ' Q A to Q J are empty and send nothing of their own.
                        Case "A"

                        Case "B"


                        Case "C"

                        Case "D"

                        Case "E"

                        Case "F"

                        Case "G"

                        Case "H"

                        Case "I"

                        Case "J"


                        Case "K"
                            grdInUpdate(257, switchLabels.LowerDU(val))
                            Select Case val
                                ' Position 2 is 2 × 4294967296 + 69968 = 8590004560.
                                Case "0" : eFS.Value = 69968
                                Case "1" : eFS.Value = 4295037264
                                Case "2" : eFS.Value = 8590004560
                            End Select


                        Case "L"
                            ' Row 258 holds five positions from 69967, one below the 69968 of Q K.
                            ' Position 4 is 17179869184 + 69967 = 17179939151.
                            grdInUpdate(258, switchLabels.MainPanelDUS(val))
                            Select Case val
                                Case "0" : eFS.Value = 69967
                                Case "1" : eFS.Value = 4295037263
                                Case "2" : eFS.Value = 8590004559
                                Case "3" : eFS.Value = 12884971855
                                Case "4" : eFS.Value = 17179939151
                            End Select


                        Case "M"
                            ' Q M, Q N and Q O write rows 259 to 261 for any val. They send low
                            ' words 69971, 69972 and 69973 only for position 0.
                            grdInUpdate(259, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val

                                Case "0" : eFS.Value = -4294897325

                            End Select

                        Case "N"
                            grdInUpdate(260, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897324
                            End Select

                        Case "O"
                            grdInUpdate(261, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897323
                            End Select

                        Case "P"
                            ' Row 262 uses FMC_Tester, with three positions from 69974. R A uses
                            ' the same lookup with base 70068.
                            grdInUpdate(262, switchLabels.FMC_Tester(val))
                            Select Case val
                                Case "0" : eFS.Value = 69974
                                Case "1" : eFS.Value = 4295037270
                                Case "2" : eFS.Value = 8590004566

                            End Select
                        Case "Q"
                            ' Row 263 holds four positions from 70098. Position 3 is 12884901888 +
                            ' 70098 = 12884971986.
                            grdInUpdate(263, switchLabels.N1Set(val))
                            Select Case val
                                Case "0" : eFS.Value = 70098
                                Case "1" : eFS.Value = 4295037394
                                Case "2" : eFS.Value = 8590004690
                                Case "3" : eFS.Value = 12884971986
                            End Select

                        Case "R"
                            ' Row 264 holds eight positions from 70096. Position 7 is 7 ×
                            ' 4294967296 + 70096 = 30064771072 + 70096 = 30064841168.
                            grdInUpdate(264, switchLabels.SPD_REF(val))
                            Select Case val
                                Case "0" : eFS.Value = 70096
                                Case "1" : eFS.Value = 4295037392
                                Case "2" : eFS.Value = 8590004688
                                Case "3" : eFS.Value = 12884971984
                                Case "4" : eFS.Value = 17179939280
                                Case "5" : eFS.Value = 21474906576
                                Case "6" : eFS.Value = 25769873872
                                Case "7" : eFS.Value = 30064841168
                            End Select
                        Case "S"
                            ' Row 265 holds three positions from 70100, so position 2 is
                            ' 8590004692.
                            grdInUpdate(265, switchLabels.Fuel_Flow(val))
                            Select Case val
                                Case "0" : eFS.Value = 70100
                                Case "1" : eFS.Value = 4295037396
                                Case "2" : eFS.Value = 8590004692
                            End Select

                        Case "T"
                            ' Q T and Q U use low words 70095 and 70094, just below the 70096 of Q
                            ' R, and send only for position 0.
                            grdInUpdate(266, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897201
                            End Select
                        Case "U"
                            grdInUpdate(267, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897202
                            End Select

                        Case "V"
                            grdInUpdate(268, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' Q V's low word is 4294967296 − 4294893043 = 74253, apart from
                                ' the values around it.
                                Case "0" : eFS.Value = -4294893043
                            End Select
                        Case "W"
                            grdInUpdate(269, switchLabels.AUTO_BreakSelector(val))
                            Select Case val
                                ' Position 5 is 5 × 4294967296 + 70092 = 21474906572.
                                Case "0" : eFS.Value = 70092
                                Case "1" : eFS.Value = 4295037388
                                Case "2" : eFS.Value = 8590004684
                                Case "3" : eFS.Value = 12884971980
                                Case "4" : eFS.Value = 17179939276
                                Case "5" : eFS.Value = 21474906572
                            End Select
                        Case "X"
                            grdInUpdate(270, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' Q X, Q Y and Q Z count down with low words 70077, 70076 and
                                ' 70075 and write rows 270 to 272.
                                Case "0" : eFS.Value = -4294897219
                            End Select
                        Case "Y"
                            grdInUpdate(271, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897220
                            End Select

                        Case "Z"
                            grdInUpdate(272, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294897221
                            End Select
                    End Select

                Case "R"

                    Select Case sKey

                        Case "A"
                            ' Row 273 uses FMC_Tester, with three positions from 70068, so
                            ' position 2 is 8590004660.
                            grdInUpdate(273, switchLabels.FMC_Tester(val))
                            Select Case val
                                Case "0" : eFS.Value = 70068
                                Case "1" : eFS.Value = 4295037364
                                Case "2" : eFS.Value = 8590004660
                            End Select

                        Case "B"
                            ' Row 274 uses LowerDU, as Q K does, with base 70073.
                            grdInUpdate(274, switchLabels.LowerDU(val))
                            Select Case val
                                Case "0" : eFS.Value = 70073
                                Case "1" : eFS.Value = 4295037369
                                Case "2" : eFS.Value = 8590004665
                            End Select


                        Case "C"
                            ' Row 275 holds five positions from 70072 and uses the MainPanelDUS
                            ' lookup. Position 4 is 17179869184 + 70072 = 17179939256.
                            grdInUpdate(275, switchLabels.MainPanelDUS(val))
                            Select Case val
                                Case "0" : eFS.Value = 70072
                                Case "1" : eFS.Value = 4295037368
                                Case "2" : eFS.Value = 8590004664
                                Case "3" : eFS.Value = 12884971960
                                Case "4" : eFS.Value = 17179939256
                            End Select
                        Case "D"
                            ' Row 276 takes its text from Gear, called directly. This branch sets
                            ' LandingGear and processes the "gear" group itself, and it does not
                            ' touch eFS.
                            grdInUpdate(276, Gear(val))
                            Select Case val
                                Case "0"
                                    ' LandingGear belongs to the "gear" group, not "Toglle", so it
                                    ' must be processed here; the final Process("Toglle") does not
                                    ' send it. -9223372036854705721 is -9223372036854775808 +
                                    ' 70087, the same low 32 bits that position 2 uses with a
                                    ' different high word.
                                    LandingGear.Value = -9223372036854705721
                                    ' Position 0 sends one write and does not read
                                    ' LandingGearStatus, unlike position 2.
                                    FSUIPC.FSUIPCConnection.Process("gear")

                                ' -4294893113 is -1 × 4294967296 + 74183, so the upper 32 bits are
                                ' all ones and the low 32 bits are 74183.
                                Case "1" : LandingGear.Value = -4294893113 : FSUIPC.FSUIPCConnection.Process("gear")
                                ' Position 2 is the only gear position that reads
                                ' LandingGearStatus. Positions 0 and 1 write without looking at
                                ' it.
                                Case "2"
                                    ' Processing the "gear" group before the test refreshes
                                    ' LandingGearStatus, so the If below sees the current status
                                    ' and not the one left from an earlier call.
                                    FSUIPC.FSUIPCConnection.Process("gear")

                                    ' Both arms of this If send the same value,
                                    ' 2305843009213764039; the status only decides whether the
                                    ' write may be repeated. A status of 1, for example, takes the
                                    ' Else arm and sends one write.
                                    If LandingGearStatus.Value = 0 Then

                                        ' This loop exits when LandingGearStatus reads 2, or after
                                        ' the two writes that take the lever from UP through OFF to
                                        ' DOWN, so a status that never reaches 2 cannot hold the
                                        ' panel input. The status is refreshed by the
                                        ' Process("gear") call inside the loop, so
                                        ' LandingGearStatus must be registered in the "gear" group.
                                        Dim tries As Integer = 0
                                        ' Tracing from a status of 0: tries is 0, so the body
                                        ' writes once and tries becomes 1. If the refreshed status
                                        ' is now 2 the loop ends. Otherwise a second write runs
                                        ' and tries becomes 2, which ends the loop whatever the
                                        ' status says. Or evaluates both sides here, and neither
                                        ' side has side effects.
                                        Do Until LandingGearStatus.Value = 2 Or tries = 2

                                            ' 2305843009213764039 is 2305843009213693952 (2^61) +
                                            ' 70087. It has the same low 32 bits as the position 0
                                            ' value above and only the high word differs.
                                            LandingGear.Value = 2305843009213764039 : FSUIPC.FSUIPCConnection.Process("gear")
                                            ' tries counts writes, not reads. It starts at 0 and
                                            ' reaches 2 after the second write, the limit in the
                                            ' Do Until test.
                                            tries += 1
                                        Loop
                                    Else
                                        ' When the status is not 0, one write is sent and nothing
                                        ' waits for the status to change.
                                        LandingGear.Value = 2305843009213764039 : FSUIPC.FSUIPCConnection.Process("gear")
                                    End If


                            End Select
                        Case "E"

                            ' Row 277 uses MainPanelDUS, with three positions from 70074, one
                            ' above R B's 70073.
                            grdInUpdate(277, switchLabels.MainPanelDUS(val))
                            Select Case val
                                Case "0" : eFS.Value = 70074
                                Case "1" : eFS.Value = 4295037370
                                Case "2" : eFS.Value = 8590004666
                            End Select

                        Case "F"
                            ' Row 278 holds two positions from 70133. Position 1 gives 4294967296
                            ' + 70133 = 4295037429.
                            grdInUpdate(278, switchLabels.MainPanelDUS(val))

                            Select Case val
                                Case "0" : eFS.Value = 70133
                                Case "1" : eFS.Value = 4295037429
                            End Select

                        Case "G"

                            ' R G and R H both write row 279, so that row shows whichever arrived
                            ' last. Their bases are 70135 and 70137.
                            grdInUpdate(279, switchLabels.MainPanelDUS(val))
                            Select Case val
                                Case "0" : eFS.Value = 70135
                                Case "1" : eFS.Value = 4295037431
                            End Select
                        Case "H"
                            grdInUpdate(279, switchLabels.MainPanelDUS(val))
                            Select Case val
                                Case "0" : eFS.Value = 70137
                                Case "1" : eFS.Value = 4295037433
                            End Select
                        Case "I"
                        Case "J"
                        Case "K"
                        Case "L"
                        Case "M"
                        Case "N"
                        Case "O"
                        Case "P"
                        Case "Q"
                        Case "R"
                        Case "S"
                        Case "T"
                        Case "U"
                        Case "V"
                        Case "W"
                        Case "X"
                        Case "Y"
                        Case "Z"
                    End Select

                ' Panel T mixes empty keys, a rudder trim knob passed to roObj, keys labelled
                ' through Throttle_Valve_Switch, FLaps_Leaver, FireOvhtDet, FireTEST and
                ' FireTEST_2, and one push button, T Z.
                Case "T"
                    Select Case sKey

                        ' A Visual Basic Case does not fall through. T A to T E are empty and do
                        ' nothing for those keys, and only T F runs the grid update and
                        ' PED_RUD_Trim. The same holds for T H to T K, T X and T Y.
                        Case "A"
                        Case "B"
                        Case "C"
                        Case "D"
                        Case "E"
                        Case "F"

                            ' Row 284. T F passes val to roObj.PED_RUD_Trim and sets no eFS value.
                            grdInUpdate(284, switchLabels.SWITCH_EncorderAnimation(val))
                            roObj.PED_RUD_Trim(val)

                        Case "G"
                            ' Row 285 uses SWITCH_EncorderAnimation like T F. T G, however, sends
                            ' a value for each of its two positions instead of calling roObj.
                            grdInUpdate(285, switchLabels.SWITCH_EncorderAnimation(val))

                            Select Case val
                                ' Both positions keep low word 70311 and differ only in the high
                                ' bits: 2^61 + 70311 for position 0 and -2^63 + 70311 for position
                                ' 1.
                                Case "0" : eFS.Value = 2305843009213764263
                                Case "1" : eFS.Value = -9223372036854705497
                            End Select

                        Case "H"
                        Case "I"
                        Case "J"
                        Case "K"
                        Case "L"
                            ' Row 290. T L and T M share Throttle_Valve_Switch and use bases 70320
                            ' and 70321.
                            grdInUpdate(290, Throttle_Valve_Switch(val))
                            Select Case val
                                Case "0" : eFS.Value = 70320
                                Case "1" : eFS.Value = 4295037616
                            End Select

                        Case "M"
                            grdInUpdate(291, Throttle_Valve_Switch(val))
                            Select Case val
                                Case "0" : eFS.Value = 70321
                                Case "1" : eFS.Value = 4295037617
                            End Select
                        Case "N"
                            grdInUpdate(292, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' Both positions send a command with the upper word all ones: low
                                ' word 70316 for position 0 and 70319 for position 1.
                                Case "0" : eFS.Value = -4294896980
                                Case "1" : eFS.Value = -4294896977
                            End Select
                        Case "O"
                            ' T O follows T N's pattern, with low words 70314 for position 0 and
                            ' 70317 for position 1, each under an all-ones upper word.
                            grdInUpdate(293, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896982
                                Case "1" : eFS.Value = -4294896979
                            End Select

                        Case "P"
                            grdInUpdate(294, FLaps_Leaver(val))
                            Select Case val
                                ' The low 32 bits rise by one per lever position: -4294967296 +
                                ' 76773 + position, so position 8 is -4294967296 + 76781 =
                                ' -4294890515.
                                Case "0" : eFS.Value = -4294890523
                                Case "1" : eFS.Value = -4294890522
                                Case "2" : eFS.Value = -4294890521
                                Case "3" : eFS.Value = -4294890520
                                Case "4" : eFS.Value = -4294890519
                                Case "5" : eFS.Value = -4294890518
                                Case "6" : eFS.Value = -4294890517
                                Case "7" : eFS.Value = -4294890516
                                Case "8" : eFS.Value = -4294890515
                            End Select
                        Case "Q"
                            ' Row 295 uses base 70325, so position 1 gives 4295037621.
                            grdInUpdate(295, switchLabels.SWITCH_ON_OFF(val))
                            Select Case val
                                Case "0" : eFS.Value = 70325
                                Case "1" : eFS.Value = 4295037621
                            End Select
                        Case "R"
                            ' Row 296 uses push-button labels, but both positions send: 70345 or
                            ' 4295037641.
                            grdInUpdate(296, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70345
                                Case "1" : eFS.Value = 4295037641
                            End Select
                        Case "S"
                            ' Rows 299 and 300 share FireOvhtDet. T S uses base 70326 and T T uses
                            ' 70337, with three positions each, so T T position 2 is 8589934592 +
                            ' 70337 = 8590004929.
                            grdInUpdate(299, FireOvhtDet(val))
                            Select Case val
                                Case "0" : eFS.Value = 70326
                                Case "1" : eFS.Value = 4295037622
                                Case "2" : eFS.Value = 8590004918
                            End Select
                        Case "T"
                            grdInUpdate(300, FireOvhtDet(val))
                            Select Case val
                                Case "0" : eFS.Value = 70337
                                Case "1" : eFS.Value = 4295037633
                                Case "2" : eFS.Value = 8590004929
                            End Select

                        Case "U" 'FireTEST_Selector
                            grdInUpdate(301, FireTEST(val))
                            ' Position 2 is 2 × 4294967296 + 70328 = 8590004920.
                            Select Case val
                                Case "0" : eFS.Value = 70328
                                Case "1" : eFS.Value = 4295037624
                                Case "2" : eFS.Value = 8590004920
                            End Select


                        Case "V" 'FireTEST_Selector
                            ' Rows 302 and 303 both use FireTEST_2. T V sends three positions from
                            ' 70347, up to 8590004939.
                            grdInUpdate(302, FireTEST_2(val))
                            Select Case val
                                Case "0" : eFS.Value = 70347
                                Case "1" : eFS.Value = 4295037643
                                Case "2" : eFS.Value = 8590004939
                            End Select

                        Case "W" 'FireTEST_Selector
                            grdInUpdate(303, FireTEST_2(val))
                            Select Case val
                                ' Only position 0 uses the 70329 base here. Positions 1 and 2 send
                                ' 76603 and 70608, each with a zero upper word, so the position ×
                                ' 4294967296 form does not apply to this key.
                                Case "0" : eFS.Value = 70329
                                Case "1" : eFS.Value = 76603
                                Case "2" : eFS.Value = 70608
                            End Select

                        Case "X"
                        Case "Y"
                        Case "Z"
                            ' T X and T Y are empty, so only T Z writes row 308. It sends low word
                            ' 70353 for position 0.
                            grdInUpdate(308, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896943
                            End Select
                    End Select

                ' Panel U holds push buttons in rows 309 to 316 and 322 to 323, and radio knobs
                ' passed to roObj in rows 317 to 319 and 324 to 325. The mic selector marked
                ' Capt_MIC_Select uses row 326, and two-position buttons fill rows 327 to 336.
                Case "U"

                    Select Case sKey

                        Case "A"
                            grdInUpdate(309, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' U A's low word is 70535. U C to U H then step by 2 from 70536 to
                                ' 70546, while U B stands apart at 70357.
                                Case "0" : eFS.Value = -4294896761
                            End Select


                        Case "B"
                            grdInUpdate(310, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896939
                            End Select
                        Case "C"
                            grdInUpdate(311, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896760
                            End Select
                        Case "D"
                            grdInUpdate(312, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896758
                            End Select
                        Case "E"
                            grdInUpdate(313, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896756
                            End Select
                        Case "F"
                            grdInUpdate(314, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896754
                            End Select
                        Case "G"
                            grdInUpdate(315, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896752
                            End Select
                        Case "H"
                            grdInUpdate(316, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896750
                            End Select
                        Case "I"
                            ' The radio knob branches pass val straight to roObj and set no eFS
                            ' value; the grid shows val through SWITCH_Enconder.
                            grdInUpdate(317, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_CPT_COM_HFKnob(val)
                        Case "J"
                            grdInUpdate(318, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_CPT_COM_VHF_AKnob(val)
                        Case "K"
                            grdInUpdate(319, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_CPT_COM_VHF_BKnob(val)

                        Case "L"
                            grdInUpdate(322, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' U L and U M use low words 70363 and 70361, so the later key has
                                ' the lower value.
                                Case "0" : eFS.Value = -4294896933
                            End Select
                        Case "M"
                            grdInUpdate(323, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896935
                            End Select
                        Case "N"
                            grdInUpdate(324, switchLabels.SWITCH_Enconder(val))
                            ' Rows 324 and 325 belong to the two NAV knobs. Like the COM knobs
                            ' above, they set no eFS value.
                            roObj.PED_CPT_COM_NAV_AKnob(val)
                        Case "O"
                            grdInUpdate(325, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_CPT_COM_NAV_BKnob(val)

                        Case "P" 'Capt_MIC_Select
                            grdInUpdate(326, COM_MIC_SEL(val))
                            Select Case val
                                ' Every position sends a pair of writes with the same low 32 bits.
                                ' For example, position 0 is 2^61 + 70366 = 2305843009213764318,
                                ' followed by 2^49 + 70366 = 562949953491678. After the pair, the
                                ' final Process("Toglle") at the end of the method still runs with
                                ' eFS holding the second value.
                                Case "0" : eFS.Value = 2305843009213764318 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491678 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "1" : eFS.Value = 2305843009213764319 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491679 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "2" : eFS.Value = 2305843009213764461 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491821 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "3" : eFS.Value = 2305843009213764462 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491822 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "4" : eFS.Value = 2305843009213764463 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491823 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "5" : eFS.Value = 2305843009213764320 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491680 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "6" : eFS.Value = 2305843009213764321 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491681 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "7" : eFS.Value = 2305843009213764322 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491682 : FSUIPC.FSUIPCConnection.Process("Toglle")

                            End Select


                        Case "Q"
                            grdInUpdate(327, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' Rows 327 to 336 belong to U Q to U Z. Their bases run from 70371
                                ' to 70379, except U U, which uses 70512, so U V continues at
                                ' 70375.
                                Case "0" : eFS.Value = 70371
                                Case "1" : eFS.Value = 4295037667
                            End Select

                        Case "R"
                            grdInUpdate(328, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70372
                                Case "1" : eFS.Value = 4295037668
                            End Select
                        Case "S"
                            grdInUpdate(329, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70373
                                Case "1" : eFS.Value = 4295037669
                            End Select

                        Case "T"
                            grdInUpdate(330, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70374
                                Case "1" : eFS.Value = 4295037670
                            End Select

                        Case "U"
                            grdInUpdate(331, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70512
                                ' U U position 1 is 4294967296 + 70512 = 4295037808.
                                Case "1" : eFS.Value = 4295037808
                            End Select
                        Case "V"
                            grdInUpdate(332, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70375
                                Case "1" : eFS.Value = 4295037671
                            End Select


                        Case "W"
                            grdInUpdate(333, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70376
                                Case "1" : eFS.Value = 4295037672
                            End Select
                        Case "X"
                            grdInUpdate(334, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70377
                                Case "1" : eFS.Value = 4295037673
                            End Select
                        Case "Y"
                            grdInUpdate(335, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70378
                                Case "1" : eFS.Value = 4295037674
                            End Select
                        Case "Z"
                            grdInUpdate(336, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70379
                                Case "1" : eFS.Value = 4295037675
                            End Select

                    End Select

                ' Panel V has two-position buttons in rows 337 to 340 and selectors in rows 341 to
                ' 349. It also has knobs passed to roObj and push buttons that send only on
                ' position 0.
                Case "V"

                    Select Case sKey

                        Case "A"
                            ' V A to V D use bases 70380 to 70383, continuing the 70371 to 70379
                            ' run of panel U.
                            grdInUpdate(337, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70380
                                Case "1" : eFS.Value = 4295037676
                            End Select

                        Case "B"
                            grdInUpdate(338, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70381
                                Case "1" : eFS.Value = 4295037677
                            End Select
                        Case "C"
                            grdInUpdate(339, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70382
                                Case "1" : eFS.Value = 4295037678
                            End Select
                        Case "D"
                            grdInUpdate(340, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70383
                                Case "1" : eFS.Value = 4295037679
                            End Select
                        Case "E"
                            ' V E and V F share COM_IT_RT, with three positions each and bases
                            ' 70384 and 70385. W S uses the same lookup with 70500.
                            grdInUpdate(341, COM_IT_RT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70384
                                Case "1" : eFS.Value = 4295037680
                                Case "2" : eFS.Value = 8590004976
                            End Select
                        Case "F"
                            grdInUpdate(342, COM_IT_RT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70385
                                Case "1" : eFS.Value = 4295037681
                                Case "2" : eFS.Value = 8590004977

                            End Select
                        Case "G"
                            ' Row 343 uses COM_VBR, with three positions from 70386. W U uses the
                            ' same lookup from 70502.
                            grdInUpdate(343, COM_VBR(val))
                            Select Case val
                                Case "0" : eFS.Value = 70386
                                Case "1" : eFS.Value = 4295037682
                                Case "2" : eFS.Value = 8590004978
                            End Select
                        Case "H"
                            ' Row 344 uses COM_ALT_NORM, with two positions from 70387. W V uses
                            ' the same lookup at 70503.
                            grdInUpdate(344, COM_ALT_NORM(val))
                            Select Case val
                                Case "0" : eFS.Value = 70387
                                Case "1" : eFS.Value = 4295037683
                            End Select

                        Case "I" ' VHE_R_M
                            grdInUpdate(347, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' The low word is 70459 for position 0, and row 347 is written for
                                ' any val.
                                Case "0" : eFS.Value = -4294896837
                            End Select
                        Case "J" 'COM_ADF_SEL
                            ' Row 348 uses COM_ADF_ANT with base 70450. V K takes 70452 for row
                            ' 349.
                            grdInUpdate(348, COM_ADF_ANT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70450
                                Case "1" : eFS.Value = 4295037746
                            End Select
                        Case "K"
                            grdInUpdate(349, switchLabels.SWITCH_ON_OFF(val))

                            Select Case val
                                Case "0" : eFS.Value = 70452
                                Case "1" : eFS.Value = 4295037748
                            End Select
                        Case "L"
                            grdInUpdate(350, switchLabels.SWITCH_Enconder(val))
                            ' Rows 350 and 351 belong to the two ADF knobs, which pass val to
                            ' roObj and set no eFS value.
                            roObj.PED_CPT_ADF_Knob_A(val)
                        Case "M"
                            grdInUpdate(351, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_CPT_ADF_Knob_B(val)
                        Case "N"
                            grdInUpdate(354, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' V N's low word is 70469 and V P's is 70473. V O and V Q to V V
                                ' use 70556, 70557 and then steps of 2 from 70559 to 70567.
                                Case "0" : eFS.Value = -4294896827
                            End Select

                        Case "O"
                            grdInUpdate(355, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896740
                            End Select
                        Case "P"
                            grdInUpdate(356, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896823
                            End Select
                        Case "Q"
                            grdInUpdate(357, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896739
                            End Select
                        Case "R"
                            grdInUpdate(358, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896737
                            End Select
                        Case "S"
                            grdInUpdate(359, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896735
                            End Select
                        Case "T"
                            grdInUpdate(360, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896733
                            End Select
                        Case "U"
                            grdInUpdate(361, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896731
                            End Select
                        Case "V"
                            grdInUpdate(362, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896729
                            End Select
                        Case "W"
                            grdInUpdate(363, switchLabels.SWITCH_Enconder(val))
                            ' Rows 363 to 365 hold the FO knobs, which are passed to roObj without
                            ' an eFS value.
                            roObj.PED_FO_HF_Knob(val)

                        Case "X"

                            grdInUpdate(364, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_VHF_Knob_A(val)

                        Case "Y"
                            grdInUpdate(365, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_VHF_Knob_B(val)

                        Case "Z"
                            grdInUpdate(368, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' V Z's low word is 70479 and W A's is 70477. Both keys write
                                ' their rows for any val and send only for position 0.
                                Case "0" : eFS.Value = -4294896817
                            End Select

                    End Select

                ' Panel W holds the FO NAV knobs and the mic selector marked FO_MIC_Select.
                ' Fourteen two-position buttons fill rows 373 to 386, and four selectors labelled
                ' through COM_* lookups fill rows 387 to 390. The backup radio knobs follow.
                Case "W"

                    Select Case sKey
                        Case "A"
                            grdInUpdate(369, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896819
                            End Select
                        Case "B"
                            grdInUpdate(370, switchLabels.SWITCH_Enconder(val))
                            ' Rows 370 and 371 pass the FO NAV knob positions to roObj.
                            roObj.PED_FO_NAV_Knob_A(val)

                        Case "C"
                            grdInUpdate(371, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_NAV_Knob_B(val)

                        Case "D" 'FO_MIC_Select
                            grdInUpdate(372, COM_MIC_SEL(val))
                            Select Case val
                                ' Every FO mic position except 5 uses the 2^61 / 2^49 pair; for
                                ' example, position 0 is 2^61 + 70482 followed by 2^49 + 70482.
                                Case "0" : eFS.Value = 2305843009213764434 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491794 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "1" : eFS.Value = 2305843009213764435 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491795 : FSUIPC.FSUIPCConnection.Process("Toglle")

                                Case "2" : eFS.Value = 2305843009213764465 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491825 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "3" : eFS.Value = 2305843009213764466 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491826 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "4" : eFS.Value = 2305843009213764467 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491827 : FSUIPC.FSUIPCConnection.Process("Toglle")

                                ' Position 5 sends a single write, not a pair: -4294896812 is -1 ×
                                ' 4294967296 + 70484. The other positions here use the 2^61 / 2^49
                                ' pair.
                                Case "5" : eFS.Value = -4294896812 : FSUIPC.FSUIPCConnection.Process("Toglle")

                                Case "6" : eFS.Value = 2305843009213764437 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491797 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "7" : eFS.Value = 2305843009213764438 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491798 : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "E"
                            grdInUpdate(373, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' W E to W R take bases 70487 to 70499 in key order, except W I,
                                ' which uses 70516; W J resumes at 70491.
                                Case "0" : eFS.Value = 70487
                                Case "1" : eFS.Value = 4295037783
                            End Select
                        Case "F"
                            grdInUpdate(374, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70488
                                Case "1" : eFS.Value = 4295037784
                            End Select

                        Case "G"
                            grdInUpdate(375, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70489
                                Case "1" : eFS.Value = 4295037785
                            End Select

                        Case "H"
                            grdInUpdate(376, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70490
                                Case "1" : eFS.Value = 4295037786
                            End Select

                        Case "I"
                            grdInUpdate(377, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70516
                                Case "1" : eFS.Value = 4295037812
                            End Select
                        Case "J"
                            grdInUpdate(378, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70491
                                Case "1" : eFS.Value = 4295037787
                            End Select
                        Case "K"
                            grdInUpdate(379, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70492
                                Case "1" : eFS.Value = 4295037788
                            End Select
                        Case "L"
                            grdInUpdate(380, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70493
                                Case "1" : eFS.Value = 4295037789
                            End Select
                        Case "M"
                            grdInUpdate(381, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70494
                                Case "1" : eFS.Value = 4295037790
                            End Select
                        Case "N"
                            grdInUpdate(382, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70495
                                Case "1" : eFS.Value = 4295037791
                            End Select
                        Case "O"
                            grdInUpdate(383, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70496
                                Case "1" : eFS.Value = 4295037792
                            End Select
                        Case "P"
                            grdInUpdate(384, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70497
                                Case "1" : eFS.Value = 4295037793
                            End Select

                        Case "Q"
                            grdInUpdate(385, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70498
                                Case "1" : eFS.Value = 4295037794
                            End Select
                        Case "R"
                            grdInUpdate(386, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70499
                                Case "1" : eFS.Value = 4295037795
                            End Select

                        Case "S"
                            ' Row 387 holds three positions from 70500. Position 2 is 8589934592 +
                            ' 70500 = 8590005092.
                            grdInUpdate(387, COM_IT_RT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70500
                                Case "1" : eFS.Value = 4295037796
                                Case "2" : eFS.Value = 8590005092
                            End Select

                        Case "T"
                            ' Row 388 uses COM_MASK_BOOM, with two positions from 70501.
                            grdInUpdate(388, COM_MASK_BOOM(val))
                            Select Case val
                                Case "0" : eFS.Value = 70501
                                Case "1" : eFS.Value = 4295037797
                            End Select

                        Case "U"
                            ' Row 389 uses COM_VBR, with three positions from 70502, up to
                            ' 8590005094. W V then uses 70503.
                            grdInUpdate(389, COM_VBR(val))
                            Select Case val
                                Case "0" : eFS.Value = 70502
                                Case "1" : eFS.Value = 4295037798
                                Case "2" : eFS.Value = 8590005094
                            End Select
                        Case "V"
                            grdInUpdate(390, COM_ALT_NORM(val))
                            Select Case val
                                Case "0" : eFS.Value = 70503
                                Case "1" : eFS.Value = 4295037799
                            End Select

                        Case "W"
                            grdInUpdate(393, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' This key uses low word 70578 and sends only for position 0,
                                ' while row 393 is written for any val.
                                Case "0" : eFS.Value = -4294896718
                            End Select


                        Case "X"
                            ' The argument here is the constant 0, not val, so row 394 gets the
                            ' same label for each position of this selector.
                            grdInUpdate(394, switchLabels.SWITCH_PUSH_BTN(0))
                            Select Case val
                                ' The low 32 bits step by 2 per position: position 0 uses 70586
                                ' (2^61 + 70586, then 2^49 + 70586), position 1 uses 70588, and so
                                ' on up to 70594 for position 4.
                                Case "0" : eFS.Value = 2305843009213764538 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491898 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "1" : eFS.Value = 2305843009213764540 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491900 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "2" : eFS.Value = 2305843009213764542 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491902 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "3" : eFS.Value = 2305843009213764544 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491904 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                Case "4" : eFS.Value = 2305843009213764546 : FSUIPC.FSUIPCConnection.Process("Toglle") : eFS.Value = 562949953491906 : FSUIPC.FSUIPCConnection.Process("Toglle")
                                ' Position 5 continues the step of 2 with low word 70596, but it
                                ' is sent as one write with the upper word all ones: -1 ×
                                ' 4294967296 + 70596 = -4294896700.
                                Case "5" : eFS.Value = -4294896700 : FSUIPC.FSUIPCConnection.Process("Toglle")
                            End Select

                        Case "Y"
                            ' Rows 395 to 397 hold the backup knobs, spread across W Y, W Z and X
                            ' A. Each passes val to roObj.
                            grdInUpdate(395, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_BKP_HF_Knob(val)

                        Case "Z"
                            grdInUpdate(396, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_BKP_COM_Knob_A(val)

                    End Select

                ' Panel X holds the last backup knob, cargo selectors in rows 400 and 401, and
                ' two-position buttons in rows 402 to 420. Three empty keys follow, then two
                ' Radar_1and2 selectors.
                Case "X"
                    Select Case sKey
                        Case "A"
                            grdInUpdate(397, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_FO_BKP_COM_Knob_B(val)
                        Case "B"
                            ' Rows 400 and 401 share Cargo_FWD_AFT. X B uses base 70392 and X C
                            ' uses 70393, with three positions each.
                            grdInUpdate(400, switchLabels.Cargo_FWD_AFT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70392
                                Case "1" : eFS.Value = 4295037688
                                Case "2" : eFS.Value = 8590004984
                            End Select
                        Case "C"
                            grdInUpdate(401, switchLabels.Cargo_FWD_AFT(val))
                            Select Case val
                                Case "0" : eFS.Value = 70393
                                Case "1" : eFS.Value = 4295037689
                                Case "2" : eFS.Value = 8590004985
                            End Select
                        Case "D"
                            grdInUpdate(402, switchLabels.SWITCH_PUSH_BTN(val))
                            ' X D to X G write rows 402 to 405 with bases 70401, 70396, 70398 and
                            ' 70400, so the values are not in key order.
                            Select Case val
                                Case "0" : eFS.Value = 70401
                                Case "1" : eFS.Value = 4295037697
                            End Select
                        Case "E"
                            grdInUpdate(403, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70396
                                Case "1" : eFS.Value = 4295037692
                            End Select
                        Case "F"
                            grdInUpdate(404, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70398
                                Case "1" : eFS.Value = 4295037694
                            End Select
                        Case "G"
                            grdInUpdate(405, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70400
                                Case "1" : eFS.Value = 4295037696
                            End Select

                        Case "H"
                            grdInUpdate(408, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70422
                                Case "1" : eFS.Value = 4295037718
                            End Select
                        Case "I"
                            grdInUpdate(408, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70422
                                Case "1" : eFS.Value = 4295037718
                            End Select
                        Case "J"
                            ' From X J on, bases alternate between two runs. The first, 70423 to
                            ' 70429, serves X J, L, M, Q and S; the second, 70548 to 70553, serves
                            ' X K, N, O, P, R and T.
                            grdInUpdate(409, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70423
                                Case "1" : eFS.Value = 4295037719
                            End Select
                        Case "K"
                            grdInUpdate(410, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70548
                                Case "1" : eFS.Value = 4295037844
                            End Select
                        Case "L"
                            grdInUpdate(411, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70424
                                Case "1" : eFS.Value = 4295037720
                            End Select
                        Case "M"
                            grdInUpdate(412, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70425
                                Case "1" : eFS.Value = 4295037721
                            End Select
                        Case "N"
                            grdInUpdate(413, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70549
                                Case "1" : eFS.Value = 4295037845
                            End Select
                        Case "O"
                            grdInUpdate(414, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70550
                                Case "1" : eFS.Value = 4295037846
                            End Select
                        Case "P"
                            grdInUpdate(415, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70551
                                Case "1" : eFS.Value = 4295037847
                            End Select

                        Case "Q"
                            grdInUpdate(416, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70428
                                Case "1" : eFS.Value = 4295037724
                            End Select
                        Case "R"
                            grdInUpdate(417, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70552
                                Case "1" : eFS.Value = 4295037848
                            End Select

                        Case "S"
                            grdInUpdate(418, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70429
                                Case "1" : eFS.Value = 4295037725
                            End Select

                        Case "T"
                            grdInUpdate(419, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70553
                                Case "1" : eFS.Value = 4295037849
                            End Select

                        Case "U"
                            ' X U writes row 420 for any val but sends 70426 only for position 0.
                            ' Unlike the two-position buttons before it, position 1 leaves eFS as
                            ' it was.
                            grdInUpdate(420, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = 70426
                            End Select
                        Case "V"
                        Case "W"
                        Case "X"
                        Case "Y"
                            ' Position 1 is 4294967296 + 70430 = 4295037726.
                            grdInUpdate(426, switchLabels.Radar_1and2(val))
                            Select Case val
                                Case "0" : eFS.Value = 70430
                                Case "1" : eFS.Value = 4295037726
                            End Select
                        Case "Z"
                            ' Row 427 uses Radar_1and2, as row 426 does for X Y. X Z uses base
                            ' 70435.
                            grdInUpdate(427, switchLabels.Radar_1and2(val))
                            Select Case val
                                Case "0" : eFS.Value = 70435
                                Case "1" : eFS.Value = 4295037731
                            End Select
                    End Select

                ' Panel Y holds push buttons and a selector labelled through Radar_TCAS_Sel. It
                ' also has four knobs passed to roObj.PED_RDR_SQRK_KNOB_A to _D, the selectors
                ' marked CTRL_AILERON_RUDDER and CTRL_STAB_TRIM, a selector labelled through
                ' FDK_DOOR, and fifteen empty keys.
                Case "Y"

                    Select Case sKey

                        Case "A"
                            grdInUpdate(428, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                ' Y A and Y C send low words 70438 and 70433 on position 0. Y B's
                                ' base, 70432, sits just below Y C's.
                                Case "0" : eFS.Value = -4294896858
                            End Select
                        Case "B"
                            grdInUpdate(429, switchLabels.Radar_TCAS_Sel(val))
                            Select Case val
                                ' Position 4 is 4 × 4294967296 + 70432 = 17179939616.
                                Case "0" : eFS.Value = 70432
                                Case "1" : eFS.Value = 4295037728
                                Case "2" : eFS.Value = 8590005024
                                Case "3" : eFS.Value = 12884972320
                                Case "4" : eFS.Value = 17179939616
                            End Select
                        Case "C"
                            grdInUpdate(430, switchLabels.SWITCH_PUSH_BTN(val))
                            Select Case val
                                Case "0" : eFS.Value = -4294896863
                            End Select

                        Case "D"
                            grdInUpdate(431, switchLabels.SWITCH_Enconder(val))
                            ' Rows 431 to 434 go to Y D to Y G. Each passes val to its own roObj
                            ' method and sets no eFS value.
                            roObj.PED_RDR_SQRK_KNOB_A(val)

                        Case "E"
                            grdInUpdate(432, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_RDR_SQRK_KNOB_B(val)

                        Case "F"
                            grdInUpdate(433, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_RDR_SQRK_KNOB_C(val)
                        Case "G"
                            grdInUpdate(434, switchLabels.SWITCH_Enconder(val))
                            roObj.PED_RDR_SQRK_KNOB_D(val)


                        Case "H" 'CTRL_AILERON_RUDDER
                            grdInUpdate(437, CTRL_AILERON_RUDDER(val))
                            Select Case val
                                ' Position 2 is 2 × 4294967296 + 70442 = 8590005034.
                                Case "0" : eFS.Value = 70442
                                Case "1" : eFS.Value = 4295037738
                                Case "2" : eFS.Value = 8590005034
                            End Select

                        Case "I" 'CTRL_AILERON_RUDDER
                            grdInUpdate(438, CTRL_AILERON_RUDDER(val))
                            ' Row 438 holds three positions from 70443, one above Y H. Position 2
                            ' is 8590005035.
                            Select Case val
                                Case "0" : eFS.Value = 70443
                                Case "1" : eFS.Value = 4295037739
                                Case "2" : eFS.Value = 8590005035
                            End Select
                        Case "J"
                        Case "K" 'CTRL_STAB_TRIM
                            ' Y J above is empty, so only Y K writes row 439, with base 70463 and
                            ' two positions.
                            grdInUpdate(439, CTRL_STAB_TRIM(val))
                            Select Case val
                                Case "0" : eFS.Value = 70463
                                Case "1" : eFS.Value = 4295037759
                            End Select
                        Case "L" 'NAV_DOOR
                            grdInUpdate(440, FDK_DOOR(val))
                            ' Position 2 is 2 × 4294967296 + 70466 = 8590005058.
                            Select Case val
                                Case "0" : eFS.Value = 70466
                                Case "1" : eFS.Value = 4295037762
                                Case "2" : eFS.Value = 8590005058
                            End Select

                        ' Y M to Y Z are empty and send nothing of their own.
                        Case "M"
                        Case "N"
                        Case "O"
                        Case "P"
                        Case "Q"
                        Case "R"
                        Case "S"
                        Case "T"
                        Case "U"
                        Case "V"
                        Case "W"
                        Case "X"
                        Case "Y"
                        Case "Z"

                    End Select
                Case "Z"
                    Select Case sKey
                        ' Every control key of panel Z is an empty Case, so a Z code only reaches
                        ' the final Process with eFS unchanged.
                        Case "A"
                        Case "B"
                        Case "C"
                        Case "D"
                        Case "E"
                        Case "F"
                        Case "G"
                        Case "H"
                        Case "I"
                        Case "J"
                        Case "K"
                        Case "L"
                        Case "M"
                        Case "N"
                        Case "O"
                        Case "P"
                        Case "Q"
                        Case "R"
                        Case "S"
                        Case "T"
                        Case "U"
                        Case "V"
                        Case "W"
                        Case "X"
                        Case "Y"
                        Case "Z"
                    End Select
            End Select

            ' Every path that reaches this line processes the "Toglle" group once more. That
            ' includes codes with no branch, branches that set no eFS value, and branches that
            ' already called Process. A position with no matching Case leaves eFS holding whatever
            ' this method last set on an earlier call.
            FSUIPC.FSUIPCConnection.Process("Toglle")
        Catch ex As FSUIPC.FSUIPCException
            ' Only a send failure is treated as a lost simulator link. The connection is closed
            ' and MainClass.SimConnnectState is cleared, so code reading that flag sees the link
            ' as down. Any other FSUIPCException, and any other exception in the generic Catch
            ' below, is dropped without changing the flag or reporting anything.
            If ex.FSUIPCErrorCode = FSUIPC.FSUIPCError.FSUIPC_ERR_SENDMSG Then
                ' Close runs before the flag is cleared. An exception thrown inside this Catch is
                ' not handled by the generic Catch below, because a Try's Catch blocks handle only
                ' exceptions from the Try block itself. A failing Close would therefore leave
                ' SimConnnectState unchanged and propagate to the caller.
                FSUIPC.FSUIPCConnection.Close()
                MainClass.SimConnnectState = False
            End If


        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
