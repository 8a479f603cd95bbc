Module modXMLzapisMDB

    Public daUploadOddsCompMDBcopWriStart As Date ' 'START ZAPISU DO DB
    Private stYYMMDD_HHMMupl As String


    ''' <summary>
    ''' Sets every slot of the shared arTaKur table to zero, and the rest of this module reads zero
    ''' as "no odds". Slots 3 to 262 each belong to exactly one market group. SubZapisTabOdds, the
    ''' insert and update paths and every FceNaplnAsp1Kurz variant read arTaKur directly. A slot
    ''' left over from a previous load would therefore be compared, written or counted as present
    ''' for the next event, so run this before filling arTaKur again.
    ''' </summary>
    Public Sub SubNullTabOdds()
        ' The Short counter runs 0 to 262 inclusive, 263 slots. arTaKur must be at least that
        ' long, or the last assignment throws. 262 is also the highest slot any group reads.
        For X As Short = 0 To 262 'INIT ALL KURZE
            arTaKur(X) = CSng(0)
        Next
    End Sub


    ''' <summary>
    ''' Folds the two-way return coefficient for two tips into reKoefReturnWww_BACK, using their
    ''' odds from arTKmax. The running value only ever rises, so repeated calls over several tip
    ''' pairs leave the largest one seen. The result equals 100 divided by the sum of the reciprocal
    ''' odds. With 2.5 and 1.6 it is 100*4/4.1, about 97.56. With 2.0 and 2.0 it is exactly 100. The
    ''' ByRef argument is left as it was whenever a tip is skipped.
    ''' </summary>
    Private Sub SubKoefReturn2_WwwBack(ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByRef reKoefReturnWww_BACK As Single)
        Dim re1 As Single = arTKmax(enTK1)
        ' An odds of 1 or less, including an empty 0, ends the sub before the second odds is even
        ' read. A zero therefore never reaches the formula, and the running value keeps its
        ' previous content.
        If re1 <= 1 Then Exit Sub ' LIMIT VE VSECH 2 PRORAHCNE TIPECH
        Dim re2 As Single = arTKmax(enTK2)
        ' The second tip gets the same check, so both odds are above 1 by the time the coefficient
        ' is computed.
        If re2 <= 1 Then Exit Sub ' LIMIT VE VSECH 2 PRORAHCNE TIPECH

        ' Computed as 100*r1*r2/(r1+r2). Both inputs exceed 1 here, so the denominator exceeds 2
        ' and the division can never be by zero.
        Dim reKoefReturnWww_Act As Single = 100 * re1 * re2 / (re1 + re2)
        ' Only a strictly greater value replaces the running maximum. If the caller seeds
        ' reKoefReturnWww_BACK with a value above every real coefficient, nothing is ever written
        ' back.
        If reKoefReturnWww_Act > reKoefReturnWww_BACK Then
            reKoefReturnWww_BACK = reKoefReturnWww_Act
        End If
    End Sub


    ''' <summary>
    ''' Three-way version of the same fold: 100*r1*r2*r3 divided by the sum of the pairwise
    ''' products, which again equals 100 over the sum of the reciprocals. Example with 2.5, 3.2 and
    ''' 2.9: the product is 23.2 and the pairwise sum is 8 + 7.25 + 9.28 = 24.53, giving about
    ''' 94.58. It keeps the same rules as the two-way version: skip when any odds is not above 1,
    ''' and keep the maximum.
    ''' </summary>
    Private Sub SubKoefReturn3_WwwBack(ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByVal enTK3 As modKurzyRutiny.ENtk, ByRef reKoefReturnWww_BACK As Single)
        Dim re1 As Single = arTKmax(enTK1)
        ' Each tip is checked before the next one is read, so the first odds at or below 1 ends
        ' the sub and leaves the running value untouched.
        If re1 <= 1 Then Exit Sub ' LIMIT VE VSECH 3 PRORAHCNE TIPECH
        Dim re2 As Single = arTKmax(enTK2)
        If re2 <= 1 Then Exit Sub ' LIMIT VE VSECH 3 PRORAHCNE TIPECH
        Dim re3 As Single = arTKmax(enTK3)
        If re3 <= 1 Then Exit Sub ' LIMIT VE VSECH 3 PRORAHCNE TIPECH

        ' All three odds exceed 1, so each pairwise product exceeds 1, the denominator exceeds 3,
        ' and the division is safe. Three equal odds of 3 give 100*27/27 = 100.
        Dim reKoefReturnWww_Act As Single = 100 * re1 * re2 * re3 / ((re1 * re2) + (re1 * re3) + (re2 * re3))
        ' As in the two-way fold, an equal value does not overwrite; only a larger coefficient is
        ' stored back through the ByRef argument.
        If reKoefReturnWww_Act > reKoefReturnWww_BACK Then
            reKoefReturnWww_BACK = reKoefReturnWww_Act
        End If
    End Sub

    ''' <summary>
    ''' Brings the ListOdds rows for one BEFA event id and one st_SAKA4 value into line with the
    ''' odds held in arTaKur, one row per market group 0 to 14. Phase one loads the stored rows,
    ''' noting per group whether a row exists and whether any of its 18 odds columns differs from
    ''' arTaKur. Phase two then inserts, updates or deletes per group. stEventID_SAKA and boAME_INV
    ''' are only written, never used to pick rows. arTaKur must already hold the current odds when
    ''' this is called.
    ''' </summary>
    Public Sub SubZapisTabOdds(ByVal st_SAKA4 As String, ByVal stEventID_BEFA As String, ByVal stEventID_SAKA As String, ByVal boAME_INV As Boolean)

        ' Indexed by the group number stored in the byIdent column. True means a stored row for
        ' that group was read in phase one.
        Dim arbo_stav(0 To 14) As Boolean 'tabulka DB
        ' True means a stored row for that group holds at least one odds that decodes differently
        ' from arTaKur, so phase two will update it. If several rows share one byIdent, any single
        ' differing row sets it.
        Dim arbo_zmen(0 To 14) As Boolean 'tabulka NEW
        Dim byIdent As Byte
        ' Both arrays start False, so a group that never appears among the loaded rows counts as
        ' absent and unchanged.
        For byIdent = 0 To 14
            arbo_stav(byIdent) = False
            arbo_zmen(byIdent) = False
        Next

        ' Loads into dtListOdds every stored row matching both the BEFA event id and st_SAKA4.
        ' Every later decision in this sub rests on what this query returns.
        taListOdds.FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(dtListOdds, stEventID_BEFA, st_SAKA4)
        Dim laZaznamu As Short = dtListOdds.Count

        ' With no stored rows the comparison is skipped. Every arbo_stav entry stays False, so
        ' phase two can only insert.
        If laZaznamu > 0 Then

            Dim stIdent As String
            ' For the row being compared, re1..re9 receive the current odds expected in
            ' stKurz01..09 and rea1..rea9 those expected in stKurz10..18. Each Case assigns all
            ' eighteen, zero included, so no value from the previous row leaks into the
            ' comparison.
            Dim re1 As Single, re2 As Single, re3 As Single, re4 As Single, re5 As Single, re6 As Single, re7 As Single, re8 As Single, re9 As Single
            Dim rea1 As Single, rea2 As Single, rea3 As Single, rea4 As Single, rea5 As Single, rea6 As Single, rea7 As Single, rea8 As Single, rea9 As Single
            Dim reKurz As Single

            ' Each stored row is compared in turn. The first mismatching column marks its group as
            ' changed, and Continue For moves straight on to the next row, so the remaining
            ' columns of that row are never decoded.
            For Each dr As ZalteVikSQLiDataSet.ListOddsRow In dtListOdds
                With dr
                    'LOADING tabulka Z DB
                    Try
                        ' The byIdent column is read as text and re-parsed through
                        ' FceByteTryParseOK. When the helper reports success, the parsed number is
                        ' taken from byIdent and drives both the flag arrays and the Select below.
                        stIdent = .byIdent
                        If modDataRutiny.FceByteTryParseOK(stIdent, byIdent, 255) Then
                            ' Only 0 to 14 index the flag arrays. A parsed value above 14 sets no
                            ' existence flag here.
                            If byIdent <= 14 Then
                                arbo_stav(byIdent) = True 'jsou nacteny data z DB
                            End If
                        End If
                    Catch ex As Exception
                        'POKRACUJ
                    End Try

                    'bIdent -> loading tabulka NEW
                    Select Case byIdent
                        'zazn0sco
                        Case 0
                            ' Group 0 owns slots 3 to 18. Slots 3..11 line up with stKurz01..09
                            ' and 12..18 with stKurz10..16. The group has only sixteen slots, so
                            ' stKurz17 and stKurz18 are compared against 0.
                            re1 = arTaKur(3) : re2 = arTaKur(4) : re3 = arTaKur(5) : re4 = arTaKur(6) : re5 = arTaKur(7) : re6 = arTaKur(8) : re7 = arTaKur(9) : re8 = arTaKur(10) : re9 = arTaKur(11)
                            rea1 = arTaKur(12) : rea2 = arTaKur(13) : rea3 = arTaKur(14) : rea4 = arTaKur(15) : rea5 = arTaKur(16) : rea6 = arTaKur(17) : rea7 = arTaKur(18) : rea8 = 0 : rea9 = 0
                        Case 1
                            ' Group 1 owns slots 19 to 35, mapped straight across: 19..27 to
                            ' stKurz01..09 and 28..35 to stKurz10..17. stKurz18 is compared
                            ' against 0.
                            re1 = arTaKur(19) : re2 = arTaKur(20) : re3 = arTaKur(21) : re4 = arTaKur(22) : re5 = arTaKur(23) : re6 = arTaKur(24) : re7 = arTaKur(25) : re8 = arTaKur(26) : re9 = arTaKur(27)
                            rea1 = arTaKur(28) : rea2 = arTaKur(29) : rea3 = arTaKur(30) : rea4 = arTaKur(31) : rea5 = arTaKur(32) : rea6 = arTaKur(33) : rea7 = arTaKur(34) : rea8 = arTaKur(35) : rea9 = 0

                            'CTETNOST
                        Case 2
                            ' Group 2 puts slots 38..43 first, then 36 and 37 as stKurz07 and 08,
                            ' and expects 0 in stKurz09. Its second half takes slots 44, 46, 49,
                            ' 50, 52, 55, 56, 58 and 61, which are offsets 0, 2, 5, 6, 8, 11, 12,
                            ' 14 and 17 of the 18-slot block starting at 44. The rest of that
                            ' block goes to group 4.
                            re1 = arTaKur(38) : re2 = arTaKur(39) : re3 = arTaKur(40) : re4 = arTaKur(41) : re5 = arTaKur(42) : re6 = arTaKur(43) : re7 = arTaKur(36) : re8 = arTaKur(37) : re9 = 0 'NEPOUZITO
                            rea1 = arTaKur(44) : rea2 = arTaKur(46) : rea3 = arTaKur(49) : rea4 = arTaKur(50) : rea5 = arTaKur(52) : rea6 = arTaKur(55) : rea7 = arTaKur(56) : rea8 = arTaKur(58) : rea9 = arTaKur(61)
                        Case 3
                            ' Group 3 uses the same offset pattern 0, 2, 5, 6, 8, 11, 12, 14, 17
                            ' on the blocks starting at 62 and 80. Group 5 takes the complementary
                            ' offsets of the same two blocks, so every slot from 62 to 97 belongs
                            ' to exactly one of the two groups.
                            re1 = arTaKur(62) : re2 = arTaKur(64) : re3 = arTaKur(67) : re4 = arTaKur(68) : re5 = arTaKur(70) : re6 = arTaKur(73) : re7 = arTaKur(74) : re8 = arTaKur(76) : re9 = arTaKur(79)
                            rea1 = arTaKur(80) : rea2 = arTaKur(82) : rea3 = arTaKur(85) : rea4 = arTaKur(86) : rea5 = arTaKur(88) : rea6 = arTaKur(91) : rea7 = arTaKur(92) : rea8 = arTaKur(94) : rea9 = arTaKur(97)
                        Case 4
                            ' Group 4 applies the first offset pattern to the block 98..115 for
                            ' stKurz01..09. Its second half is the complementary slots 45, 47, 48,
                            ' 51, 53, 54, 57, 59 and 60 of the block shared with group 2.
                            re1 = arTaKur(98) : re2 = arTaKur(100) : re3 = arTaKur(103) : re4 = arTaKur(104) : re5 = arTaKur(106) : re6 = arTaKur(109) : re7 = arTaKur(110) : re8 = arTaKur(112) : re9 = arTaKur(115)
                            rea1 = arTaKur(45) : rea2 = arTaKur(47) : rea3 = arTaKur(48) : rea4 = arTaKur(51) : rea5 = arTaKur(53) : rea6 = arTaKur(54) : rea7 = arTaKur(57) : rea8 = arTaKur(59) : rea9 = arTaKur(60)
                        Case 5
                            ' Group 5 takes offsets 1, 3, 4, 7, 9, 10, 13, 15 and 16 of the blocks
                            ' starting at 62 and 80. These are exactly the slots group 3 leaves
                            ' free.
                            re1 = arTaKur(63) : re2 = arTaKur(65) : re3 = arTaKur(66) : re4 = arTaKur(69) : re5 = arTaKur(71) : re6 = arTaKur(72) : re7 = arTaKur(75) : re8 = arTaKur(77) : re9 = arTaKur(78)
                            rea1 = arTaKur(81) : rea2 = arTaKur(83) : rea3 = arTaKur(84) : rea4 = arTaKur(87) : rea5 = arTaKur(89) : rea6 = arTaKur(90) : rea7 = arTaKur(93) : rea8 = arTaKur(95) : rea9 = arTaKur(96)
                        Case 6
                            ' Group 6 draws on three separate ranges. It takes the complementary
                            ' offsets of block 98..115, then slots 152 and 153, expects 0 in
                            ' stKurz12, and takes 172..177 for stKurz13..18.
                            re1 = arTaKur(99) : re2 = arTaKur(101) : re3 = arTaKur(102) : re4 = arTaKur(105) : re5 = arTaKur(107) : re6 = arTaKur(108) : re7 = arTaKur(111) : re8 = arTaKur(113) : re9 = arTaKur(114)
                            rea1 = arTaKur(152) : rea2 = arTaKur(153) : rea3 = CSng(0) : rea4 = arTaKur(172) : rea5 = arTaKur(173) : rea6 = arTaKur(174) : rea7 = arTaKur(175) : rea8 = arTaKur(176) : rea9 = arTaKur(177)

                        Case 7
                            ' From group 7 on, each group maps a contiguous run of 18 slots
                            ' straight onto stKurz01..18. Group 7 is 116 to 133.
                            re1 = arTaKur(116) : re2 = arTaKur(117) : re3 = arTaKur(118) : re4 = arTaKur(119) : re5 = arTaKur(120) : re6 = arTaKur(121) : re7 = arTaKur(122) : re8 = arTaKur(123) : re9 = arTaKur(124)
                            rea1 = arTaKur(125) : rea2 = arTaKur(126) : rea3 = arTaKur(127) : rea4 = arTaKur(128) : rea5 = arTaKur(129) : rea6 = arTaKur(130) : rea7 = arTaKur(131) : rea8 = arTaKur(132) : rea9 = arTaKur(133)
                        Case 8
                            ' Group 8 is the contiguous run 134 to 151.
                            re1 = arTaKur(134) : re2 = arTaKur(135) : re3 = arTaKur(136) : re4 = arTaKur(137) : re5 = arTaKur(138) : re6 = arTaKur(139) : re7 = arTaKur(140) : re8 = arTaKur(141) : re9 = arTaKur(142)
                            rea1 = arTaKur(143) : rea2 = arTaKur(144) : rea3 = arTaKur(145) : rea4 = arTaKur(146) : rea5 = arTaKur(147) : rea6 = arTaKur(148) : rea7 = arTaKur(149) : rea8 = arTaKur(150) : rea9 = arTaKur(151)
                        Case 9
                            ' Group 9 is 154 to 171. It starts after 152 and 153, which group 6
                            ' owns.
                            re1 = arTaKur(154) : re2 = arTaKur(155) : re3 = arTaKur(156) : re4 = arTaKur(157) : re5 = arTaKur(158) : re6 = arTaKur(159) : re7 = arTaKur(160) : re8 = arTaKur(161) : re9 = arTaKur(162)
                            rea1 = arTaKur(163) : rea2 = arTaKur(164) : rea3 = arTaKur(165) : rea4 = arTaKur(166) : rea5 = arTaKur(167) : rea6 = arTaKur(168) : rea7 = arTaKur(169) : rea8 = arTaKur(170) : rea9 = arTaKur(171)
                        Case 10
                            ' Group 10 is 178 to 195. It starts after 172..177, the last six
                            ' columns of the group 6 row.
                            re1 = arTaKur(178) : re2 = arTaKur(179) : re3 = arTaKur(180) : re4 = arTaKur(181) : re5 = arTaKur(182) : re6 = arTaKur(183) : re7 = arTaKur(184) : re8 = arTaKur(185) : re9 = arTaKur(186)
                            rea1 = arTaKur(187) : rea2 = arTaKur(188) : rea3 = arTaKur(189) : rea4 = arTaKur(190) : rea5 = arTaKur(191) : rea6 = arTaKur(192) : rea7 = arTaKur(193) : rea8 = arTaKur(194) : rea9 = arTaKur(195)
                        Case 11
                            ' Group 11 is the contiguous run 196 to 213.
                            re1 = arTaKur(196) : re2 = arTaKur(197) : re3 = arTaKur(198) : re4 = arTaKur(199) : re5 = arTaKur(200) : re6 = arTaKur(201) : re7 = arTaKur(202) : re8 = arTaKur(203) : re9 = arTaKur(204)
                            rea1 = arTaKur(205) : rea2 = arTaKur(206) : rea3 = arTaKur(207) : rea4 = arTaKur(208) : rea5 = arTaKur(209) : rea6 = arTaKur(210) : rea7 = arTaKur(211) : rea8 = arTaKur(212) : rea9 = arTaKur(213)
                        Case 12
                            ' Group 12 is the contiguous run 214 to 231.
                            re1 = arTaKur(214) : re2 = arTaKur(215) : re3 = arTaKur(216) : re4 = arTaKur(217) : re5 = arTaKur(218) : re6 = arTaKur(219) : re7 = arTaKur(220) : re8 = arTaKur(221) : re9 = arTaKur(222)
                            rea1 = arTaKur(223) : rea2 = arTaKur(224) : rea3 = arTaKur(225) : rea4 = arTaKur(226) : rea5 = arTaKur(227) : rea6 = arTaKur(228) : rea7 = arTaKur(229) : rea8 = arTaKur(230) : rea9 = arTaKur(231)
                        Case 13
                            ' Group 13 is the contiguous run 232 to 249.
                            re1 = arTaKur(232) : re2 = arTaKur(233) : re3 = arTaKur(234) : re4 = arTaKur(235) : re5 = arTaKur(236) : re6 = arTaKur(237) : re7 = arTaKur(238) : re8 = arTaKur(239) : re9 = arTaKur(240)
                            rea1 = arTaKur(241) : rea2 = arTaKur(242) : rea3 = arTaKur(243) : rea4 = arTaKur(244) : rea5 = arTaKur(245) : rea6 = arTaKur(246) : rea7 = arTaKur(247) : rea8 = arTaKur(248) : rea9 = arTaKur(249)
                        Case 14
                            ' Group 14 owns only the thirteen slots 250 to 262. stKurz14..18 are
                            ' compared against 0.
                            re1 = arTaKur(250) : re2 = arTaKur(251) : re3 = arTaKur(252) : re4 = arTaKur(253) : re5 = arTaKur(254) : re6 = arTaKur(255) : re7 = arTaKur(256) : re8 = arTaKur(257) : re9 = arTaKur(258)
                            rea1 = arTaKur(259) : rea2 = arTaKur(260) : rea3 = arTaKur(261) : rea4 = arTaKur(262) : rea5 = CSng(0) : rea6 = CSng(0) : rea7 = CSng(0) : rea8 = CSng(0) : rea9 = CSng(0)
                    End Select

                    ' SAMOTNE PORONANI
                    Try
                        ' FceDekodKurz turns the stored text back into a Single, and the
                        ' comparison is exact. A value written through FKK must therefore decode
                        ' to precisely the array value, or the row is flagged as changed and
                        ' rewritten on every call.
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz01, True)
                        If reKurz <> re1 Then
                            arbo_zmen(byIdent) = True
                            ' Continue For leaves the With block and all remaining Try blocks and
                            ' jumps to the next stored row. One difference is enough, because the
                            ' whole row is rewritten anyway.
                            Continue For
                        End If
                    Catch ex As Exception
                        ' On a decoding error, a development run (boVyvojProstr) halts at Stop.
                        ' Otherwise the column is simply skipped and the next one is compared, so
                        ' an unreadable column never by itself marks the row as changed.
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        ' Each following block repeats the decode-and-compare step for the next
                        ' column, in the same order as the mapping set above.
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz02, True)
                        If reKurz <> re2 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz03, True)
                        If reKurz <> re3 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz04, True)
                        If reKurz <> re4 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz05, True)
                        If reKurz <> re5 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz06, True)
                        If reKurz <> re6 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz07, True)
                        If reKurz <> re7 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz08, True)
                        If reKurz <> re8 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz09, True)
                        If reKurz <> re9 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    ' From stKurz10 on, the columns are checked against the second-half values
                    ' rea1..rea9.
                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz10, True)
                        If reKurz <> rea1 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz11, True)
                        If reKurz <> rea2 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz12, True)
                        If reKurz <> rea3 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz13, True)
                        If reKurz <> rea4 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz14, True)
                        If reKurz <> rea5 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz15, True)
                        If reKurz <> rea6 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz16, True)
                        If reKurz <> rea7 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    ' For group 0 this column was written as padding and is expected to decode to
                    ' 0.
                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz17, True)
                        If reKurz <> rea8 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try

                    ' This is the last column. A row that gets past it unflagged matched in every
                    ' decodable column, so its group stays unchanged unless another row with the
                    ' same byIdent differed.
                    Try
                        reKurz = modKurzyRutiny.FceDekodKurz(.stKurz18, True)
                        If reKurz <> rea9 Then
                            arbo_zmen(byIdent) = True
                            Continue For
                        End If
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try
                End With
            Next
        End If

        ' Group 0 decision. FceNaplnAsp1Kurz is True when any of slots 3..18 is above 0. Example:
        ' slot 5 holds 2.1. With no stored row, an insert runs. With a stored row whose stKurz03
        ' decoded to 2.0, the row was flagged in phase one and an update runs. If instead every
        ' slot from 3 to 18 is 0 and a row exists, that row is deleted.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn0sco) Then
            If Not arbo_stav(0) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn0sco, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(0) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn0sco, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(0) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn0sco, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 1 uses index 1. Each block pairs an enum member with a fixed array index. Inserts
        ' store CInt of that member in byIdent, and the flags were filled from the stored byIdent,
        ' so the member's integer value must equal the index used here. The insert, update and
        ' delete subs swallow their own errors, so a failure in one group does not stop the
        ' following blocks.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn1sco) Then
            If Not arbo_stav(1) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn1sco, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(1) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn1sco, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(1) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn1sco, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 2 counts as present when any of its slots 36..43 or its second-half slots within
        ' 44..61 is above 0. Its stored row covers both halves even though two different reporting
        ' functions split them.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn2kon) Then
            If Not arbo_stav(2) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn2kon, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(2) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn2kon, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(2) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn2kon, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 3 counts as present from its own half of slots 62..97 alone. Odds held only in
        ' group 5's half do not make group 3 present.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn3han) Then
            If Not arbo_stav(3) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn3han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(3) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn3han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(3) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn3han, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 4 combines the first-pattern slots of 98..115 with its share of 44..61, so odds in
        ' either range keep its row.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn4han) Then
            If Not arbo_stav(4) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn4han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(4) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn4han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(4) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn4han, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 5 depends only on its complementary half of slots 62..97.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn5han) Then
            If Not arbo_stav(5) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn5han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(5) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn5han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(5) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn5han, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 6 is present when any of its three ranges holds odds: its half of 98..115, slots
        ' 152 and 153, or 172..177.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn6han) Then
            If Not arbo_stav(6) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn6han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(6) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn6han, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(6) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn6han, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 7's row lives or dies with the contiguous slots 116..133.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn7asi) Then
            If Not arbo_stav(7) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn7asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(7) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn7asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(7) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn7asi, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 8 decision: driven by slots 134..151.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn8asi) Then
            If Not arbo_stav(8) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn8asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(8) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn8asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(8) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn8asi, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 9 decision: driven by slots 154..171.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn9Asi) Then
            If Not arbo_stav(9) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZazn9Asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(9) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZazn9Asi, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(9) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZazn9Asi, st_SAKA4, stEventID_BEFA)
        End If

        ' Groups 10 to 14 use indices 10 to 14 with enum members Agoa through Egoa. The same CInt
        ' pairing with byIdent applies.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznAgoa) Then
            If Not arbo_stav(10) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZaznAgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(10) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZaznAgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(10) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZaznAgoa, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 11 decision: driven by slots 196..213.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznBgoa) Then
            If Not arbo_stav(11) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZaznBgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(11) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZaznBgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(11) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZaznBgoa, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 12 decision: driven by slots 214..231.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznCgoa) Then
            If Not arbo_stav(12) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZaznCgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(12) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZaznCgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(12) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZaznCgoa, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 13 decision: driven by slots 232..249.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznDgoa) Then
            If Not arbo_stav(13) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZaznDgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(13) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZaznDgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(13) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZaznDgoa, st_SAKA4, stEventID_BEFA)
        End If

        ' Group 14 decision: driven by its thirteen slots 250..262. The last five columns of its
        ' row only ever hold padding.
        If FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznEgoa) Then
            If Not arbo_stav(14) Then
                SubInsertTabKurzu(enIdentZaznTyp.enIdentZaznEgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV)  'v DB neni ale NEW-ma naplnena data -> Insert
            ElseIf arbo_zmen(14) Then
                SubUpdateTabKurzu(enIdentZaznTyp.enIdentZaznEgoa, st_SAKA4, stEventID_BEFA, stEventID_SAKA, boAME_INV) 'v DB je ale kurzy se liyi -> Update
            End If
        ElseIf arbo_stav(14) Then 'v DB je ale NEW-ma zadna data -> Delete
            SubDeleteTabKurzu(enIdentZaznTyp.enIdentZaznEgoa, st_SAKA4, stEventID_BEFA)
        End If

    End Sub

    ''' <summary>
    ''' Inserts one ListOdds row for the given group. It uses the same slot-to-column mapping as the
    ''' comparison in SubZapisTabOdds, so a freshly inserted row should compare as unchanged on the
    ''' next call. FKK turns each Single into the stored text. The trailing arguments are the local
    ''' write time Now, boAME_INV and an empty stCommand. Errors are swallowed, with Stop in
    ''' development runs. After a failed insert the group stays absent, and the next call that still
    ''' finds odds tries the insert again.
    ''' </summary>
    Private Sub SubInsertTabKurzu(ByVal enIDENT_ZAZN As modKurzyDow.enIdentZaznTyp, ByVal st_SAKA4 As String, ByVal stEventID_BEFA As String, ByVal stEventID_SAKA As String, ByVal boAME_INV As Boolean)

        Select Case enIDENT_ZAZN
            Case modKurzyDow.enIdentZaznTyp.enIdentZazn0sco
                ' The group number is passed as CInt of the enum and becomes byIdent, which
                ' SubZapisTabOdds later reads back to index its flags. Group 0 has only sixteen
                ' slots, so stKurz17 and stKurz18 receive the text CStr(0).
                Try
                    'CREATE TABLE [ListOdds] ([stEventIdBEFA] TEXT COLLATE NOCASE NOT NULL, [stEventIdSAKA] TEXT COLLATE NOCASE NOT NULL, [stSAKA4] TEXT COLLATE NOCASE NOT NULL, [byIdent] INTEGER NOT NULL, [stKurz01] TEXT COLLATE NOCASE, [stKurz02] TEXT COLLATE NOCASE, [stKurz03] TEXT COLLATE NOCASE, [stKurz04] TEXT COLLATE NOCASE, [stKurz05] TEXT COLLATE NOCASE, [stKurz06] TEXT COLLATE NOCASE, [stKurz07] TEXT COLLATE NOCASE, [stKurz08] TEXT COLLATE NOCASE, [stKurz09] TEXT COLLATE NOCASE, [stKurz10] TEXT COLLATE NOCASE, [stKurz11] TEXT COLLATE NOCASE, [stKurz12] TEXT COLLATE NOCASE, [stKurz13] TEXT COLLATE NOCASE, [stKurz14] TEXT COLLATE NOCASE, [stKurz15] TEXT COLLATE NOCASE, [stKurz16] TEXT COLLATE NOCASE, [stKurz17] TEXT COLLATE NOCASE, [stKurz18] TEXT COLLATE NOCASE, [stTemp01] TEXT COLLATE NOCASE, [stTemp02] TEXT COLLATE NOCASE, [daCas_ZAPISU_timestamp] DATETIME NOT NULL, [boAME_INV] BOOLEAN NOT NULL, [stCommand] TEXT COLLATE NOCASE);
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(3)), modKurzyRutiny.FKK(arTaKur(4)), modKurzyRutiny.FKK(arTaKur(5)), modKurzyRutiny.FKK(arTaKur(6)), modKurzyRutiny.FKK(arTaKur(7)), modKurzyRutiny.FKK(arTaKur(8)), modKurzyRutiny.FKK(arTaKur(9)), modKurzyRutiny.FKK(arTaKur(10)), modKurzyRutiny.FKK(arTaKur(11)),
                        modKurzyRutiny.FKK(arTaKur(12)), modKurzyRutiny.FKK(arTaKur(13)), modKurzyRutiny.FKK(arTaKur(14)), modKurzyRutiny.FKK(arTaKur(15)), modKurzyRutiny.FKK(arTaKur(16)), modKurzyRutiny.FKK(arTaKur(17)), modKurzyRutiny.FKK(arTaKur(18)),
                        CStr(0), CStr(0), Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn1sco
                Try
                    ' Group 1 writes slots 19..35 into stKurz01..17 and CStr(0) into stKurz18.
                    ' That gives eighteen odds columns, as in every other group.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(19)), modKurzyRutiny.FKK(arTaKur(20)), modKurzyRutiny.FKK(arTaKur(21)), modKurzyRutiny.FKK(arTaKur(22)), modKurzyRutiny.FKK(arTaKur(23)), modKurzyRutiny.FKK(arTaKur(24)), modKurzyRutiny.FKK(arTaKur(25)), modKurzyRutiny.FKK(arTaKur(26)), modKurzyRutiny.FKK(arTaKur(27)),
                        modKurzyRutiny.FKK(arTaKur(28)), modKurzyRutiny.FKK(arTaKur(29)), modKurzyRutiny.FKK(arTaKur(30)), modKurzyRutiny.FKK(arTaKur(31)), modKurzyRutiny.FKK(arTaKur(32)), modKurzyRutiny.FKK(arTaKur(33)), modKurzyRutiny.FKK(arTaKur(34)), modKurzyRutiny.FKK(arTaKur(35)),
                        CStr(0), Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

                'CTETNOST
            Case modKurzyDow.enIdentZaznTyp.enIdentZazn2kon
                Try
                    ' Group 2 writes 38..43, then 36 and 37 into columns 7 and 8, and FKK(0) into
                    ' stKurz09. Its second half comes from slots 44..61 at offsets 0, 2, 5, 6, 8,
                    ' 11, 12, 14 and 17, matching comparison Case 2.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(38)), modKurzyRutiny.FKK(arTaKur(39)), modKurzyRutiny.FKK(arTaKur(40)), modKurzyRutiny.FKK(arTaKur(41)), modKurzyRutiny.FKK(arTaKur(42)), modKurzyRutiny.FKK(arTaKur(43)), modKurzyRutiny.FKK(arTaKur(36)), modKurzyRutiny.FKK(arTaKur(37)), modKurzyRutiny.FKK(0),
                        modKurzyRutiny.FKK(arTaKur(44)), modKurzyRutiny.FKK(arTaKur(46)), modKurzyRutiny.FKK(arTaKur(49)), modKurzyRutiny.FKK(arTaKur(50)), modKurzyRutiny.FKK(arTaKur(52)), modKurzyRutiny.FKK(arTaKur(55)), modKurzyRutiny.FKK(arTaKur(56)), modKurzyRutiny.FKK(arTaKur(58)), modKurzyRutiny.FKK(arTaKur(61)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn3han
                Try
                    ' Group 3 writes the first offset pattern from the blocks starting at 62 and
                    ' 80. The column order must stay identical to comparison Case 3, or every call
                    ' would see a difference.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(62)), modKurzyRutiny.FKK(arTaKur(64)), modKurzyRutiny.FKK(arTaKur(67)), modKurzyRutiny.FKK(arTaKur(68)), modKurzyRutiny.FKK(arTaKur(70)), modKurzyRutiny.FKK(arTaKur(73)), modKurzyRutiny.FKK(arTaKur(74)), modKurzyRutiny.FKK(arTaKur(76)), modKurzyRutiny.FKK(arTaKur(79)),
                        modKurzyRutiny.FKK(arTaKur(80)), modKurzyRutiny.FKK(arTaKur(82)), modKurzyRutiny.FKK(arTaKur(85)), modKurzyRutiny.FKK(arTaKur(86)), modKurzyRutiny.FKK(arTaKur(88)), modKurzyRutiny.FKK(arTaKur(91)), modKurzyRutiny.FKK(arTaKur(92)), modKurzyRutiny.FKK(arTaKur(94)), modKurzyRutiny.FKK(arTaKur(97)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn4han
                Try
                    ' Group 4's first half comes from block 98..115, and its second half from the
                    ' slots of 44..61 that group 2 does not use.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(98)), modKurzyRutiny.FKK(arTaKur(100)), modKurzyRutiny.FKK(arTaKur(103)), modKurzyRutiny.FKK(arTaKur(104)), modKurzyRutiny.FKK(arTaKur(106)), modKurzyRutiny.FKK(arTaKur(109)), modKurzyRutiny.FKK(arTaKur(110)), modKurzyRutiny.FKK(arTaKur(112)), modKurzyRutiny.FKK(arTaKur(115)),
                        modKurzyRutiny.FKK(arTaKur(45)), modKurzyRutiny.FKK(arTaKur(47)), modKurzyRutiny.FKK(arTaKur(48)), modKurzyRutiny.FKK(arTaKur(51)), modKurzyRutiny.FKK(arTaKur(53)), modKurzyRutiny.FKK(arTaKur(54)), modKurzyRutiny.FKK(arTaKur(57)), modKurzyRutiny.FKK(arTaKur(59)), modKurzyRutiny.FKK(arTaKur(60)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn5han
                Try
                    ' Group 5 writes the complementary slots of blocks 62..79 and 80..97.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(63)), modKurzyRutiny.FKK(arTaKur(65)), modKurzyRutiny.FKK(arTaKur(66)), modKurzyRutiny.FKK(arTaKur(69)), modKurzyRutiny.FKK(arTaKur(71)), modKurzyRutiny.FKK(arTaKur(72)), modKurzyRutiny.FKK(arTaKur(75)), modKurzyRutiny.FKK(arTaKur(77)), modKurzyRutiny.FKK(arTaKur(78)),
                        modKurzyRutiny.FKK(arTaKur(81)), modKurzyRutiny.FKK(arTaKur(83)), modKurzyRutiny.FKK(arTaKur(84)), modKurzyRutiny.FKK(arTaKur(87)), modKurzyRutiny.FKK(arTaKur(89)), modKurzyRutiny.FKK(arTaKur(90)), modKurzyRutiny.FKK(arTaKur(93)), modKurzyRutiny.FKK(arTaKur(95)), modKurzyRutiny.FKK(arTaKur(96)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn6han
                Try
                    ' Group 6 writes its half of 98..115, then 152, 153, FKK(0) in stKurz12, and
                    ' 172..177 in the last six columns.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(99)), modKurzyRutiny.FKK(arTaKur(101)), modKurzyRutiny.FKK(arTaKur(102)), modKurzyRutiny.FKK(arTaKur(105)), modKurzyRutiny.FKK(arTaKur(107)), modKurzyRutiny.FKK(arTaKur(108)), modKurzyRutiny.FKK(arTaKur(111)), modKurzyRutiny.FKK(arTaKur(113)), modKurzyRutiny.FKK(arTaKur(114)),
                        modKurzyRutiny.FKK(arTaKur(152)), modKurzyRutiny.FKK(arTaKur(153)), modKurzyRutiny.FKK(0), modKurzyRutiny.FKK(arTaKur(172)), modKurzyRutiny.FKK(arTaKur(173)), modKurzyRutiny.FKK(arTaKur(174)), modKurzyRutiny.FKK(arTaKur(175)), modKurzyRutiny.FKK(arTaKur(176)), modKurzyRutiny.FKK(arTaKur(177)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn7asi
                Try
                    ' Groups 7 to 13 write their eighteen contiguous slots in order. Group 7 is
                    ' 116 to 133.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(116)), modKurzyRutiny.FKK(arTaKur(117)), modKurzyRutiny.FKK(arTaKur(118)), modKurzyRutiny.FKK(arTaKur(119)), modKurzyRutiny.FKK(arTaKur(120)), modKurzyRutiny.FKK(arTaKur(121)), modKurzyRutiny.FKK(arTaKur(122)), modKurzyRutiny.FKK(arTaKur(123)), modKurzyRutiny.FKK(arTaKur(124)),
                        modKurzyRutiny.FKK(arTaKur(125)), modKurzyRutiny.FKK(arTaKur(126)), modKurzyRutiny.FKK(arTaKur(127)), modKurzyRutiny.FKK(arTaKur(128)), modKurzyRutiny.FKK(arTaKur(129)), modKurzyRutiny.FKK(arTaKur(130)), modKurzyRutiny.FKK(arTaKur(131)), modKurzyRutiny.FKK(arTaKur(132)), modKurzyRutiny.FKK(arTaKur(133)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn8asi
                Try
                    ' Group 8 writes 134..151 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(134)), modKurzyRutiny.FKK(arTaKur(135)), modKurzyRutiny.FKK(arTaKur(136)), modKurzyRutiny.FKK(arTaKur(137)), modKurzyRutiny.FKK(arTaKur(138)), modKurzyRutiny.FKK(arTaKur(139)), modKurzyRutiny.FKK(arTaKur(140)), modKurzyRutiny.FKK(arTaKur(141)), modKurzyRutiny.FKK(arTaKur(142)),
                        modKurzyRutiny.FKK(arTaKur(143)), modKurzyRutiny.FKK(arTaKur(144)), modKurzyRutiny.FKK(arTaKur(145)), modKurzyRutiny.FKK(arTaKur(146)), modKurzyRutiny.FKK(arTaKur(147)), modKurzyRutiny.FKK(arTaKur(148)), modKurzyRutiny.FKK(arTaKur(149)), modKurzyRutiny.FKK(arTaKur(150)), modKurzyRutiny.FKK(arTaKur(151)),
                         Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn9Asi
                Try
                    ' Group 9 writes 154..171 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(154)), modKurzyRutiny.FKK(arTaKur(155)), modKurzyRutiny.FKK(arTaKur(156)), modKurzyRutiny.FKK(arTaKur(157)), modKurzyRutiny.FKK(arTaKur(158)), modKurzyRutiny.FKK(arTaKur(159)), modKurzyRutiny.FKK(arTaKur(160)), modKurzyRutiny.FKK(arTaKur(161)), modKurzyRutiny.FKK(arTaKur(162)),
                        modKurzyRutiny.FKK(arTaKur(163)), modKurzyRutiny.FKK(arTaKur(164)), modKurzyRutiny.FKK(arTaKur(165)), modKurzyRutiny.FKK(arTaKur(166)), modKurzyRutiny.FKK(arTaKur(167)), modKurzyRutiny.FKK(arTaKur(168)), modKurzyRutiny.FKK(arTaKur(169)), modKurzyRutiny.FKK(arTaKur(170)), modKurzyRutiny.FKK(arTaKur(171)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznAgoa
                Try
                    ' Group 10 writes 178..195 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(178)), modKurzyRutiny.FKK(arTaKur(179)), modKurzyRutiny.FKK(arTaKur(180)), modKurzyRutiny.FKK(arTaKur(181)), modKurzyRutiny.FKK(arTaKur(182)), modKurzyRutiny.FKK(arTaKur(183)), modKurzyRutiny.FKK(arTaKur(184)), modKurzyRutiny.FKK(arTaKur(185)), modKurzyRutiny.FKK(arTaKur(186)),
                        modKurzyRutiny.FKK(arTaKur(187)), modKurzyRutiny.FKK(arTaKur(188)), modKurzyRutiny.FKK(arTaKur(189)), modKurzyRutiny.FKK(arTaKur(190)), modKurzyRutiny.FKK(arTaKur(191)), modKurzyRutiny.FKK(arTaKur(192)), modKurzyRutiny.FKK(arTaKur(193)), modKurzyRutiny.FKK(arTaKur(194)), modKurzyRutiny.FKK(arTaKur(195)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznBgoa
                Try
                    ' Group 11 writes 196..213 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(196)), modKurzyRutiny.FKK(arTaKur(197)), modKurzyRutiny.FKK(arTaKur(198)), modKurzyRutiny.FKK(arTaKur(199)), modKurzyRutiny.FKK(arTaKur(200)), modKurzyRutiny.FKK(arTaKur(201)), modKurzyRutiny.FKK(arTaKur(202)), modKurzyRutiny.FKK(arTaKur(203)), modKurzyRutiny.FKK(arTaKur(204)),
                        modKurzyRutiny.FKK(arTaKur(205)), modKurzyRutiny.FKK(arTaKur(206)), modKurzyRutiny.FKK(arTaKur(207)), modKurzyRutiny.FKK(arTaKur(208)), modKurzyRutiny.FKK(arTaKur(209)), modKurzyRutiny.FKK(arTaKur(210)), modKurzyRutiny.FKK(arTaKur(211)), modKurzyRutiny.FKK(arTaKur(212)), modKurzyRutiny.FKK(arTaKur(213)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznCgoa
                Try
                    ' Group 12 writes 214..231 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(214)), modKurzyRutiny.FKK(arTaKur(215)), modKurzyRutiny.FKK(arTaKur(216)), modKurzyRutiny.FKK(arTaKur(217)), modKurzyRutiny.FKK(arTaKur(218)), modKurzyRutiny.FKK(arTaKur(219)), modKurzyRutiny.FKK(arTaKur(220)), modKurzyRutiny.FKK(arTaKur(221)), modKurzyRutiny.FKK(arTaKur(222)),
                        modKurzyRutiny.FKK(arTaKur(223)), modKurzyRutiny.FKK(arTaKur(224)), modKurzyRutiny.FKK(arTaKur(225)), modKurzyRutiny.FKK(arTaKur(226)), modKurzyRutiny.FKK(arTaKur(227)), modKurzyRutiny.FKK(arTaKur(228)), modKurzyRutiny.FKK(arTaKur(229)), modKurzyRutiny.FKK(arTaKur(230)), modKurzyRutiny.FKK(arTaKur(231)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznDgoa
                Try
                    ' Group 13 writes 232..249 in order.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(232)), modKurzyRutiny.FKK(arTaKur(233)), modKurzyRutiny.FKK(arTaKur(234)), modKurzyRutiny.FKK(arTaKur(235)), modKurzyRutiny.FKK(arTaKur(236)), modKurzyRutiny.FKK(arTaKur(237)), modKurzyRutiny.FKK(arTaKur(238)), modKurzyRutiny.FKK(arTaKur(239)), modKurzyRutiny.FKK(arTaKur(240)),
                        modKurzyRutiny.FKK(arTaKur(241)), modKurzyRutiny.FKK(arTaKur(242)), modKurzyRutiny.FKK(arTaKur(243)), modKurzyRutiny.FKK(arTaKur(244)), modKurzyRutiny.FKK(arTaKur(245)), modKurzyRutiny.FKK(arTaKur(246)), modKurzyRutiny.FKK(arTaKur(247)), modKurzyRutiny.FKK(arTaKur(248)), modKurzyRutiny.FKK(arTaKur(249)),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznEgoa
                Try
                    ' Group 14 writes its thirteen slots 250..262, followed by FKK(0) in the last
                    ' five columns.
                    taListOdds.InsertQueryLO(stEventID_BEFA, stEventID_SAKA, st_SAKA4, CInt(enIDENT_ZAZN),
                        modKurzyRutiny.FKK(arTaKur(250)), modKurzyRutiny.FKK(arTaKur(251)), modKurzyRutiny.FKK(arTaKur(252)), modKurzyRutiny.FKK(arTaKur(253)), modKurzyRutiny.FKK(arTaKur(254)), modKurzyRutiny.FKK(arTaKur(255)), modKurzyRutiny.FKK(arTaKur(256)), modKurzyRutiny.FKK(arTaKur(257)), modKurzyRutiny.FKK(arTaKur(258)),
                        modKurzyRutiny.FKK(arTaKur(259)), modKurzyRutiny.FKK(arTaKur(260)), modKurzyRutiny.FKK(arTaKur(261)), modKurzyRutiny.FKK(arTaKur(262)), modKurzyRutiny.FKK(0), modKurzyRutiny.FKK(0), modKurzyRutiny.FKK(0), modKurzyRutiny.FKK(0), modKurzyRutiny.FKK(0),
                        Now, boAME_INV, "")
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            ' Any other enum value writes nothing. A development run halts at Stop.
            Case Else
                If boVyvojProstr Then Stop
        End Select
    End Sub

    ''' <summary>
    ''' Rewrites the eighteen odds columns, the timestamp and boAME_INV of the group's existing row,
    ''' using the same slot mapping as the insert and the comparison. The event ids, st_SAKA4 and
    ''' the group number are passed last. Errors are swallowed, with Stop in development runs. After
    ''' a failed update the old odds remain, so the next call detects the difference again and
    ''' retries.
    ''' </summary>
    Private Sub SubUpdateTabKurzu(ByVal enIDENT_ZAZN As modKurzyDow.enIdentZaznTyp, ByVal st_SAKA4 As String, ByVal stEventID_BEFA As String, ByVal stEventID_SAKA As String, ByVal boAME_INV As Boolean)

        Select Case enIDENT_ZAZN
            Case modKurzyDow.enIdentZaznTyp.enIdentZazn0sco
                Try
                    ' Group 0 fills its two padding columns with CStr(0), the same text the insert
                    ' uses for them.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(3)), modKurzyRutiny.FKK(arTaKur(4)), modKurzyRutiny.FKK(arTaKur(5)), modKurzyRutiny.FKK(arTaKur(6)), modKurzyRutiny.FKK(arTaKur(7)), modKurzyRutiny.FKK(arTaKur(8)), modKurzyRutiny.FKK(arTaKur(9)), modKurzyRutiny.FKK(arTaKur(10)), modKurzyRutiny.FKK(arTaKur(11)),
                    modKurzyRutiny.FKK(arTaKur(12)), modKurzyRutiny.FKK(arTaKur(13)), modKurzyRutiny.FKK(arTaKur(14)), modKurzyRutiny.FKK(arTaKur(15)), modKurzyRutiny.FKK(arTaKur(16)), modKurzyRutiny.FKK(arTaKur(17)), modKurzyRutiny.FKK(arTaKur(18)),
                    CStr(0), CStr(0), Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn1sco
                Try
                    ' Group 1: slots 19..35 straight across, with CStr(0) in stKurz18.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(19)), modKurzyRutiny.FKK(arTaKur(20)), modKurzyRutiny.FKK(arTaKur(21)), modKurzyRutiny.FKK(arTaKur(22)), modKurzyRutiny.FKK(arTaKur(23)), modKurzyRutiny.FKK(arTaKur(24)), modKurzyRutiny.FKK(arTaKur(25)), modKurzyRutiny.FKK(arTaKur(26)), modKurzyRutiny.FKK(arTaKur(27)),
                    modKurzyRutiny.FKK(arTaKur(28)), modKurzyRutiny.FKK(arTaKur(29)), modKurzyRutiny.FKK(arTaKur(30)), modKurzyRutiny.FKK(arTaKur(31)), modKurzyRutiny.FKK(arTaKur(32)), modKurzyRutiny.FKK(arTaKur(33)), modKurzyRutiny.FKK(arTaKur(34)), modKurzyRutiny.FKK(arTaKur(35)),
                    CStr(0), Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

                'CTETNOST
            Case modKurzyDow.enIdentZaznTyp.enIdentZazn2kon
                Try
                    ' Group 2 writes stKurz09 as CStr(0). The rest keeps the Case 2 order: 38..43,
                    ' 36, 37, then the offset-pattern slots of 44..61.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(38)), modKurzyRutiny.FKK(arTaKur(39)), modKurzyRutiny.FKK(arTaKur(40)), modKurzyRutiny.FKK(arTaKur(41)), modKurzyRutiny.FKK(arTaKur(42)), modKurzyRutiny.FKK(arTaKur(43)), modKurzyRutiny.FKK(arTaKur(36)), modKurzyRutiny.FKK(arTaKur(37)), CStr(0),
                    modKurzyRutiny.FKK(arTaKur(44)), modKurzyRutiny.FKK(arTaKur(46)), modKurzyRutiny.FKK(arTaKur(49)), modKurzyRutiny.FKK(arTaKur(50)), modKurzyRutiny.FKK(arTaKur(52)), modKurzyRutiny.FKK(arTaKur(55)), modKurzyRutiny.FKK(arTaKur(56)), modKurzyRutiny.FKK(arTaKur(58)), modKurzyRutiny.FKK(arTaKur(61)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn3han
                Try
                    ' Group 3 writes the first offset pattern from the blocks starting at 62 and
                    ' 80.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(62)), modKurzyRutiny.FKK(arTaKur(64)), modKurzyRutiny.FKK(arTaKur(67)), modKurzyRutiny.FKK(arTaKur(68)), modKurzyRutiny.FKK(arTaKur(70)), modKurzyRutiny.FKK(arTaKur(73)), modKurzyRutiny.FKK(arTaKur(74)), modKurzyRutiny.FKK(arTaKur(76)), modKurzyRutiny.FKK(arTaKur(79)),
                    modKurzyRutiny.FKK(arTaKur(80)), modKurzyRutiny.FKK(arTaKur(82)), modKurzyRutiny.FKK(arTaKur(85)), modKurzyRutiny.FKK(arTaKur(86)), modKurzyRutiny.FKK(arTaKur(88)), modKurzyRutiny.FKK(arTaKur(91)), modKurzyRutiny.FKK(arTaKur(92)), modKurzyRutiny.FKK(arTaKur(94)), modKurzyRutiny.FKK(arTaKur(97)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn4han
                Try
                    ' Group 4 writes its part of 98..115, then its complementary part of 44..61.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(98)), modKurzyRutiny.FKK(arTaKur(100)), modKurzyRutiny.FKK(arTaKur(103)), modKurzyRutiny.FKK(arTaKur(104)), modKurzyRutiny.FKK(arTaKur(106)), modKurzyRutiny.FKK(arTaKur(109)), modKurzyRutiny.FKK(arTaKur(110)), modKurzyRutiny.FKK(arTaKur(112)), modKurzyRutiny.FKK(arTaKur(115)),
                    modKurzyRutiny.FKK(arTaKur(45)), modKurzyRutiny.FKK(arTaKur(47)), modKurzyRutiny.FKK(arTaKur(48)), modKurzyRutiny.FKK(arTaKur(51)), modKurzyRutiny.FKK(arTaKur(53)), modKurzyRutiny.FKK(arTaKur(54)), modKurzyRutiny.FKK(arTaKur(57)), modKurzyRutiny.FKK(arTaKur(59)), modKurzyRutiny.FKK(arTaKur(60)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn5han
                Try
                    ' Group 5 writes the complementary slots of 62..97.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(63)), modKurzyRutiny.FKK(arTaKur(65)), modKurzyRutiny.FKK(arTaKur(66)), modKurzyRutiny.FKK(arTaKur(69)), modKurzyRutiny.FKK(arTaKur(71)), modKurzyRutiny.FKK(arTaKur(72)), modKurzyRutiny.FKK(arTaKur(75)), modKurzyRutiny.FKK(arTaKur(77)), modKurzyRutiny.FKK(arTaKur(78)),
                    modKurzyRutiny.FKK(arTaKur(81)), modKurzyRutiny.FKK(arTaKur(83)), modKurzyRutiny.FKK(arTaKur(84)), modKurzyRutiny.FKK(arTaKur(87)), modKurzyRutiny.FKK(arTaKur(89)), modKurzyRutiny.FKK(arTaKur(90)), modKurzyRutiny.FKK(arTaKur(93)), modKurzyRutiny.FKK(arTaKur(95)), modKurzyRutiny.FKK(arTaKur(96)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn6han
                Try
                    ' Group 6 writes CStr(0) in stKurz12, between slots 152..153 and 172..177.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(99)), modKurzyRutiny.FKK(arTaKur(101)), modKurzyRutiny.FKK(arTaKur(102)), modKurzyRutiny.FKK(arTaKur(105)), modKurzyRutiny.FKK(arTaKur(107)), modKurzyRutiny.FKK(arTaKur(108)), modKurzyRutiny.FKK(arTaKur(111)), modKurzyRutiny.FKK(arTaKur(113)), modKurzyRutiny.FKK(arTaKur(114)),
                    modKurzyRutiny.FKK(arTaKur(152)), modKurzyRutiny.FKK(arTaKur(153)), CStr(0), modKurzyRutiny.FKK(arTaKur(172)), modKurzyRutiny.FKK(arTaKur(173)), modKurzyRutiny.FKK(arTaKur(174)), modKurzyRutiny.FKK(arTaKur(175)), modKurzyRutiny.FKK(arTaKur(176)), modKurzyRutiny.FKK(arTaKur(177)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn7asi
                Try
                    ' Group 7 writes the contiguous slots 116..133.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(116)), modKurzyRutiny.FKK(arTaKur(117)), modKurzyRutiny.FKK(arTaKur(118)), modKurzyRutiny.FKK(arTaKur(119)), modKurzyRutiny.FKK(arTaKur(120)), modKurzyRutiny.FKK(arTaKur(121)), modKurzyRutiny.FKK(arTaKur(122)), modKurzyRutiny.FKK(arTaKur(123)), modKurzyRutiny.FKK(arTaKur(124)),
                    modKurzyRutiny.FKK(arTaKur(125)), modKurzyRutiny.FKK(arTaKur(126)), modKurzyRutiny.FKK(arTaKur(127)), modKurzyRutiny.FKK(arTaKur(128)), modKurzyRutiny.FKK(arTaKur(129)), modKurzyRutiny.FKK(arTaKur(130)), modKurzyRutiny.FKK(arTaKur(131)), modKurzyRutiny.FKK(arTaKur(132)), modKurzyRutiny.FKK(arTaKur(133)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn8asi
                Try
                    ' Group 8 writes the contiguous slots 134..151.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(134)), modKurzyRutiny.FKK(arTaKur(135)), modKurzyRutiny.FKK(arTaKur(136)), modKurzyRutiny.FKK(arTaKur(137)), modKurzyRutiny.FKK(arTaKur(138)), modKurzyRutiny.FKK(arTaKur(139)), modKurzyRutiny.FKK(arTaKur(140)), modKurzyRutiny.FKK(arTaKur(141)), modKurzyRutiny.FKK(arTaKur(142)),
                    modKurzyRutiny.FKK(arTaKur(143)), modKurzyRutiny.FKK(arTaKur(144)), modKurzyRutiny.FKK(arTaKur(145)), modKurzyRutiny.FKK(arTaKur(146)), modKurzyRutiny.FKK(arTaKur(147)), modKurzyRutiny.FKK(arTaKur(148)), modKurzyRutiny.FKK(arTaKur(149)), modKurzyRutiny.FKK(arTaKur(150)), modKurzyRutiny.FKK(arTaKur(151)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn9Asi
                Try
                    ' Group 9 writes the contiguous slots 154..171.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(154)), modKurzyRutiny.FKK(arTaKur(155)), modKurzyRutiny.FKK(arTaKur(156)), modKurzyRutiny.FKK(arTaKur(157)), modKurzyRutiny.FKK(arTaKur(158)), modKurzyRutiny.FKK(arTaKur(159)), modKurzyRutiny.FKK(arTaKur(160)), modKurzyRutiny.FKK(arTaKur(161)), modKurzyRutiny.FKK(arTaKur(162)),
                    modKurzyRutiny.FKK(arTaKur(163)), modKurzyRutiny.FKK(arTaKur(164)), modKurzyRutiny.FKK(arTaKur(165)), modKurzyRutiny.FKK(arTaKur(166)), modKurzyRutiny.FKK(arTaKur(167)), modKurzyRutiny.FKK(arTaKur(168)), modKurzyRutiny.FKK(arTaKur(169)), modKurzyRutiny.FKK(arTaKur(170)), modKurzyRutiny.FKK(arTaKur(171)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznAgoa
                Try
                    ' Group 10 writes the contiguous slots 178..195.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(178)), modKurzyRutiny.FKK(arTaKur(179)), modKurzyRutiny.FKK(arTaKur(180)), modKurzyRutiny.FKK(arTaKur(181)), modKurzyRutiny.FKK(arTaKur(182)), modKurzyRutiny.FKK(arTaKur(183)), modKurzyRutiny.FKK(arTaKur(184)), modKurzyRutiny.FKK(arTaKur(185)), modKurzyRutiny.FKK(arTaKur(186)),
                    modKurzyRutiny.FKK(arTaKur(187)), modKurzyRutiny.FKK(arTaKur(188)), modKurzyRutiny.FKK(arTaKur(189)), modKurzyRutiny.FKK(arTaKur(190)), modKurzyRutiny.FKK(arTaKur(191)), modKurzyRutiny.FKK(arTaKur(192)), modKurzyRutiny.FKK(arTaKur(193)), modKurzyRutiny.FKK(arTaKur(194)), modKurzyRutiny.FKK(arTaKur(195)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznBgoa
                Try
                    ' Group 11 writes the contiguous slots 196..213.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(196)), modKurzyRutiny.FKK(arTaKur(197)), modKurzyRutiny.FKK(arTaKur(198)), modKurzyRutiny.FKK(arTaKur(199)), modKurzyRutiny.FKK(arTaKur(200)), modKurzyRutiny.FKK(arTaKur(201)), modKurzyRutiny.FKK(arTaKur(202)), modKurzyRutiny.FKK(arTaKur(203)), modKurzyRutiny.FKK(arTaKur(204)),
                    modKurzyRutiny.FKK(arTaKur(205)), modKurzyRutiny.FKK(arTaKur(206)), modKurzyRutiny.FKK(arTaKur(207)), modKurzyRutiny.FKK(arTaKur(208)), modKurzyRutiny.FKK(arTaKur(209)), modKurzyRutiny.FKK(arTaKur(210)), modKurzyRutiny.FKK(arTaKur(211)), modKurzyRutiny.FKK(arTaKur(212)), modKurzyRutiny.FKK(arTaKur(213)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznCgoa
                Try
                    ' Group 12 writes the contiguous slots 214..231.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(214)), modKurzyRutiny.FKK(arTaKur(215)), modKurzyRutiny.FKK(arTaKur(216)), modKurzyRutiny.FKK(arTaKur(217)), modKurzyRutiny.FKK(arTaKur(218)), modKurzyRutiny.FKK(arTaKur(219)), modKurzyRutiny.FKK(arTaKur(220)), modKurzyRutiny.FKK(arTaKur(221)), modKurzyRutiny.FKK(arTaKur(222)),
                    modKurzyRutiny.FKK(arTaKur(223)), modKurzyRutiny.FKK(arTaKur(224)), modKurzyRutiny.FKK(arTaKur(225)), modKurzyRutiny.FKK(arTaKur(226)), modKurzyRutiny.FKK(arTaKur(227)), modKurzyRutiny.FKK(arTaKur(228)), modKurzyRutiny.FKK(arTaKur(229)), modKurzyRutiny.FKK(arTaKur(230)), modKurzyRutiny.FKK(arTaKur(231)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznDgoa
                Try
                    ' Group 13 writes the contiguous slots 232..249.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(232)), modKurzyRutiny.FKK(arTaKur(233)), modKurzyRutiny.FKK(arTaKur(234)), modKurzyRutiny.FKK(arTaKur(235)), modKurzyRutiny.FKK(arTaKur(236)), modKurzyRutiny.FKK(arTaKur(237)), modKurzyRutiny.FKK(arTaKur(238)), modKurzyRutiny.FKK(arTaKur(239)), modKurzyRutiny.FKK(arTaKur(240)),
                    modKurzyRutiny.FKK(arTaKur(241)), modKurzyRutiny.FKK(arTaKur(242)), modKurzyRutiny.FKK(arTaKur(243)), modKurzyRutiny.FKK(arTaKur(244)), modKurzyRutiny.FKK(arTaKur(245)), modKurzyRutiny.FKK(arTaKur(246)), modKurzyRutiny.FKK(arTaKur(247)), modKurzyRutiny.FKK(arTaKur(248)), modKurzyRutiny.FKK(arTaKur(249)),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznEgoa
                Try
                    ' Group 14 writes slots 250..262 and CStr(0) in the five remaining columns.
                    taListOdds.UpdateQueryWhere_byIdentANDstSaKa4ANDstEventIdEQ(modKurzyRutiny.FKK(arTaKur(250)), modKurzyRutiny.FKK(arTaKur(251)), modKurzyRutiny.FKK(arTaKur(252)), modKurzyRutiny.FKK(arTaKur(253)), modKurzyRutiny.FKK(arTaKur(254)), modKurzyRutiny.FKK(arTaKur(255)), modKurzyRutiny.FKK(arTaKur(256)), modKurzyRutiny.FKK(arTaKur(257)), modKurzyRutiny.FKK(arTaKur(258)),
                    modKurzyRutiny.FKK(arTaKur(259)), modKurzyRutiny.FKK(arTaKur(260)), modKurzyRutiny.FKK(arTaKur(261)), modKurzyRutiny.FKK(arTaKur(262)), CStr(0), CStr(0), CStr(0), CStr(0), CStr(0),
                    Now, boAME_INV, stEventID_SAKA, stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try

            ' An unknown group updates nothing. A development run halts at Stop.
            Case Else
                If boVyvojProstr Then Stop
        End Select
    End Sub

    ''' <summary>
    ''' Removes the group's row for this BEFA event id and st_SAKA4; stEventID_SAKA plays no part.
    ''' It is called only when phase one read a row but arTaKur holds no odds above 0 for the group.
    ''' An error is swallowed, so the stale row survives and the next call tries to delete it again.
    ''' </summary>
    Private Sub SubDeleteTabKurzu(ByVal enIDENT_ZAZN As modKurzyDow.enIdentZaznTyp, ByVal st_SAKA4 As String, ByVal stEventID_BEFA As String)
        Try
            taListOdds.DeleteQueryOddsWhere_byIdentANDsaka4ANDstEventIdEQ(stEventID_BEFA, st_SAKA4, CInt(enIDENT_ZAZN))
        Catch ex As Exception
            If boVyvojProstr Then Stop
        End Try
    End Sub

    ''' <summary>
    ''' True when group 0 or group 1 holds any odds above 0. OrElse stops at the first group found.
    ''' </summary>
    Public Function FceNaplnAsp1KurzCorScor() As Boolean
        Return (FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn0sco) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn1sco))
    End Function

    ''' <summary>
    ''' Looks only at the first eight slots of group 2 (36..43). The second-half slots 44..61 of the
    ''' same stored row are counted by FceNaplnAsp1KurzKonHan3 instead. So with only slot 44 filled
    ''' this returns False, even though SubZapisTabOdds treats group 2 as present.
    ''' </summary>
    Public Function FceNaplnAsp1KurzKonVysl() As Boolean
        Return (arTaKur(38) > 0 OrElse _
                arTaKur(39) > 0 OrElse _
                arTaKur(40) > 0 OrElse _
                arTaKur(41) > 0 OrElse _
                arTaKur(42) > 0 OrElse _
                arTaKur(43) > 0 OrElse _
                arTaKur(36) > 0 OrElse _
                arTaKur(37) > 0)
    End Function

    ''' <summary>
    ''' True for any odds in groups 7, 8 or 9, or in slots 172..177, which are the last six columns
    ''' of the group 6 row. The rest of group 6 is counted by FceNaplnAsp1KurzKonHan3, so a single
    ''' stored row feeds both answers.
    ''' </summary>
    Public Function FceNaplnAsp1KurzAsiHan2() As Boolean
        Return (FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn7asi) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn8asi) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn9Asi) OrElse _
                arTaKur(172) > 0 OrElse _
                arTaKur(173) > 0 OrElse _
                arTaKur(174) > 0 OrElse _
                arTaKur(175) > 0 OrElse _
                arTaKur(176) > 0 OrElse _
                arTaKur(177) > 0)
    End Function

    ''' <summary>
    ''' Covers the second half of group 2, the whole of groups 3, 4 and 5, and group 6 without slots
    ''' 172..177. Example: with only slot 152 above 0 this returns True, while
    ''' FceNaplnAsp1KurzAsiHan2 returns True only if groups 7 to 9 or slots 172..177 hold odds.
    ''' </summary>
    Public Function FceNaplnAsp1KurzKonHan3() As Boolean
        'kon vysl ponecha
        Return (arTaKur(44) > 0 OrElse _
                arTaKur(46) > 0 OrElse _
                arTaKur(49) > 0 OrElse _
                arTaKur(50) > 0 OrElse _
                arTaKur(52) > 0 OrElse _
                arTaKur(55) > 0 OrElse _
                arTaKur(56) > 0 OrElse _
                arTaKur(58) > 0 OrElse _
                arTaKur(61) > 0 OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn3han) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn4han) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZazn5han) OrElse _
                arTaKur(99) > 0 OrElse _
                arTaKur(101) > 0 OrElse _
                arTaKur(102) > 0 OrElse _
                arTaKur(105) > 0 OrElse _
                arTaKur(107) > 0 OrElse _
                arTaKur(108) > 0 OrElse _
                arTaKur(111) > 0 OrElse _
                arTaKur(113) > 0 OrElse _
                arTaKur(114) > 0 OrElse _
                arTaKur(152) > 0 OrElse _
                arTaKur(153) > 0)
    End Function

    ''' <summary>
    ''' True when any of groups 10 to 14 holds odds above 0.
    ''' </summary>
    Public Function FceNaplnAsp1KurzPocGol4() As Boolean
        Return (FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznAgoa) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznBgoa) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznCgoa) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznDgoa) OrElse _
                FceNaplnAsp1Kurz(enIdentZaznTyp.enIdentZaznEgoa))
    End Function

    ''' <summary>
    ''' Returns True when any slot owned by the group is above 0; negative values count as empty,
    ''' the same as 0. This presence test decides insert versus delete, while the mappings in
    ''' SubZapisTabOdds, SubInsertTabKurzu and SubUpdateTabKurzu decide what is compared and
    ''' written. The slot lists here must stay in step with those three, or a group could be kept or
    ''' deleted on slots its row never stores.
    ''' </summary>
    Private Function FceNaplnAsp1Kurz(ByVal enIDENT_ZAZN As modKurzyDow.enIdentZaznTyp) As Boolean
        Select Case enIDENT_ZAZN
            Case modKurzyDow.enIdentZaznTyp.enIdentZazn0sco
                ' Group 0: slots 3 to 18.
                Return (arTaKur(3) > 0 OrElse _
                        arTaKur(4) > 0 OrElse _
                        arTaKur(5) > 0 OrElse _
                        arTaKur(6) > 0 OrElse _
                        arTaKur(7) > 0 OrElse _
                        arTaKur(8) > 0 OrElse _
                        arTaKur(9) > 0 OrElse _
                        arTaKur(10) > 0 OrElse _
                        arTaKur(11) > 0 OrElse _
                        arTaKur(12) > 0 OrElse _
                        arTaKur(13) > 0 OrElse _
                        arTaKur(14) > 0 OrElse _
                        arTaKur(15) > 0 OrElse _
                        arTaKur(16) > 0 OrElse _
                        arTaKur(17) > 0 OrElse _
                        arTaKur(18) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn1sco
                ' Group 1: slots 19 to 35.
                Return (arTaKur(19) > 0 OrElse _
                        arTaKur(20) > 0 OrElse _
                        arTaKur(21) > 0 OrElse _
                        arTaKur(22) > 0 OrElse _
                        arTaKur(23) > 0 OrElse _
                        arTaKur(24) > 0 OrElse _
                        arTaKur(25) > 0 OrElse _
                        arTaKur(26) > 0 OrElse _
                        arTaKur(27) > 0 OrElse _
                        arTaKur(28) > 0 OrElse _
                        arTaKur(29) > 0 OrElse _
                        arTaKur(30) > 0 OrElse _
                        arTaKur(31) > 0 OrElse _
                        arTaKur(32) > 0 OrElse _
                        arTaKur(33) > 0 OrElse _
                        arTaKur(34) > 0 OrElse _
                        arTaKur(35) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn2kon
                ' Group 2: all of its eight first-half slots and nine second-half slots, the same
                ' seventeen non-padding values its row stores.
                Return (arTaKur(38) > 0 OrElse _
                        arTaKur(39) > 0 OrElse _
                        arTaKur(40) > 0 OrElse _
                        arTaKur(41) > 0 OrElse _
                        arTaKur(42) > 0 OrElse _
                        arTaKur(43) > 0 OrElse _
                        arTaKur(36) > 0 OrElse _
                        arTaKur(37) > 0 OrElse _
                        arTaKur(44) > 0 OrElse _
                        arTaKur(46) > 0 OrElse _
                        arTaKur(49) > 0 OrElse _
                        arTaKur(50) > 0 OrElse _
                        arTaKur(52) > 0 OrElse _
                        arTaKur(55) > 0 OrElse _
                        arTaKur(56) > 0 OrElse _
                        arTaKur(58) > 0 OrElse _
                        arTaKur(61) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn3han
                ' Group 3: its eighteen slots across 62..97, in the same order as its row.
                Return (arTaKur(62) > 0 OrElse _
                        arTaKur(64) > 0 OrElse _
                        arTaKur(67) > 0 OrElse _
                        arTaKur(68) > 0 OrElse _
                        arTaKur(70) > 0 OrElse _
                        arTaKur(73) > 0 OrElse _
                        arTaKur(74) > 0 OrElse _
                        arTaKur(76) > 0 OrElse _
                        arTaKur(79) > 0 OrElse _
                        arTaKur(80) > 0 OrElse _
                        arTaKur(82) > 0 OrElse _
                        arTaKur(85) > 0 OrElse _
                        arTaKur(86) > 0 OrElse _
                        arTaKur(88) > 0 OrElse _
                        arTaKur(91) > 0 OrElse _
                        arTaKur(92) > 0 OrElse _
                        arTaKur(94) > 0 OrElse _
                        arTaKur(97) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn4han
                ' Group 4: its half of 98..115 plus its half of 44..61.
                Return (arTaKur(98) > 0 OrElse _
                        arTaKur(100) > 0 OrElse _
                        arTaKur(103) > 0 OrElse _
                        arTaKur(104) > 0 OrElse _
                        arTaKur(106) > 0 OrElse _
                        arTaKur(109) > 0 OrElse _
                        arTaKur(110) > 0 OrElse _
                        arTaKur(112) > 0 OrElse _
                        arTaKur(115) > 0 OrElse _
                        arTaKur(45) > 0 OrElse _
                        arTaKur(47) > 0 OrElse _
                        arTaKur(48) > 0 OrElse _
                        arTaKur(51) > 0 OrElse _
                        arTaKur(53) > 0 OrElse _
                        arTaKur(54) > 0 OrElse _
                        arTaKur(57) > 0 OrElse _
                        arTaKur(59) > 0 OrElse _
                        arTaKur(60) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn5han
                ' Group 5: the complementary eighteen slots of 62..97.
                Return (arTaKur(63) > 0 OrElse _
                        arTaKur(65) > 0 OrElse _
                        arTaKur(66) > 0 OrElse _
                        arTaKur(69) > 0 OrElse _
                        arTaKur(71) > 0 OrElse _
                        arTaKur(72) > 0 OrElse _
                        arTaKur(75) > 0 OrElse _
                        arTaKur(77) > 0 OrElse _
                        arTaKur(78) > 0 OrElse _
                        arTaKur(81) > 0 OrElse _
                        arTaKur(83) > 0 OrElse _
                        arTaKur(84) > 0 OrElse _
                        arTaKur(87) > 0 OrElse _
                        arTaKur(89) > 0 OrElse _
                        arTaKur(90) > 0 OrElse _
                        arTaKur(93) > 0 OrElse _
                        arTaKur(95) > 0 OrElse _
                        arTaKur(96) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn6han
                ' Group 6: seventeen slots from three ranges. The zero column stKurz12 has no slot
                ' to test.
                Return (arTaKur(99) > 0 OrElse _
                        arTaKur(101) > 0 OrElse _
                        arTaKur(102) > 0 OrElse _
                        arTaKur(105) > 0 OrElse _
                        arTaKur(107) > 0 OrElse _
                        arTaKur(108) > 0 OrElse _
                        arTaKur(111) > 0 OrElse _
                        arTaKur(113) > 0 OrElse _
                        arTaKur(114) > 0 OrElse _
                        arTaKur(152) > 0 OrElse _
                        arTaKur(153) > 0 OrElse _
                        arTaKur(172) > 0 OrElse _
                        arTaKur(173) > 0 OrElse _
                        arTaKur(174) > 0 OrElse _
                        arTaKur(175) > 0 OrElse _
                        arTaKur(176) > 0 OrElse _
                        arTaKur(177) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn7asi
                ' Group 7: contiguous slots 116 to 133.
                Return (arTaKur(116) > 0 OrElse _
                        arTaKur(117) > 0 OrElse _
                        arTaKur(118) > 0 OrElse _
                        arTaKur(119) > 0 OrElse _
                        arTaKur(120) > 0 OrElse _
                        arTaKur(121) > 0 OrElse _
                        arTaKur(122) > 0 OrElse _
                        arTaKur(123) > 0 OrElse _
                        arTaKur(124) > 0 OrElse _
                        arTaKur(125) > 0 OrElse _
                        arTaKur(126) > 0 OrElse _
                        arTaKur(127) > 0 OrElse _
                        arTaKur(128) > 0 OrElse _
                        arTaKur(129) > 0 OrElse _
                        arTaKur(130) > 0 OrElse _
                        arTaKur(131) > 0 OrElse _
                        arTaKur(132) > 0 OrElse _
                        arTaKur(133) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn8asi
                ' Group 8: contiguous slots 134 to 151.
                Return (arTaKur(134) > 0 OrElse _
                        arTaKur(135) > 0 OrElse _
                        arTaKur(136) > 0 OrElse _
                        arTaKur(137) > 0 OrElse _
                        arTaKur(138) > 0 OrElse _
                        arTaKur(139) > 0 OrElse _
                        arTaKur(140) > 0 OrElse _
                        arTaKur(141) > 0 OrElse _
                        arTaKur(142) > 0 OrElse _
                        arTaKur(143) > 0 OrElse _
                        arTaKur(144) > 0 OrElse _
                        arTaKur(145) > 0 OrElse _
                        arTaKur(146) > 0 OrElse _
                        arTaKur(147) > 0 OrElse _
                        arTaKur(148) > 0 OrElse _
                        arTaKur(149) > 0 OrElse _
                        arTaKur(150) > 0 OrElse _
                        arTaKur(151) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZazn9Asi
                ' Group 9: contiguous slots 154 to 171.
                Return (arTaKur(154) > 0 OrElse _
                        arTaKur(155) > 0 OrElse _
                        arTaKur(156) > 0 OrElse _
                        arTaKur(157) > 0 OrElse _
                        arTaKur(158) > 0 OrElse _
                        arTaKur(159) > 0 OrElse _
                        arTaKur(160) > 0 OrElse _
                        arTaKur(161) > 0 OrElse _
                        arTaKur(162) > 0 OrElse _
                        arTaKur(163) > 0 OrElse _
                        arTaKur(164) > 0 OrElse _
                        arTaKur(165) > 0 OrElse _
                        arTaKur(166) > 0 OrElse _
                        arTaKur(167) > 0 OrElse _
                        arTaKur(168) > 0 OrElse _
                        arTaKur(169) > 0 OrElse _
                        arTaKur(170) > 0 OrElse _
                        arTaKur(171) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznAgoa
                ' Group 10: contiguous slots 178 to 195.
                Return (arTaKur(178) > 0 OrElse _
                        arTaKur(179) > 0 OrElse _
                        arTaKur(180) > 0 OrElse _
                        arTaKur(181) > 0 OrElse _
                        arTaKur(182) > 0 OrElse _
                        arTaKur(183) > 0 OrElse _
                        arTaKur(184) > 0 OrElse _
                        arTaKur(185) > 0 OrElse _
                        arTaKur(186) > 0 OrElse _
                        arTaKur(187) > 0 OrElse _
                        arTaKur(188) > 0 OrElse _
                        arTaKur(189) > 0 OrElse _
                        arTaKur(190) > 0 OrElse _
                        arTaKur(191) > 0 OrElse _
                        arTaKur(192) > 0 OrElse _
                        arTaKur(193) > 0 OrElse _
                        arTaKur(194) > 0 OrElse _
                        arTaKur(195) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznBgoa
                ' Group 11: contiguous slots 196 to 213.
                Return (arTaKur(196) > 0 OrElse _
                        arTaKur(197) > 0 OrElse _
                        arTaKur(198) > 0 OrElse _
                        arTaKur(199) > 0 OrElse _
                        arTaKur(200) > 0 OrElse _
                        arTaKur(201) > 0 OrElse _
                        arTaKur(202) > 0 OrElse _
                        arTaKur(203) > 0 OrElse _
                        arTaKur(204) > 0 OrElse _
                        arTaKur(205) > 0 OrElse _
                        arTaKur(206) > 0 OrElse _
                        arTaKur(207) > 0 OrElse _
                        arTaKur(208) > 0 OrElse _
                        arTaKur(209) > 0 OrElse _
                        arTaKur(210) > 0 OrElse _
                        arTaKur(211) > 0 OrElse _
                        arTaKur(212) > 0 OrElse _
                        arTaKur(213) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznCgoa
                ' Group 12: contiguous slots 214 to 231.
                Return (arTaKur(214) > 0 OrElse _
                        arTaKur(215) > 0 OrElse _
                        arTaKur(216) > 0 OrElse _
                        arTaKur(217) > 0 OrElse _
                        arTaKur(218) > 0 OrElse _
                        arTaKur(219) > 0 OrElse _
                        arTaKur(220) > 0 OrElse _
                        arTaKur(221) > 0 OrElse _
                        arTaKur(222) > 0 OrElse _
                        arTaKur(223) > 0 OrElse _
                        arTaKur(224) > 0 OrElse _
                        arTaKur(225) > 0 OrElse _
                        arTaKur(226) > 0 OrElse _
                        arTaKur(227) > 0 OrElse _
                        arTaKur(228) > 0 OrElse _
                        arTaKur(229) > 0 OrElse _
                        arTaKur(230) > 0 OrElse _
                        arTaKur(231) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznDgoa
                ' Group 13: contiguous slots 232 to 249.
                Return (arTaKur(232) > 0 OrElse _
                        arTaKur(233) > 0 OrElse _
                        arTaKur(234) > 0 OrElse _
                        arTaKur(235) > 0 OrElse _
                        arTaKur(236) > 0 OrElse _
                        arTaKur(237) > 0 OrElse _
                        arTaKur(238) > 0 OrElse _
                        arTaKur(239) > 0 OrElse _
                        arTaKur(240) > 0 OrElse _
                        arTaKur(241) > 0 OrElse _
                        arTaKur(242) > 0 OrElse _
                        arTaKur(243) > 0 OrElse _
                        arTaKur(244) > 0 OrElse _
                        arTaKur(245) > 0 OrElse _
                        arTaKur(246) > 0 OrElse _
                        arTaKur(247) > 0 OrElse _
                        arTaKur(248) > 0 OrElse _
                        arTaKur(249) > 0)

            Case modKurzyDow.enIdentZaznTyp.enIdentZaznEgoa
                ' Group 14: the thirteen slots 250 to 262.
                Return (arTaKur(250) > 0 OrElse _
                        arTaKur(251) > 0 OrElse _
                        arTaKur(252) > 0 OrElse _
                        arTaKur(253) > 0 OrElse _
                        arTaKur(254) > 0 OrElse _
                        arTaKur(255) > 0 OrElse _
                        arTaKur(256) > 0 OrElse _
                        arTaKur(257) > 0 OrElse _
                        arTaKur(258) > 0 OrElse _
                        arTaKur(259) > 0 OrElse _
                        arTaKur(260) > 0 OrElse _
                        arTaKur(261) > 0 OrElse _
                        arTaKur(262) > 0)

            Case Else
                ' For an unknown group a development run halts at Stop. The function then ends
                ' without a Return, so Visual Basic yields the default False and the caller treats
                ' the group as empty.
                If boVyvojProstr Then Stop
        End Select
    End Function

End Module
