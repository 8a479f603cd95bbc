Partial Module modKurzyRutinyPlus

    'SEKCE SUBROUTIN UTVARENI SEZNAMU KOMBINACT V GRIDU frmMDIvstuKoKu

    Public Sub SubKombTypSaz(ByVal enSKTS_PRVNI_typKURZU As enSubKombTypSaz_Rezim, ByVal shTypKurzu_PRV As Short, ByVal boJenKLAS_1X2komb As Boolean,
                             ByVal boStk_KON As Boolean, ByVal boStk_SCO As Boolean, ByVal boStk_GOL As Boolean, ByVal enEXCH_01nA As enEXCH01nA_Nabidky_BLtyp,
                             Optional ByVal sh_Ind03 As Long = 0, Optional ByVal enTK0 As ENtk = CType(-1, ENtk), Optional ByVal enTK1 As ENtk = CType(-1, ENtk),
                             Optional ByVal enTK2 As ENtk = CType(-1, ENtk), Optional ByVal enTK3 As ENtk = CType(-1, ENtk), Optional ByRef stTypKur_NAHRback As String = "")

        ' ind only drives the loop that clears the test odds table. shTypKurzu_PRV_Db is handed to
        ' the stored-parameter read in the writing branch and then compared with shTypKurzu_PRV.
        ' That comparison decides whether the KombTypSaz table is rebuilt or only reloaded.
        ' loId_AutBack takes the return value of that read.
        Dim ind As Integer, loId_AutBack As Long, shTypKurzu_PRV_Db As Short
        ' shTKron_PRV is the level that every gated block below tests with "< 0", "< 1" or "< 2".
        ' It only ever holds -1, 0, 1 or 2. The value -1 passes all three tests and builds the
        ' most rows. The value 2 passes none, so only the ungated rows of each enabled section are
        ' built. The value 1 passes only the "< 2" blocks, and 0 passes the "< 1" and "< 2"
        ' blocks.
        Dim shTKron_PRV As Short

        ' This depends on the declaration order of enSubKombTypSaz_Rezim. Every mode declared at
        ' or after enSKTS_PRVNI_TypKurzu calls SubNulujArSEZN_BookKoefSniz before any combination
        ' is built. Modes declared before it leave that data as the previous call left it.
        ' Reordering the enum members silently changes which modes clear, and the same ordering is
        ' used again in the early-return test of the writing branch.
        If enSKTS_PRVNI_typKURZU >= enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzu Then
            SubNulujArSEZN_BookKoefSniz()
        End If

        ' Goal-market rows are built only when boProfi is set, whatever the caller passed. The
        ' parameter is ByVal, so this only turns off the GOL section for this call and leaves the
        ' caller's own flag unchanged.
        If Not boProfi Then boStk_GOL = False

        ' This maps the requested odds type onto the level, and the tests run in this order. Type
        ' 0 gives 0 and type 1 gives 1, even when boJenKLAS_1X2komb is True. Any other type gives
        ' 2 when boJenKLAS_1X2komb is True and stays -1 otherwise. Example: type 5 with the flag
        ' False gives -1, so every gated block runs. Type 5 with the flag True gives 2, so only
        ' the ungated rows are added.
        shTKron_PRV = -1
        If shTypKurzu_PRV = 0 Then
            shTKron_PRV = 0
        ElseIf shTypKurzu_PRV = 1 Then
            shTKron_PRV = 1
        ElseIf boJenKLAS_1X2komb Then
            shTKron_PRV = 2
        End If

        ' The -1 preset is the value the stored-parameter read starts from. It is compared with
        ' shTypKurzu_PRV only in the writing branch. The no-write mode never reads it.
        shTypKurzu_PRV_Db = -1
        ' stVystup is emptied at the start of every call in every mode. This includes calls that
        ' later take the early return, so no earlier text survives any call.
        stVystup = ""
        ' The mode and the exchange-offer type are copied into module-level fields before the test
        ' table is filled and before any row is built. Any code that reads enSKTS_PRVNItypKurzuSav
        ' or enEXCH_01nAsav while this call runs therefore sees this call's values, not the
        ' previous call's.
        enSKTS_PRVNItypKurzuSav = enSKTS_PRVNI_typKURZU
        enEXCH_01nAsav = enEXCH_01nA

        boNaplnJenFormalneSav = False
        ' boNaplnJenFormalneSav stays False unless all nine conditions hold for indices 38, 39 and
        ' 40. Each bookmaker maximum must be at most 1, and each exchange maximum must be strictly
        ' between 1 and reKoefDif. Example with reKoefDif = 3: bookmaker 0, 1, 0.5 with exchange
        ' 1.8, 2.0, 2.9 gives True. An exchange value of exactly 1 or exactly 3, or any bookmaker
        ' value such as 1.2, leaves it False. AndAlso stops at the first failing test, so later
        ' indices are not read once one fails.
        If (arKurBookmaMAXbaseKurzCiNEuje(38) <= 1) AndAlso (arKurBookmaMAXbaseKurzCiNEuje(39) <= 1) AndAlso (arKurBookmaMAXbaseKurzCiNEuje(40) <= 1) AndAlso
           (arBLaExchanMAXbaseKurzCi(38) > 1) AndAlso (arBLaExchanMAXbaseKurzCi(38) < reKoefDif) AndAlso
           (arBLaExchanMAXbaseKurzCi(39) > 1) AndAlso (arBLaExchanMAXbaseKurzCi(39) < reKoefDif) AndAlso
           (arBLaExchanMAXbaseKurzCi(40) > 1) AndAlso (arBLaExchanMAXbaseKurzCi(40) < reKoefDif) Then
            boNaplnJenFormalneSav = True
        End If

        ' In the third and fourth slots only, a zero type code is treated like the default -1, so
        ' 0 means "not given" there. enTK0 and enTK1 are not normalised and keep a zero as passed.
        ' The no-write mode saves the normalised values.
        If enTK2 = 0 Then enTK2 = CType(-1, ENtk)
        If enTK3 = 0 Then enTK3 = CType(-1, ENtk)

        'Test
        For ind = 0 To 262
            arKurTest(ind) = 0.0F
        Next
        ' The test odds are fixed constants and do not depend on any parameter. The table is
        ' rebuilt identically on every call, including calls that later return early from the
        ' writing branch. The trailing comments are the only place in this method that ties an
        ' index to a market name.
        arKurTest(03) = 1.0526F  '   +Des
        arKurTest(04) = 1.0526F  '   -Des
        arKurTest(05) = 1.0526F  ' Konec00
        arKurTest(06) = 1.0526F  ' Konec01
        arKurTest(07) = 1.0526F  ' Konec02
        arKurTest(08) = 1.0526F  ' Konec10
        arKurTest(09) = 1.0526F  ' Konec11
        arKurTest(10) = 1.0526F  ' Konec12
        arKurTest(11) = 1.0526F  ' Konec20
        arKurTest(12) = 1.0526F  ' Konec21
        arKurTest(13) = 1.0526F  ' Konec22
        arKurTest(14) = 1.0526F  ' HCast00
        arKurTest(15) = 1.0526F  ' HCast01
        arKurTest(16) = 1.0526F  ' HCast10
        arKurTest(17) = 1.0526F  ' HCast02
        arKurTest(18) = 1.0526F  ' HCast20

        ' Indices 19 to 34 all get the same 20.0. Indices 35 to 43 get the smaller values shown.
        ' The three Des…more entries at 38, 39 and 40 are the same index positions that the
        ' bookmaker/exchange test above checks in the other arrays.
        arKurTest(19) = 20.0F    ' HGolsOstatniCelkem0_1
        arKurTest(20) = 20.0F    ' HGolsOstatniCelkem1_2
        arKurTest(21) = 20.0F    ' HGolsOstatniCelkem2_3
        arKurTest(22) = 20.0F    ' HGolsSudyCelkem0_1
        arKurTest(23) = 20.0F    ' HGolsSudyCelkem1_2
        arKurTest(24) = 20.0F    ' HGolsSudyCelkem2_3
        arKurTest(25) = 20.0F    ' HGolsSudyDomaci0_1
        arKurTest(26) = 20.0F    ' HGolsSudyDomaci1_2
        arKurTest(27) = 20.0F    ' HGolsSudyVenku0_1
        arKurTest(28) = 20.0F    ' HGolsDomPosl0_1
        arKurTest(29) = 20.0F    ' HGolsDomPosl1_2
        arKurTest(30) = 20.0F    ' HGolsDomNespusVenkuStrale0_1
        arKurTest(31) = 20.0F    ' HGolsDomNespusVenkuStrale1_2
        arKurTest(32) = 20.0F    ' HGolsHoDoVeSti0_1
        arKurTest(33) = 20.0F    ' HGolsHoDoVeSti1_2
        arKurTest(34) = 20.0F    ' HGolsDomDoVeSti0_1
        arKurTest(35) = 5.0F     ' CELKEM1...X...2
        arKurTest(36) = 2.0F     ' SUDY1...X...2
        arKurTest(37) = 2.0F     ' VEVA1...X...2
        arKurTest(38) = 3.0F     ' Des0_2more
        arKurTest(39) = 3.0F     ' Des1_2more
        arKurTest(40) = 3.0F     ' Des2_3more
        arKurTest(41) = 1.5F     ' KonC0
        arKurTest(42) = 1.5F     ' KonC1
        arKurTest(43) = 1.5F     ' KonC2

        ' Each labelled group at 118 to 121, 126 to 129 and 134 to 137 has the shape a, b, b, a.
        ' The outer two values match and the inner two match, for example 3.0, 1.5, 1.5, 3.0 at
        ' 118 to 121, and 10.0, 1.1111, 1.1111, 10.0 at 134 to 137.
        arKurTest(118) = 3.0F    ' Des_SC0_0
        arKurTest(119) = 1.5F    ' Des_SC1_0
        arKurTest(120) = 1.5F    ' Des_SC0_1
        arKurTest(121) = 3.0F    ' Des_SC1_1
        arKurTest(126) = 5.0F    ' Des_SC0_0N
        arKurTest(127) = 1.25F   ' Des_SC1_0N
        arKurTest(128) = 1.25F   ' Des_SC0_1N
        arKurTest(129) = 5.0F    ' Des_SC1_1N
        arKurTest(134) = 10.0F   ' Des_SC0_0k0N
        arKurTest(135) = 1.1111F ' Des_SC1_0k0N
        arKurTest(136) = 1.1111F ' Des_SC0_1k0N
        arKurTest(137) = 10.0F   ' Des_SC1_1k0N

        arKurTest(116) = 2.0F    ' Sco0_1
        arKurTest(117) = 2.0F    ' Sco1_0
        ' The unlabelled entries from 122 to 153 fill the gaps between the labelled groups in
        ' blocks of four with the same a, b, b, a shape, for example 9.0, 1.125, 1.125, 9.0 at 130
        ' to 133 and 298.0, 1.0034, 1.0034, 298.0 at 150 to 153. Indices 116 and 117 are the two
        ' single Sco entries, both 2.0.
        arKurTest(122) = 4.3333F
        arKurTest(123) = 1.3F
        arKurTest(124) = 1.3F
        arKurTest(125) = 4.3333F
        arKurTest(130) = 9.0F
        arKurTest(131) = 1.125F
        arKurTest(132) = 1.125F
        arKurTest(133) = 9.0F
        arKurTest(138) = 28.0F
        arKurTest(139) = 1.037F
        arKurTest(140) = 1.037F
        arKurTest(141) = 28.0F
        arKurTest(142) = 49.3333F
        arKurTest(143) = 1.0207F
        arKurTest(144) = 1.0207F
        arKurTest(145) = 49.3333F
        arKurTest(146) = 99.0F
        arKurTest(147) = 1.0102F
        arKurTest(148) = 1.0102F
        arKurTest(149) = 99.0F
        arKurTest(150) = 298.0F
        arKurTest(151) = 1.0034F
        arKurTest(152) = 1.0034F
        arKurTest(153) = 298.0F

        ' Each index from 154 to 177 is the mean of two entries set above. The second operand is
        ' always the index 36 lower. The first operand is 38 lower for 154 and 155, and 40 lower
        ' from 156 on. Worked: 154 = 0.5 × (2.0 + 3.0) = 2.5; 158 = 0.5 × (3.0 + 4.3333) ≈ 3.6667;
        ' 177 = 0.5 × (10.0 + 28.0) = 19.0. Every operand lies between 116 and 141, so these lines
        ' must stay after those assignments. Moved earlier, they would average the zeros left by
        ' the clearing loop.
        arKurTest(154) = 0.5F * (arKurTest(116) + arKurTest(118))
        arKurTest(155) = 0.5F * (arKurTest(117) + arKurTest(119))
        arKurTest(156) = 0.5F * (arKurTest(116) + arKurTest(120))
        arKurTest(157) = 0.5F * (arKurTest(117) + arKurTest(121))
        arKurTest(158) = 0.5F * (arKurTest(118) + arKurTest(122))
        arKurTest(159) = 0.5F * (arKurTest(119) + arKurTest(123))
        arKurTest(160) = 0.5F * (arKurTest(120) + arKurTest(124))
        arKurTest(161) = 0.5F * (arKurTest(121) + arKurTest(125))
        arKurTest(162) = 0.5F * (arKurTest(122) + arKurTest(126))
        arKurTest(163) = 0.5F * (arKurTest(123) + arKurTest(127))
        arKurTest(164) = 0.5F * (arKurTest(124) + arKurTest(128))
        arKurTest(165) = 0.5F * (arKurTest(125) + arKurTest(129))
        arKurTest(166) = 0.5F * (arKurTest(126) + arKurTest(130))
        arKurTest(167) = 0.5F * (arKurTest(127) + arKurTest(131))
        arKurTest(168) = 0.5F * (arKurTest(128) + arKurTest(132))
        arKurTest(169) = 0.5F * (arKurTest(129) + arKurTest(133))
        arKurTest(170) = 0.5F * (arKurTest(130) + arKurTest(134))
        arKurTest(171) = 0.5F * (arKurTest(131) + arKurTest(135))
        arKurTest(172) = 0.5F * (arKurTest(132) + arKurTest(136))
        arKurTest(173) = 0.5F * (arKurTest(133) + arKurTest(137))
        arKurTest(174) = 0.5F * (arKurTest(134) + arKurTest(138))
        arKurTest(175) = 0.5F * (arKurTest(135) + arKurTest(139))
        arKurTest(176) = 0.5F * (arKurTest(136) + arKurTest(140))
        arKurTest(177) = 0.5F * (arKurTest(137) + arKurTest(141))

        ' Indices 44 to 79 form six groups of six, written out of index order. The groups come in
        ' mirrored pairs. Indices 50 to 55 repeat the values of 44 to 49 with positions swapped:
        ' 44 and 55 are 1.5, 46 and 52 are 7.5, 49 and 50 are 5.0, 45 and 53 are 1.25, 47 and 51
        ' are 3.0, and 48 and 54 are 1.1538. Changing one side of a pair without the other breaks
        ' that mirror in the test data.
        arKurTest(50) = 5.0F
        arKurTest(52) = 7.5F
        arKurTest(55) = 1.5F
        arKurTest(51) = 3.0F
        arKurTest(53) = 1.25F
        arKurTest(54) = 1.1538F

        arKurTest(44) = 1.5F
        arKurTest(46) = 7.5F
        arKurTest(49) = 5.0F
        arKurTest(45) = 1.25F
        arKurTest(47) = 3.0F
        arKurTest(48) = 1.1538F

        ' The groups at 56 to 61 and 62 to 67 mirror each other the same way. Indices 56 and 67
        ' are 10.0, 58 and 64 are 10.0, 61 and 62 are 1.25, and 57 and 65 are 5.0. The remaining
        ' four entries, 59, 60, 63 and 66, are all 1.1111.
        arKurTest(56) = 10.0F
        arKurTest(58) = 10.0F
        arKurTest(61) = 1.25F
        arKurTest(57) = 5.0F
        arKurTest(59) = 1.1111F
        arKurTest(60) = 1.1111F

        arKurTest(62) = 1.25F
        arKurTest(64) = 10.0F
        arKurTest(67) = 10.0F
        arKurTest(63) = 1.1111F
        arKurTest(65) = 5.0F
        arKurTest(66) = 1.1111F

        ' The third mirrored pair is 68 to 73 against 74 to 79. Indices 68 and 79 are 30.0, 70 and
        ' 76 are 15.0, 73 and 74 are 1.1111, 69 and 77 are 10.0, 71 and 75 are 1.0345, and 72 and
        ' 78 are 1.0714.
        arKurTest(68) = 30.0F
        arKurTest(70) = 15.0F
        arKurTest(73) = 1.1111F
        arKurTest(69) = 10.0F
        arKurTest(71) = 1.0345F
        arKurTest(72) = 1.0714F
        arKurTest(74) = 1.1111F
        arKurTest(76) = 15.0F
        arKurTest(79) = 30.0F
        arKurTest(75) = 1.0345F
        arKurTest(77) = 10.0F
        arKurTest(78) = 1.0714F

        ' Indices 178 to 253 follow a stride of ten. Indices 183, 193 … 253 are all 10.0, and 185,
        ' 195 … 245 are all 1.111. The column 178, 188 … 248 falls through 10.0, 5.0, 3.333, 2.5,
        ' 2.0, 1.667 and 1.429 to 1.25. The column 184, 194 … 244 rises from 1.25 through the same
        ' values back to 5.0. The run 216 to 221 is symmetric around its centre: 2.118, 1.895,
        ' 2.0, 2.0, 1.895, 2.118.
        arKurTest(178) = 10.0F
        arKurTest(179) = 1.111F
        arKurTest(180) = 9.47F
        arKurTest(181) = 1.118F
        arKurTest(182) = 10.0F
        arKurTest(183) = 10.0F
        arKurTest(184) = 1.25F
        arKurTest(185) = 1.111F
        arKurTest(186) = 6.427F
        arKurTest(187) = 1.184F
        arKurTest(188) = 5.0F
        arKurTest(189) = 1.25F
        arKurTest(190) = 4.737F
        arKurTest(191) = 1.268F
        arKurTest(192) = 5.0F
        arKurTest(193) = 10.0F
        arKurTest(194) = 1.429F
        arKurTest(195) = 1.111F
        arKurTest(196) = 3.83F
        arKurTest(197) = 1.353F
        arKurTest(198) = 3.333F
        arKurTest(199) = 1.429F
        arKurTest(200) = 3.158F
        arKurTest(201) = 1.463F
        arKurTest(202) = 3.333F
        arKurTest(203) = 10.0F
        arKurTest(204) = 1.667F
        arKurTest(205) = 1.111F
        arKurTest(206) = 2.727F
        arKurTest(207) = 1.579F
        arKurTest(208) = 2.5F
        arKurTest(209) = 1.667F
        arKurTest(210) = 2.369F
        arKurTest(211) = 1.371F
        arKurTest(212) = 2.5F
        arKurTest(213) = 10.0F
        arKurTest(214) = 2.0F
        arKurTest(215) = 1.111F
        arKurTest(216) = 2.118F
        arKurTest(217) = 1.895F
        arKurTest(218) = 2.0F
        arKurTest(219) = 2.0F
        arKurTest(220) = 1.895F
        arKurTest(221) = 2.118F
        arKurTest(222) = 2.0F
        arKurTest(223) = 10.0F
        arKurTest(224) = 2.5F
        arKurTest(225) = 1.111F
        arKurTest(226) = 1.731F
        arKurTest(227) = 2.369F
        arKurTest(228) = 1.667F
        arKurTest(229) = 2.5F
        arKurTest(230) = 1.579F
        arKurTest(231) = 2.727F
        arKurTest(232) = 1.667F
        arKurTest(233) = 10.0F
        arKurTest(234) = 3.333F
        arKurTest(235) = 1.111F
        arKurTest(236) = 1.463F
        arKurTest(237) = 3.158F
        arKurTest(238) = 1.429F
        arKurTest(239) = 3.333F
        arKurTest(240) = 1.353F
        arKurTest(241) = 3.83F
        arKurTest(242) = 1.429F
        arKurTest(243) = 10.0F
        arKurTest(244) = 5.0F
        arKurTest(245) = 1.111F
        arKurTest(246) = 1.25F
        arKurTest(247) = 5.0F
        arKurTest(248) = 1.25F
        arKurTest(249) = 10.0F
        arKurTest(250) = 10.0F
        arKurTest(251) = 1.111F
        arKurTest(252) = 1.111F
        arKurTest(253) = 10.0F
        ' Indices 254 to 262 close the table, with 260 to 262 all 5.0. Index 262 is also the upper
        ' bound of the clearing loop. Any entry added beyond it needs both that loop bound and the
        ' array's size raised, otherwise it keeps a stale value or throws.
        arKurTest(254) = 1.111F
        arKurTest(255) = 20.0F
        arKurTest(256) = 20.0F
        arKurTest(257) = 1.053F
        arKurTest(258) = 1.053F
        arKurTest(259) = 20.0F
        arKurTest(260) = 5.0F
        arKurTest(261) = 5.0F
        arKurTest(262) = 5.0F

        ' In the no-write mode the database is never touched. shTypKurzuPRVsav becomes -1 instead
        ' of the requested type. The ByRef string's incoming value is copied into stTypKur_NAHRsav
        ' here. At the end of the method the caller's variable is overwritten from that field. The
        ' caller therefore gets back whatever the field holds after all rows are built, which is
        ' its own input if nothing changes it.
        If enSKTS_PRVNI_typKURZU = enSubKombTypSaz_Rezim.enSKTS_BEZzapisuJenKomb Then
            shTypKurzuPRVsav = -1
            sh_Ind03sav = sh_Ind03
            stTypKur_NAHRsav = stTypKur_NAHRback

            ' The four saved type codes are the values after the zero-to-minus-one mapping of the
            ' third and fourth slots. A caller that passed 0 there is therefore stored as -1,
            ' while a 0 in enTK0 or enTK1 is stored as 0.
            enTK0sav = enTK0
            enTK1sav = enTK1
            enTK2sav = enTK2
            enTK3sav = enTK3

        Else

            ' The writing branch reads the stored parameter before anything is deleted.
            ' shTypKurzu_PRV_Db goes into that read, and its value afterwards decides between the
            ' reload shortcut and a full rebuild.
            loId_AutBack = FceCtiParamVer_shTypKurzuPRV_IdAutBack(shTypKurzu_PRV_Db)

            ' The connection string is assigned before the adapter's first use in this call. Fill,
            ' DeleteQuery_ALL and InsertQueryZX therefore all run against the database that
            ' stConnectionString_ZalteVikSQLiAktualni names at this moment, not whatever the
            ' adapter held before.
            frmMDIvstuKoKu.KombTypSazTableAdapter.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni

            ' This is the shortcut. When the stored type equals the requested one and the mode is
            ' declared before enSKTS_PRVNI_TypKurzu, the dataset is only refilled from the table
            ' and the method returns. The return comes after the test odds were rewritten and the
            ' module fields saved. It comes before the combination lists and work tables are
            ' reset, so those keep the previous run's contents. The final copy back into
            ' stTypKur_NAHRback is also skipped.
            If (shTypKurzu_PRV_Db = shTypKurzu_PRV) And (enSKTS_PRVNI_typKURZU < enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzu) Then  'u enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzu uz dataset byl nulovan
                frmMDIvstuKoKu.KombTypSazTableAdapter.Fill(frmMDIvstuKoKu.ZalteVikSQLiDataSet.KombTypSaz)
                Return
            End If

            ' In every writing mode except enSKTS_PRVNI_TypKurzuVcetZapSureBets, every row of
            ' KombTypSaz is deleted. The dataset is then refilled so that it matches the now empty
            ' table. In that one mode both the stored rows and the dataset stay as they were.
            If enSKTS_PRVNI_typKURZU <> enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetZapSureBets Then
                'vymaz uplne cele DB dataset
                frmMDIvstuKoKu.KombTypSazTableAdapter.DeleteQuery_ALL()
                frmMDIvstuKoKu.KombTypSazTableAdapter.Fill(frmMDIvstuKoKu.ZalteVikSQLiDataSet.KombTypSaz)
            End If

            ' The requested type is recorded as the stored one in the same modes that deleted the
            ' table, and only after the delete. The next call with the same type and an early mode
            ' then takes the reload shortcut. The VcetZapSureBets mode changes neither the table
            ' nor the stored type.
            If enSKTS_PRVNI_typKURZU <> enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetZapSureBets Then
                FcePrepisParamVer_shTypKurzuPRV(shTypKurzu_PRV, 1L)
            End If
            ' Unlike the no-write mode, which stores -1, this branch keeps the requested type here
            ' even when the delete and record steps were skipped.
            shTypKurzuPRVsav = shTypKurzu_PRV 'potrebne proto, aby uz se na konci neprovadel, a predevsim se nevracelo shTypKurzu_PRV, ktere se zacalo provadet

        End If

        ' Every building run starts from fresh state. All four combination lists restart as a
        ' single "|", and both work tables are recreated, so nothing from the last call mixes in.
        ' The first InitSR argument is 6 here and 2 below. That matches the columns read later: 0
        ' to 3 hold type codes, 4 is passed first to InsertQueryZX, and 5 is the sort key of
        ' wcTabPomSuBe. wcTabPomVaBe is sorted on its column 0.
        stSeznKombOrigSuBe = "|"
        stSeznKombBaseSuBe = "|"
        wcTabPomSuBe = New wc_PoleSR
        wcTabPomSuBe.InitSR(6, 50, 10)
        stSeznKombOrigVaBe = "|"
        stSeznKombBaseVaBe = "|"
        wcTabPomVaBe = New wc_PoleSR
        wcTabPomVaBe.InitSR(2, 50, 10)


        ' These are the score rows. Each SubRadSuBe call pairs a code with its N counterpart, from
        ' enSco0k0/enSco0k0N to enSco2k2/enSco2k2N. The nine pairs are built on every run with
        ' boStk_SCO set, at any level. Only these calls and the ones below run between the reset
        ' and the final reads. Every row the final loop reads therefore comes from this sequence
        ' of calls.
        If boStk_SCO Then          ' podprogram SubRadSuBe je pozadu za SubRadVaBe/SubRadVaBe2"SIMULACNIMI SUDYMI"

            ' 4 "SIMULACNI SUDE" pro SCO0_1 a SCO1_0 a goc.NespustVenkuStrale0_1
            SubRadSuBe("", ENtk.enSco0k0, ENtk.enSco0k0N)
            SubRadSuBe("", ENtk.enSco0k1, ENtk.enSco0k1N)
            SubRadSuBe("", ENtk.enSco0k2, ENtk.enSco0k2N)
            SubRadSuBe("", ENtk.enSco1k0, ENtk.enSco1k0N)
            SubRadSuBe("", ENtk.enSco1k1, ENtk.enSco1k1N)
            SubRadSuBe("", ENtk.enSco1k2, ENtk.enSco1k2N)
            SubRadSuBe("", ENtk.enSco2k0, ENtk.enSco2k0N)
            SubRadSuBe("", ENtk.enSco2k1, ENtk.enSco2k1N)
            SubRadSuBe("", ENtk.enSco2k2, ENtk.enSco2k2N)

            ' Because the test is "< 1", the seven extra pairs with a 3 in the code are built for
            ' odds type 0 and for the -1 level. They are skipped for type 1 and whenever
            ' boJenKLAS_1X2komb raised the level to 2.
            If shTKron_PRV < 1 Then
                ' "SIMULACNI SUDE" pro SCO_1_3_3_1
                SubRadSuBe("", ENtk.enSco1k3, ENtk.enSco1k3N)
                SubRadSuBe("", ENtk.enSco3k1, ENtk.enSco3k1N)
                ' "SIMULACNI SUDE" pro SCO_0_3_3_0
                SubRadSuBe("", ENtk.enSco0k3, ENtk.enSco0k3N)
                SubRadSuBe("", ENtk.enSco3k0, ENtk.enSco3k0N)
                ' "SIMULACNI SUDE" pro SCO_2_3_3_2
                SubRadSuBe("", ENtk.enSco2k3, ENtk.enSco2k3N)
                SubRadSuBe("", ENtk.enSco3k2, ENtk.enSco3k2N)
                ' "SIMULACNI SUDE" pro SCO_3_3
                SubRadSuBe("", ENtk.enSco3k3, ENtk.enSco3k3N)
            End If

        End If

        ' These are the result-market rows. The first five SubRadSuBe rows and the four dvojkomb
        ' entries run at every level whenever boStk_KON is set. SubRadVaBe receives only a signed
        ' number and one code, never a row identifier. Each group of SubRadVaBe calls is therefore
        ' tied to a row only by its position directly below that SubRadSuBe call, and must move
        ' with it.
        If boStk_KON Then

            'KON P1, P2 a komplmet
            SubRadSuBe("", ENtk.enKonP1, ENtk.enKonP2)
            'KON0, KON1, KON2 a komplmet
            SubRadSuBe("", ENtk.enKon1, ENtk.enKon0, ENtk.enKon2)

            'dvojkomb.................................................................................
            SubRadVaBe(2, ENtk.enKonH101)
            ' Across the whole method, a three-code SubRadSuBe row is followed only by ±2 entries.
            ' ±3 entries appear only after four-code rows, and two-code rows are never followed by
            ' SubRadVaBe calls. Here the ungated enKon1, enKon0, enKon2 row takes four ±2 entries:
            ' +2 enKonH101, -2 enKonH012, -2 enKonH00_2 and +2 enKonH00_1.
            SubRadVaBe(-2, ENtk.enKonH012)
            SubRadVaBe(-2, ENtk.enKonH00_2)
            SubRadVaBe(2, ENtk.enKonH00_1)

            'REC: "1_1+2_dNETrefund"
            SubRadSuBe("", ENtk.enKon1, ENtk.enKon02)
            'REC: "1_2+2_dNETrefund"
            SubRadSuBe("", ENtk.enKon12, ENtk.enKon0)
            'REC: "1_0+0_2"
            SubRadSuBe("", ENtk.enKon10, ENtk.enKon2)

            ' The two-code rows are split by level through the letter form of their first or last
            ' code. Rows with enKonHc0_1 or enKonH0c_2 need level below 1. Rows with the b and a
            ' forms only need level below 2, so odds type 1 still gets them.
            If (shTKron_PRV < 1) Then
                'REC: "1_1+2_dNETheClose"
                SubRadSuBe("", ENtk.enKonHc0_1, ENtk.enKonH3002)
                'REC: "1_2+2_dNETheClose"
                SubRadSuBe("", ENtk.enKonH0310, ENtk.enKonH0c_2)
            End If

            If (shTKron_PRV < 2) Then
                'REC: "1_1+2_dNETheClose"
                SubRadSuBe("", ENtk.enKonHb0_1, ENtk.enKonH2002)
                'REC: "1_2+2_dNETheClose"
                SubRadSuBe("", ENtk.enKonH0210, ENtk.enKonH0b_2)
                'REC: "NespustVenkuStrale1_1"
                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKonH1002)
                SubRadSuBe("", ENtk.enKonH0110, ENtk.enKonH0a_2)
                ' These two rows reuse enKonHa0_1 and enKonH0a_2 from the pair just above. Here
                ' they are paired with plain enKon2 and enKon1 instead of enKonH1002 and
                ' enKonH0110, so each a-form code appears in two different two-code rows.
                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKon2)
                SubRadSuBe("", ENtk.enKon1, ENtk.enKonH0a_2)
            End If

            'TRItiskomb.............................................................................

            If (shTKron_PRV < 0) Then
                ' This block runs at level -1 only. Each three-code row is followed by a +2 entry
                ' one step up its own chain and two -2 entries: one step down, and the row's own
                ' _2 code. Worked for the enKonH501 row: +2 enKonH601, -2 enKonH402, -2
                ' enKonH50_2. At the top of the chain, the enKonH601 row takes enKonH6010 in the
                ' +2 slot.
                SubRadSuBe("", ENtk.enKonH601, ENtk.enKonH600, ENtk.enKonH602)
                SubRadVaBe(2, ENtk.enKonH6010)
                SubRadVaBe(-2, ENtk.enKonH502)
                SubRadVaBe(-2, ENtk.enKonH60_2)

                ' This is the mirror of the row above, with the digit pairs swapped. In the
                ' mirrored chain the steps run the other way. Worked for the enKonH061 row: +2
                ' enKonH051, -2 enKonH0602, -2 enKonH06_2. The enKonH051 row further down likewise
                ' takes +2 enKonH041 and -2 enKonH062.
                SubRadSuBe("", ENtk.enKonH061, ENtk.enKonH060, ENtk.enKonH062)
                SubRadVaBe(2, ENtk.enKonH051)
                SubRadVaBe(-2, ENtk.enKonH0602)
                SubRadVaBe(-2, ENtk.enKonH06_2)

                'REC: "3_1+2_3"
                SubRadSuBe("", ENtk.enKonH501, ENtk.enKonH500, ENtk.enKonH502)
                SubRadVaBe(2, ENtk.enKonH601)
                SubRadVaBe(-2, ENtk.enKonH402)
                SubRadVaBe(-2, ENtk.enKonH50_2)

                'REC: "3_2+2_3"
                SubRadSuBe("", ENtk.enKonH051, ENtk.enKonH050, ENtk.enKonH052)
                SubRadVaBe(2, ENtk.enKonH041)
                SubRadVaBe(-2, ENtk.enKonH062)
                SubRadVaBe(-2, ENtk.enKonH05_2)

                'REC: "2_1+1_3"
                SubRadSuBe("", ENtk.enKonH401, ENtk.enKonH400, ENtk.enKonH402)
                SubRadVaBe(2, ENtk.enKonH501)
                SubRadVaBe(-2, ENtk.enKonH302)
                SubRadVaBe(-2, ENtk.enKonH40_2)

                'REC: "2_2+1_3"
                SubRadSuBe("", ENtk.enKonH041, ENtk.enKonH040, ENtk.enKonH042)
                SubRadVaBe(2, ENtk.enKonH031)
                SubRadVaBe(-2, ENtk.enKonH052)
                SubRadVaBe(-2, ENtk.enKonH04_2)

                'REC: "2_0+1_3"
                SubRadSuBe("", ENtk.enKonH301, ENtk.enKonH300, ENtk.enKonH302)
                ' Continuing the chain, the code that is the +2 entry of one row opens a row
                ' higher up. Here enKonH401 is +2 in the enKonH301 row and opens the enKonH401 row
                ' above. Adding or removing a rung of the chain means adjusting both neighbouring
                ' rows so their entries still point at rows that exist.
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(-2, ENtk.enKonH30_2)

                'REC: "2_2+0_3"
                SubRadSuBe("", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)
            End If

            ' These rows use a "< 2" test, so they are built for types 0 and 1 and at the -1
            ' level, but not at level 2. They carry the chain down to enKonH101 and enKonH011. At
            ' that end, plain enKon2 is the -2 entry of the enKonH101 row, and plain enKon1 is the
            ' +2 entry of the enKonH011 row.
            If (shTKron_PRV < 2) Then
                'REC: "2_1+0_2"
                SubRadSuBe("", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                'REC: "2_2+1_1"
                SubRadSuBe("", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                'REC: "1_2+2_1"
                SubRadSuBe("", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                'REC: "NESAZ_1_2+1_2_2"
                SubRadSuBe("", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
            End If

            ' This block runs at level -1 only. The rows here have the c form at one end. When the
            ' opening code becomes enKonHc0_1, the last entry switches from -2 enKonH30_2 to +2
            ' enKonH30_1. When the closing code becomes enKonH0c_2, the row keeps its -2
            ' enKonH03_2 entry.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonHc0_1, ENtk.enKonH300, ENtk.enKonH302)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)

                SubRadSuBe("", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH0c_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)
            End If

            ' The same construction with the b and a forms, built below level 2. The rows opening
            ' with enKonHa0_1 or enKonH0a_1 take a +2 _1 entry in the last slot. Rows closing with
            ' enKonHa0_2 or the b form keep the -2 _2 entry instead.
            If (shTKron_PRV < 2) Then
                SubRadSuBe("", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH0b_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)

                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("", ENtk.enKon1, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)

                SubRadSuBe("", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)

                ' This row ends in plain enKon02 instead of enKonH012. Compared with the row
                ' above, it carries both -2 enKonH01_2 and +2 enKonH01_1, where the enKonH012 row
                ' takes only the +2 _1 entry after its two chain neighbours.
                SubRadSuBe("", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                ' Opening the row with enKon10 instead of enKonH101 leaves the follow-up entries
                ' unchanged. The two rows carry the identical list +2 enKonH201, -2 enKon2, -2
                ' enKonH10_2.
                SubRadSuBe("", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
            End If

            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
            End If

            ' This block runs at level -1 only. In these rows both ends are replaced, b or c at
            ' the front and c or b at the back. Each row therefore carries four entries, ending
            ' with both the -2 _2 code and the +2 _1 code of its chain. Example: enKonHb0_1 …
            ' enKonHc0_2 takes -2 enKonH20_2 and +2 enKonH20_1.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH0b_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
            End If

            ' Both ends are replaced by a and b forms here, and these rows are built below level
            ' 2. As in the c/b block above, each row ends with both its -2 _2 entry and its +2 _1
            ' entry, four entries in all.
            If (shTKron_PRV < 2) Then
                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
            End If

            ' These are the first four-code rows, at level -1 only. The follow-up entries use two
            ' magnitudes. Worked for enKonH201, enKonH200, enKonH300, enKonH302: +2 enKonH301, -2
            ' enKonH202, +3 enKonH401, -3 enKonH102, -3 enKonH20_2, +3 enKonH30_1. The mirrored
            ' row below swaps every digit pair and keeps the same signs.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonH302)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)
            End If

            ' These four-code rows are built below level 1, so for type 0 and at the -1 level.
            ' Rows opening with enKon10 and with enKonH101 again take the identical six entries.
            ' The only difference between those two rows is the first code passed to SubRadSuBe.
            If (shTKron_PRV < 1) Then
                SubRadSuBe("", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                ' The enKon02-ending variant carries one extra entry, -2 enKonH01_2, compared with
                ' the enKonH012 row above. It keeps that row's -3 enKonH02_2 and +3 enKonH01_1, so
                ' the row grows to seven entries.
                SubRadSuBe("", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)
            End If

            ' This block runs at level -1 only. These are four-code rows with a c form at one end.
            ' They combine the extra -2 entries of the replaced end with the six ±2/±3 entries of
            ' the plain four-code row, giving eight entries per row.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)
            End If

            ' These four-code rows use the a and b forms and are built below level 1. A replaced
            ' front code adds a +2 _1 entry before the final +3, and a replaced back code adds a
            ' -2 _2 entry. Example: enKonH0b_1, enKonH010, enKon0, enKon2 takes +2 enKonH01_1
            ' before +3 enKonH00_1.
            If (shTKron_PRV < 1) Then
                SubRadSuBe("", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)
            End If

            ' This block runs at level -1 only. These four-code rows mix b or c at the front with
            ' the plain chain codes. Each takes the six ±2/±3 entries of its plain counterpart
            ' plus one extra _1 or _2 entry for the replaced end.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonH302)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH0b_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)
            End If

            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)
            End If

            ' These rows replace both ends with a and b forms and are built below level 1. They
            ' are the longest in this part, with eight entries each. Both extra end entries sit
            ' before the closing +3 entry.
            If (shTKron_PRV < 1) Then
                SubRadSuBe("", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)
            End If

            ' This block runs at level -1 only and is the last four-code row of the untagged part.
            ' It replaces both ends, with enKonHa0_1 in front and enKonHc0_2 at the back, and
            ' carries eight entries.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)
            End If

            ' DBK
            If (shTKron_PRV < 0) Then
                ' From here on, SubRadSuBe gets "2" as its first argument instead of an empty
                ' string. The four-code rows further down get "23". The tag is passed as written
                ' and nothing in this method reads it back. These rows open with a _1 code or
                ' close with a _2 code. They take the entries of the matching plain row minus that
                ' row's own _2 entry. For example, enKonH30_1, enKonH300, enKonH302 takes +2
                ' enKonH401 and -2 enKonH202 only.
                SubRadSuBe("2", ENtk.enKonH30_1, ENtk.enKonH300, ENtk.enKonH302)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)

                SubRadSuBe("2", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH03_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
            End If

            ' These tagged three-code rows are built below level 2. They pair each _1 or _2 end
            ' code with the plain chain codes down to enKon1, enKon0 and enKon2. Every row keeps
            ' just its two chain neighbours, +2 and -2.
            If (shTKron_PRV < 2) Then
                SubRadSuBe("2", ENtk.enKonH20_1, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)

                SubRadSuBe("2", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
            End If

            ' This block runs at level -1 only. It adds the tagged rows for the 3-digit chain that
            ' the "< 2" block above leaves out: enKonH03_1 with enKonH030, enKonH032, and
            ' enKonH301 with enKonH300, enKonH30_2.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("2", ENtk.enKonH03_1, ENtk.enKonH030, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)

                SubRadSuBe("2", ENtk.enKonH301, ENtk.enKonH300, ENtk.enKonH30_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
            End If

            ' This block runs at level -1 only. These tagged rows use the u and t forms at one
            ' end. The t rows also carry the _1 or _2 entry of their chain, the u rows only the
            ' two neighbours.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("2", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)

                SubRadSuBe("2", ENtk.enKonH301, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)

                SubRadSuBe("2", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
            End If

            ' These tagged rows with the s, r, q and p forms are built below level 2. Where a row
            ' ends in plain enKon02 or opens with plain enKon10, it carries the same or one more
            ' entry than its H-coded twin. For example, enKonH0q_1, enKonH010, enKon02 adds -2
            ' enKonH01_2.
            If (shTKron_PRV < 2) Then
                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonH201, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
            End If

            ' This block runs at level -1 only. These tagged rows use the t and u forms at the
            ' front or back of the 2- and 3-digit chains. The u rows again add the +2 _1 or -2 _2
            ' entry of their chain.
            If (shTKron_PRV < 0) Then
                SubRadSuBe("2", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)

                SubRadSuBe("2", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonHu0_1, ENtk.enKonH300, ENtk.enKonH302)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)

                SubRadSuBe("2", ENtk.enKonH031, ENtk.enKonH030, ENtk.enKonH0u_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)
            End If

            ' These tagged rows, built below level 2, pair a _1 or _2 code at one end with a
            ' lettered code at the other. Each row gets the two chain neighbours plus one extra _1
            ' or _2 entry.
            If (shTKron_PRV < 2) Then
                SubRadSuBe("2", ENtk.enKonH20_1, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)

                SubRadSuBe("2", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)

                ' This row carries five entries instead of three or four. After the chain entries
                ' +2 enKonH101, -2 enKonH012 and -2 enKonH00_2, it adds +2 enKon1 and -2 enKon2.
                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH0b_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)

                SubRadSuBe("2", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "3_3+0_3"
                SubRadSuBe("2", ENtk.enKonH03_1, ENtk.enKonH030, ENtk.enKonH0c_2)
                ' This block runs at level -1 only, with the c form at one end and a _1 or _2 code
                ' at the other. Each row takes its two neighbours plus the matching -2 _2 or +2 _1
                ' entry.
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)

                SubRadSuBe("2", ENtk.enKonHc0_1, ENtk.enKonH300, ENtk.enKonH30_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "3_3+3_3"
                SubRadSuBe("2", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH0c_2)
                ' This block runs at level -1 only. Here both ends are lettered: u with c for the
                ' 3-digit chain, t with b for the 2-digit chain. The t/b rows carry four entries
                ' and the u/c rows three.
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)

                SubRadSuBe("2", ENtk.enKonHc0_1, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)
                'REC: "3_3+2_3"
                SubRadSuBe("2", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH0b_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)
            End If

            If (shTKron_PRV < 2) Then
                'REC: "3_3+2_3"
                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH0b_2)
                ' These rows pair s, r, q or p forms at one end with a or b forms at the other,
                ' and are built below level 2. Each takes two to four entries depending on which
                ' ends carry a lettered code.
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)

                SubRadSuBe("2", ENtk.enKonHb0_1, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "2_2+3_3"
                SubRadSuBe("2", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonHc0_2)
                ' This block runs at level -1 only. It pairs s or t forms with the c form across
                ' the 2-digit chain. The s/c rows carry four entries; the t/c rows three.
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)

                SubRadSuBe("2", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)
            End If

            If (shTKron_PRV < 1) Then
                'REC: "2_2+2_2_2"
                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH012)
                ' These tagged four-code rows are built below level 1. Their entries follow the
                ' untagged four-code pattern, with +2/-2 for the near neighbours and +3/-3 for the
                ' next ones. A _1 or _2 end code removes that end's own entry from the list.
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKon02)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKon10, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                ' Within this block, the s, r, q and p forms replace one end of the four-code
                ' rows. The rows otherwise repeat the pattern of the plain rows above, with one
                ' extra _1 or _2 entry where a lettered code is used.
                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonH101, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKon1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH011, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH021, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                ' In these rows the extra entry at one end is dropped. Compared with their twins
                ' above, they carry six or seven entries, not seven or eight.
                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "2_2+1_0_2".................................................................
                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHc0_2)
                ' This block runs at level -1 only. These are four-code tagged rows with a c form
                ' at one end and a _1 or _2 code at the other, six entries each.
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)
            End If

            If (shTKron_PRV < 1) Then
                ' These four-code tagged rows are built below level 1. They pair s, r, q or p
                ' forms with a or b forms, with seven or eight entries each. The longest end with
                ' both a +2 _1 entry and a +3 entry.
                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0a_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHa0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHa0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH0a_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHb0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0b_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                ' This block runs at level -1 only. It holds the two four-code rows that pair the
                ' q form with the c form, with the longest entry lists of this part: nine each.
                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHc0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0c_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)
            End If

            If (shTKron_PRV < 2) Then
                'REC: "2_2+2_0_2"
                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH0p_2)
                ' These three-code tagged rows are built below level 2 and use only the p, q and r
                ' forms and the _1/_2 codes at both ends. Each row takes two to four entries,
                ' depending on how many of its ends are lettered.
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)

                SubRadSuBe("2", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKonH012)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)

                SubRadSuBe("2", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)

                SubRadSuBe("2", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(2, ENtk.enKonH10_1)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH01_2)

                SubRadSuBe("2", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKon2)

                SubRadSuBe("2", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH022)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "2_2+2_2_1"
                SubRadSuBe("2", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH0t_2)
                ' This block runs at level -1 only, mixing s and t forms at both ends of the
                ' 2-digit chain. Rows with a t at the front add +2 enKonH02_1. Rows with t at the
                ' back and a lettered or _1 code at the front add -2 enKonH20_2.
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)

                SubRadSuBe("2", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonH20_1, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)

                SubRadSuBe("2", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)

                SubRadSuBe("2", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
            End If

            If (shTKron_PRV < 2) Then
                'REC: "2_2+2_2_2"
                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH02_2)
                ' These rows with the s forms at one or both ends are built below level 2. Rows
                ' opening with enKonHs0_1 add +2 enKonH20_1. Rows closing with enKonH0s_2 add -2
                ' enKonH02_2.
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonH20_1, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)

                SubRadSuBe("2", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)

                SubRadSuBe("2", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(2, ENtk.enKonH20_1)

                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH02_2)
            End If

            If (shTKron_PRV < 0) Then
                'REC: "2_2+3_3"
                SubRadSuBe("2", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonH20_2)
                ' This block runs at level -1 only. It covers the t and u forms in three-code
                ' rows: t against a _1/_2 code on the 2-digit chain, u on the 3-digit chain.
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH102)

                SubRadSuBe("2", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH032)

                SubRadSuBe("2", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH03_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)

                SubRadSuBe("2", ENtk.enKonH30_1, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)

                SubRadSuBe("2", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH0u_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH03_2)

                SubRadSuBe("2", ENtk.enKonHu0_1, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)

                SubRadSuBe("2", ENtk.enKonHu0_1, ENtk.enKonH300, ENtk.enKonH30_2)
                SubRadVaBe(2, ENtk.enKonH401)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(2, ENtk.enKonH30_1)

                SubRadSuBe("2", ENtk.enKonH03_1, ENtk.enKonH030, ENtk.enKonH0u_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH03_2)
                SubRadVaBe(-2, ENtk.enKonH042)
            End If

            ' This block runs at level -1 only. These are the first rows tagged "23", all with
            ' four codes. Worked for enKonH0u_1, enKonH030, enKonH020, enKonH0t_2: +2 enKonH021,
            ' -2 enKonH032, +3 enKonH011, -3 enKonH042, -3 enKonH03_2, +3 enKonH02_1.
            If (shTKron_PRV < 0) Then
                'REC: "23_23+3_3"
                SubRadSuBe("23", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)

                SubRadSuBe("23", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("23", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)

                SubRadSuBe("23", ENtk.enKonH20_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("23", ENtk.enKonH0u_1, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)

                SubRadSuBe("23", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonHu0_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)
                SubRadVaBe(3, ENtk.enKonH30_1)

                ' From here the "23" rows move down one chain, from the 3-/2-digit codes to the
                ' 2-/1-digit codes. They pair t forms with r, q or _2 codes, with seven to nine
                ' entries each.
                SubRadSuBe("23", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH0t_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(2, ENtk.enKonH02_1)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHt0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-2, ENtk.enKonH20_2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)
            End If

            If (shTKron_PRV < 1) Then
                ' These "23" four-code rows are built below level 1. They pair s, r, q or p forms
                ' with the _1/_2 codes and the plain enKon0/enKon2 codes, with seven or eight
                ' entries each.
                SubRadSuBe("23", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonH10_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH0s_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonHs0_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0r_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(2, ENtk.enKonH01_1)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHr0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-2, ENtk.enKonH10_2)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonH00_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0q_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonHq0_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH0p_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(2, ENtk.enKonH00_1)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonHp0_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-2, ENtk.enKonH00_2)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonHp0_1, ENtk.enKon0, ENtk.enKonH100, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH101)
                SubRadVaBe(-2, ENtk.enKon2)
                SubRadVaBe(3, ENtk.enKonH201)
                SubRadVaBe(-3, ENtk.enKonH012)
                SubRadVaBe(-3, ENtk.enKonH00_2)
                SubRadVaBe(3, ENtk.enKonH10_1)

                SubRadSuBe("23", ENtk.enKonH01_1, ENtk.enKonH010, ENtk.enKon0, ENtk.enKonH0p_2)
                SubRadVaBe(2, ENtk.enKon1)
                SubRadVaBe(-2, ENtk.enKonH012)
                SubRadVaBe(3, ENtk.enKonH101)
                SubRadVaBe(-3, ENtk.enKonH022)
                SubRadVaBe(-3, ENtk.enKonH01_2)
                SubRadVaBe(3, ENtk.enKonH00_1)

                SubRadSuBe("23", ENtk.enKonHq0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(2, ENtk.enKonH10_1)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0q_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-2, ENtk.enKonH01_2)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)

                SubRadSuBe("23", ENtk.enKonHr0_1, ENtk.enKonH100, ENtk.enKonH200, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH201)
                SubRadVaBe(-2, ENtk.enKonH102)
                SubRadVaBe(3, ENtk.enKonH301)
                SubRadVaBe(-3, ENtk.enKon2)
                SubRadVaBe(-3, ENtk.enKonH10_2)
                SubRadVaBe(3, ENtk.enKonH20_1)

                SubRadSuBe("23", ENtk.enKonH02_1, ENtk.enKonH020, ENtk.enKonH010, ENtk.enKonH0r_2)
                SubRadVaBe(2, ENtk.enKonH011)
                SubRadVaBe(-2, ENtk.enKonH022)
                SubRadVaBe(3, ENtk.enKon1)
                SubRadVaBe(-3, ENtk.enKonH032)
                SubRadVaBe(-3, ENtk.enKonH02_2)
                SubRadVaBe(3, ENtk.enKonH01_1)
            End If

            If (shTKron_PRV < 0) Then
                ' This block runs at level -1 only. It holds the last four "23" rows, which pair s
                ' and t forms with the 3-digit _2/_1 codes on both chains.
                SubRadSuBe("23", ENtk.enKonHs0_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonH30_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(2, ENtk.enKonH20_1)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("23", ENtk.enKonH03_1, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH0s_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-2, ENtk.enKonH02_2)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)

                SubRadSuBe("23", ENtk.enKonHt0_1, ENtk.enKonH200, ENtk.enKonH300, ENtk.enKonH30_2)
                SubRadVaBe(2, ENtk.enKonH301)
                SubRadVaBe(-2, ENtk.enKonH202)
                SubRadVaBe(3, ENtk.enKonH401)
                SubRadVaBe(-3, ENtk.enKonH102)
                SubRadVaBe(-3, ENtk.enKonH20_2)
                SubRadVaBe(3, ENtk.enKonH30_1)

                SubRadSuBe("23", ENtk.enKonH03_1, ENtk.enKonH030, ENtk.enKonH020, ENtk.enKonH0t_2)
                SubRadVaBe(2, ENtk.enKonH021)
                SubRadVaBe(-2, ENtk.enKonH032)
                SubRadVaBe(3, ENtk.enKonH011)
                SubRadVaBe(-3, ENtk.enKonH042)
                SubRadVaBe(-3, ENtk.enKonH03_2)
                SubRadVaBe(3, ENtk.enKonH02_1)
            End If

        End If

        ' These are the goal-market rows. boStk_GOL is already False for callers without boProfi.
        ' None of these rows are followed by SubRadVaBe calls, so they add nothing to
        ' wcTabPomVaBe. Every goal block is gated, so at level 2 this section builds no rows at
        ' all.
        If (boStk_GOL) Then
            '---------------------------------------------------------GOLOVE  GOLOVE-GLOBAL PODMINKY------------
            If shTKron_PRV < 2 Then
                ' Built below level 2. Nine three-code rows step the index by one: row k joins
                ' enGoalsMkp, the R code for k+1 and the V…p code for k+1. For example, k = 3
                ' gives enGoalsM3p, enGoalsR4_, enGoalsV4p. The five four-code rows after them
                ' span two R codes, for k from 0 to 4.
                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoalsR1_, ENtk.enGoalsV1p)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoalsR2_, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoalsR3_, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM3p, ENtk.enGoalsR4_, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM4p, ENtk.enGoalsR5_, ENtk.enGoalsV5p)
                SubRadSuBe("", ENtk.enGoalsM5p, ENtk.enGoalsR6_, ENtk.enGoalsV6p)
                SubRadSuBe("", ENtk.enGoalsM6p, ENtk.enGoalsR7_, ENtk.enGoalsV7p)
                SubRadSuBe("", ENtk.enGoalsM7p, ENtk.enGoalsR8_, ENtk.enGoalsV8p)
                SubRadSuBe("", ENtk.enGoalsM8p, ENtk.enGoalsR9_, ENtk.enGoalsV9p)

                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM3p, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV5p)
                SubRadSuBe("", ENtk.enGoalsM4p, ENtk.enGoalsR5_, ENtk.enGoalsR6_, ENtk.enGoalsV6p)
            End If

            If shTKron_PRV < 1 Then
                ' Built below level 1, for type 0 and at the -1 level. The first three rows use
                ' the enGoals1_2-style codes in the middle. A t code on the M side then pairs with
                ' R and V…p for k+1, and a c code with R and V…p for k. For example, enGoalsM1t
                ' goes with enGoalsR2_, and enGoalsM1c with enGoalsR1_.
                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoals1_2, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoals2_3, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoals3_4, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM0t, ENtk.enGoalsR1_, ENtk.enGoalsV1p)
                SubRadSuBe("", ENtk.enGoalsM1c, ENtk.enGoalsR1_, ENtk.enGoalsV1p)
                SubRadSuBe("", ENtk.enGoalsM1t, ENtk.enGoalsR2_, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM2c, ENtk.enGoalsR2_, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM2t, ENtk.enGoalsR3_, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM3c, ENtk.enGoalsR3_, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM3t, ENtk.enGoalsR4_, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM4c, ENtk.enGoalsR4_, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM4t, ENtk.enGoalsR5_, ENtk.enGoalsV5p)
                SubRadSuBe("", ENtk.enGoalsM5c, ENtk.enGoalsR5_, ENtk.enGoalsV5p)
                SubRadSuBe("", ENtk.enGoalsM5t, ENtk.enGoalsR6_, ENtk.enGoalsV6p)
                SubRadSuBe("", ENtk.enGoalsM6c, ENtk.enGoalsR6_, ENtk.enGoalsV6p)
                SubRadSuBe("", ENtk.enGoalsM6t, ENtk.enGoalsR7_, ENtk.enGoalsV7p)
                'od 18022024
                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoalsR1_, ENtk.enGoalsV0t)
                ' These rows mirror the M-side t and c forms on the V side. Row k keeps enGoalsMkp
                ' and the R code for k+1. It takes either the V…t code for k or the V…c code for
                ' k+1, so enGoalsM2p, enGoalsR3_ appears with both enGoalsV2t and enGoalsV3c.
                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoalsR1_, ENtk.enGoalsV1c)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoalsR2_, ENtk.enGoalsV1t)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoalsR2_, ENtk.enGoalsV2c)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoalsR3_, ENtk.enGoalsV2t)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoalsR3_, ENtk.enGoalsV3c)
                SubRadSuBe("", ENtk.enGoalsM3p, ENtk.enGoalsR4_, ENtk.enGoalsV3t)
                SubRadSuBe("", ENtk.enGoalsM3p, ENtk.enGoalsR4_, ENtk.enGoalsV4c)
                SubRadSuBe("", ENtk.enGoalsM4p, ENtk.enGoalsR5_, ENtk.enGoalsV4t)
                SubRadSuBe("", ENtk.enGoalsM4p, ENtk.enGoalsR5_, ENtk.enGoalsV5c)
                SubRadSuBe("", ENtk.enGoalsM5p, ENtk.enGoalsR6_, ENtk.enGoalsV5t)
                SubRadSuBe("", ENtk.enGoalsM5p, ENtk.enGoalsR6_, ENtk.enGoalsV6c)
                SubRadSuBe("", ENtk.enGoalsM6p, ENtk.enGoalsR7_, ENtk.enGoalsV6t)
            End If

            If (shTKron_PRV < 0) Then
                ' This block runs at level -1 only. Three-code rows use the underscore forms, on
                ' the V side for k from 0 to 5 and on the M side for k from 1 to 6, with the R
                ' code matched to the underscore side.
                SubRadSuBe("", ENtk.enGoalsM0p, ENtk.enGoalsR1_, ENtk.enGoalsV1_)
                SubRadSuBe("", ENtk.enGoalsM1p, ENtk.enGoalsR2_, ENtk.enGoalsV2_)
                SubRadSuBe("", ENtk.enGoalsM2p, ENtk.enGoalsR3_, ENtk.enGoalsV3_)
                SubRadSuBe("", ENtk.enGoalsM3p, ENtk.enGoalsR4_, ENtk.enGoalsV4_)
                SubRadSuBe("", ENtk.enGoalsM4p, ENtk.enGoalsR5_, ENtk.enGoalsV5_)
                SubRadSuBe("", ENtk.enGoalsM5p, ENtk.enGoalsR6_, ENtk.enGoalsV6_)

                SubRadSuBe("", ENtk.enGoalsM1_, ENtk.enGoalsR1_, ENtk.enGoalsV1p)
                SubRadSuBe("", ENtk.enGoalsM2_, ENtk.enGoalsR2_, ENtk.enGoalsV2p)
                SubRadSuBe("", ENtk.enGoalsM3_, ENtk.enGoalsR3_, ENtk.enGoalsV3p)
                SubRadSuBe("", ENtk.enGoalsM4_, ENtk.enGoalsR4_, ENtk.enGoalsV4p)
                SubRadSuBe("", ENtk.enGoalsM5_, ENtk.enGoalsR5_, ENtk.enGoalsV5p)
                SubRadSuBe("", ENtk.enGoalsM6_, ENtk.enGoalsR6_, ENtk.enGoalsV6p)

                ' Four-code rows pair each M-side t or c code with each V-side t or c code around
                ' two consecutive R codes. For example, enGoalsM1c with enGoalsR1_ and enGoalsR2_
                ' appears once with enGoalsV1t and once with enGoalsV2c.
                SubRadSuBe("", ENtk.enGoalsM0t, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV1t)
                SubRadSuBe("", ENtk.enGoalsM0t, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV2c)
                SubRadSuBe("", ENtk.enGoalsM1c, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV1t)
                SubRadSuBe("", ENtk.enGoalsM1c, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV2c)
                SubRadSuBe("", ENtk.enGoalsM1t, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV2t)
                SubRadSuBe("", ENtk.enGoalsM1t, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV3c)
                SubRadSuBe("", ENtk.enGoalsM2c, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV2t)
                SubRadSuBe("", ENtk.enGoalsM2c, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV3c)
                SubRadSuBe("", ENtk.enGoalsM2t, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV3t)
                SubRadSuBe("", ENtk.enGoalsM2t, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV4c)
                SubRadSuBe("", ENtk.enGoalsM3c, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV3t)
                SubRadSuBe("", ENtk.enGoalsM3c, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV4c)
                SubRadSuBe("", ENtk.enGoalsM3t, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV4t)
                SubRadSuBe("", ENtk.enGoalsM3t, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV5c)
                SubRadSuBe("", ENtk.enGoalsM4c, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV4t)
                SubRadSuBe("", ENtk.enGoalsM4c, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV5c)

                ' The last goal rows use underscore forms on both sides. For k from 1 to 8 each
                ' row joins enGoalsMk_, the R codes for k and k+1, and the V…_ code for k+1. For
                ' example, k = 8 gives enGoalsM8_, enGoalsR8_, enGoalsR9_, enGoalsV9_.
                SubRadSuBe("", ENtk.enGoalsM1_, ENtk.enGoalsR1_, ENtk.enGoalsR2_, ENtk.enGoalsV2_)
                SubRadSuBe("", ENtk.enGoalsM2_, ENtk.enGoalsR2_, ENtk.enGoalsR3_, ENtk.enGoalsV3_)
                SubRadSuBe("", ENtk.enGoalsM3_, ENtk.enGoalsR3_, ENtk.enGoalsR4_, ENtk.enGoalsV4_)
                SubRadSuBe("", ENtk.enGoalsM4_, ENtk.enGoalsR4_, ENtk.enGoalsR5_, ENtk.enGoalsV5_)
                SubRadSuBe("", ENtk.enGoalsM5_, ENtk.enGoalsR5_, ENtk.enGoalsR6_, ENtk.enGoalsV6_)
                SubRadSuBe("", ENtk.enGoalsM6_, ENtk.enGoalsR6_, ENtk.enGoalsR7_, ENtk.enGoalsV7_)
                SubRadSuBe("", ENtk.enGoalsM7_, ENtk.enGoalsR7_, ENtk.enGoalsR8_, ENtk.enGoalsV8_)
                SubRadSuBe("", ENtk.enGoalsM8_, ENtk.enGoalsR8_, ENtk.enGoalsR9_, ENtk.enGoalsV9_)
            End If
        End If

        ' Only the no-write mode writes back through the ByRef parameter. The caller receives
        ' stTypKur_NAHRsav as it stands after every row above was built. In the writing modes the
        ' caller's variable keeps the value it passed in.
        If enSKTS_PRVNI_typKURZU = enSubKombTypSaz_Rezim.enSKTS_BEZzapisuJenKomb Then stTypKur_NAHRback = stTypKur_NAHRsav
        ' wcTabPomVaBe is sorted on column 0 in every mode that gets this far, but only when it
        ' holds more than one row. Nothing further in this method reads it.
        If wcTabPomVaBe.CountSR > 1 Then wcTabPomVaBe.SortSR(0)

        ' Only enSKTS_PRVNI_TypKurzu inserts rows into KombTypSaz. The no-write mode keeps the
        ' combinations in memory only. VcetZapSureBets mode neither cleared nor fills the table.
        ' Any other writing mode that reached this point after the delete leaves the table empty,
        ' with the stored type already updated.
        If enSKTS_PRVNI_typKURZU = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzu Then

            'Ted provedu z wcTabPomSuBe zapis do ...............

            With wcTabPomSuBe
                ' The rows are sorted on column 5 before any insert, so the database receives them
                ' in the order this sort leaves them, not in the order of the SubRadSuBe calls.
                ' With zero or one row no sort is needed.
                If .CountSR > 1 Then .SortSR(5)

                ' These hold the four type codes of the current row. Each is read once from
                ' columns 0 to 3 and then passed both as a code and, through FceTypKurText, as its
                ' text.
                Dim enVar0 As ENtk, enVar1 As ENtk, enVar2 As ENtk, enVar3 As ENtk
                Dim stVaryTypu As String

                ' loAktRadSuBe is not declared in this method, so the loop counter is shared
                ' state. By the rules of a VB For loop it equals CountSR when the loop ends. If
                ' the table is empty, the loop body never runs and no insert happens.
                For loAktRadSuBe = 0 To .CountSR - 1
                    stVaryTypu = ""
                    ' The first two codes always go through FceTypKurText, even when they are zero
                    ' or negative. Only the third and fourth slots are checked, because two-code
                    ' rows, such as the score pairs, leave those slots at or below zero.
                    enVar0 = .CellSR(0, loAktRadSuBe)
                    If enVar0 > 0 Then stVaryTypu = stVaryTypu & "a"

                    enVar1 = .CellSR(1, loAktRadSuBe)
                    If enVar1 > 0 Then stVaryTypu = stVaryTypu & "b"

                    enVar2 = .CellSR(2, loAktRadSuBe)
                    If enVar2 > 0 Then stVaryTypu = stVaryTypu & "c"

                    enVar3 = .CellSR(3, loAktRadSuBe)
                    If enVar3 > 0 Then stVaryTypu = stVaryTypu & "d"

                    stVaryTypu = ""

                    ' Each sorted row becomes one database row. Column 4 is passed first, followed
                    ' by the four code/text pairs, each with a 0 after it. When the third or
                    ' fourth code is at most zero, "---" is stored in place of its text. The
                    ' insert runs once per row inside the loop, so a failure part-way through
                    ' leaves the rows inserted so far in the table.
                    frmMDIvstuKoKu.KombTypSazTableAdapter.InsertQueryZX(.CellSR(4, loAktRadSuBe), enVar0, FceTypKurText(enVar0), 0,
                             enVar1, FceTypKurText(enVar1), 0,
                             enVar2, IIf(enVar2 <= 0, "---", FceTypKurText(enVar2)), 0,
                             enVar3, IIf(enVar3 <= 0, "---", FceTypKurText(enVar3)), 0, "", "???", LPad("---", 7), LPad("---", 7), stVaryTypu
                            )
                Next

            End With

        End If

    End Sub

End Module
