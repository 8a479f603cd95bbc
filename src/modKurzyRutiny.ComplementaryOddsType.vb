Partial Module modKurzyRutiny
    ''' <summary>
    ''' Maps a bet type of the ENtk enumeration to its complementary opposite with a flat Select
    ''' Case lookup, and returns 0 when no pair is listed. Every pair is written in both directions,
    ''' so applying the function twice to a paired value gives back the original: enKon2 goes to
    ''' enKon10, and enKon10 goes back to enKon2. No state is read or written and nothing needs
    ''' calling first, so the result depends only on the argument. Callers must read a 0 result as
    ''' "no counterpart" and not as a real bet type.
    ''' </summary>
    Public Function FceDejDoplKurz(ByVal enTYP As ENtk) As ENtk
        ' With On Error Resume Next, a runtime error skips to the next statement instead of being
        ' raised. A VB function's return variable starts at its type's default, so a call that
        ' never reaches an assignment returns 0, the same value used below for "no counterpart".
        On Error Resume Next
        ' Select Case tests the cases from top to bottom and stops at the first match. If a value
        ' were listed twice, only the upper line would count. If two ENtk members share one
        ' underlying number, the first one listed decides the result for both. Nothing follows End
        ' Select, so each branch's assignment is the final result.
        Select Case enTYP
            ' First half of the exact-score group: each N-suffixed score value maps to the same
            ' score without the suffix, for both digits from 0 to 3, sixteen values in all.
            ' Example: enSco2k1N gives enSco2k1.
            Case ENtk.enSco0k0N : FceDejDoplKurz = ENtk.enSco0k0
            Case ENtk.enSco0k1N : FceDejDoplKurz = ENtk.enSco0k1
            Case ENtk.enSco0k2N : FceDejDoplKurz = ENtk.enSco0k2
            Case ENtk.enSco0k3N : FceDejDoplKurz = ENtk.enSco0k3
            Case ENtk.enSco1k0N : FceDejDoplKurz = ENtk.enSco1k0
            Case ENtk.enSco1k1N : FceDejDoplKurz = ENtk.enSco1k1
            Case ENtk.enSco1k2N : FceDejDoplKurz = ENtk.enSco1k2
            Case ENtk.enSco1k3N : FceDejDoplKurz = ENtk.enSco1k3
            Case ENtk.enSco2k0N : FceDejDoplKurz = ENtk.enSco2k0
            Case ENtk.enSco2k1N : FceDejDoplKurz = ENtk.enSco2k1
            Case ENtk.enSco2k2N : FceDejDoplKurz = ENtk.enSco2k2
            Case ENtk.enSco2k3N : FceDejDoplKurz = ENtk.enSco2k3
            Case ENtk.enSco3k0N : FceDejDoplKurz = ENtk.enSco3k0
            Case ENtk.enSco3k1N : FceDejDoplKurz = ENtk.enSco3k1
            Case ENtk.enSco3k2N : FceDejDoplKurz = ENtk.enSco3k2
            Case ENtk.enSco3k3N : FceDejDoplKurz = ENtk.enSco3k3
            ' Mirror of the block above: each plain score value maps back to its N-suffixed form,
            ' so enSco2k1 gives enSco2k1N. A score not listed falls to Case Else. Extending the
            ' range means adding a line here and a line above, otherwise only one direction would
            ' work.
            Case ENtk.enSco0k0 : FceDejDoplKurz = ENtk.enSco0k0N
            Case ENtk.enSco0k1 : FceDejDoplKurz = ENtk.enSco0k1N
            Case ENtk.enSco0k2 : FceDejDoplKurz = ENtk.enSco0k2N
            Case ENtk.enSco0k3 : FceDejDoplKurz = ENtk.enSco0k3N
            Case ENtk.enSco1k0 : FceDejDoplKurz = ENtk.enSco1k0N
            Case ENtk.enSco1k1 : FceDejDoplKurz = ENtk.enSco1k1N
            Case ENtk.enSco1k2 : FceDejDoplKurz = ENtk.enSco1k2N
            Case ENtk.enSco1k3 : FceDejDoplKurz = ENtk.enSco1k3N
            Case ENtk.enSco2k0 : FceDejDoplKurz = ENtk.enSco2k0N
            Case ENtk.enSco2k1 : FceDejDoplKurz = ENtk.enSco2k1N
            Case ENtk.enSco2k2 : FceDejDoplKurz = ENtk.enSco2k2N
            Case ENtk.enSco2k3 : FceDejDoplKurz = ENtk.enSco2k3N
            Case ENtk.enSco3k0 : FceDejDoplKurz = ENtk.enSco3k0N
            Case ENtk.enSco3k1 : FceDejDoplKurz = ENtk.enSco3k1N
            Case ENtk.enSco3k2 : FceDejDoplKurz = ENtk.enSco3k2N
            Case ENtk.enSco3k3 : FceDejDoplKurz = ENtk.enSco3k3N
            ' Six enKon values form three complementary couples: 1 with 02, 0 with 12, and 2 with
            ' 10. In each couple the two suffixes together use each of the digits 0, 1 and 2
            ' exactly once; for example, enKon1 pairs with enKon02. The same three couples appear
            ' reversed on the next three lines.
            Case ENtk.enKon1 : FceDejDoplKurz = ENtk.enKon02
            Case ENtk.enKon0 : FceDejDoplKurz = ENtk.enKon12
            Case ENtk.enKon2 : FceDejDoplKurz = ENtk.enKon10
            Case ENtk.enKon10 : FceDejDoplKurz = ENtk.enKon2
            Case ENtk.enKon02 : FceDejDoplKurz = ENtk.enKon1
            Case ENtk.enKon12 : FceDejDoplKurz = ENtk.enKon0
            ' From here the enKonH values come in blocks of six that share one two-digit prefix
            ' (10, 01, 02, 20, 03, 30, 04, 40, 05, 50, 06, 60). After the prefix, the same three
            ' couples as the enKon lines apply: 1 with 02, 10 with 2, 0 with 12. Traced for this
            ' block: enKonH101 gives enKonH1002, and enKonH1002 gives enKonH101 three lines down.
            Case ENtk.enKonH101 : FceDejDoplKurz = ENtk.enKonH1002
            Case ENtk.enKonH1010 : FceDejDoplKurz = ENtk.enKonH102
            Case ENtk.enKonH100 : FceDejDoplKurz = ENtk.enKonH1012
            Case ENtk.enKonH1002 : FceDejDoplKurz = ENtk.enKonH101
            Case ENtk.enKonH1012 : FceDejDoplKurz = ENtk.enKonH100
            Case ENtk.enKonH102 : FceDejDoplKurz = ENtk.enKonH1010
            ' Same six-way pattern with prefix 01. Read the two digits after H as the prefix
            ' before applying the couple rule; for example, enKonH0110 is prefix 01 with suffix
            ' 10, not a member of the 10 block.
            Case ENtk.enKonH011 : FceDejDoplKurz = ENtk.enKonH0102
            Case ENtk.enKonH0110 : FceDejDoplKurz = ENtk.enKonH012
            Case ENtk.enKonH010 : FceDejDoplKurz = ENtk.enKonH0112
            Case ENtk.enKonH0102 : FceDejDoplKurz = ENtk.enKonH011
            Case ENtk.enKonH0112 : FceDejDoplKurz = ENtk.enKonH010
            Case ENtk.enKonH012 : FceDejDoplKurz = ENtk.enKonH0110
            Case ENtk.enKonH021 : FceDejDoplKurz = ENtk.enKonH0202
            Case ENtk.enKonH0210 : FceDejDoplKurz = ENtk.enKonH022
            Case ENtk.enKonH020 : FceDejDoplKurz = ENtk.enKonH0212
            Case ENtk.enKonH0202 : FceDejDoplKurz = ENtk.enKonH021
            Case ENtk.enKonH0212 : FceDejDoplKurz = ENtk.enKonH020
            Case ENtk.enKonH022 : FceDejDoplKurz = ENtk.enKonH0210
            Case ENtk.enKonH201 : FceDejDoplKurz = ENtk.enKonH2002
            Case ENtk.enKonH2010 : FceDejDoplKurz = ENtk.enKonH202
            Case ENtk.enKonH200 : FceDejDoplKurz = ENtk.enKonH2012
            Case ENtk.enKonH2002 : FceDejDoplKurz = ENtk.enKonH201
            Case ENtk.enKonH2012 : FceDejDoplKurz = ENtk.enKonH200
            Case ENtk.enKonH202 : FceDejDoplKurz = ENtk.enKonH2010
            Case ENtk.enKonH031 : FceDejDoplKurz = ENtk.enKonH0302
            Case ENtk.enKonH0310 : FceDejDoplKurz = ENtk.enKonH032
            Case ENtk.enKonH030 : FceDejDoplKurz = ENtk.enKonH0312
            Case ENtk.enKonH0302 : FceDejDoplKurz = ENtk.enKonH031
            Case ENtk.enKonH0312 : FceDejDoplKurz = ENtk.enKonH030
            Case ENtk.enKonH032 : FceDejDoplKurz = ENtk.enKonH0310
            Case ENtk.enKonH301 : FceDejDoplKurz = ENtk.enKonH3002
            Case ENtk.enKonH3010 : FceDejDoplKurz = ENtk.enKonH302
            Case ENtk.enKonH300 : FceDejDoplKurz = ENtk.enKonH3012
            Case ENtk.enKonH3002 : FceDejDoplKurz = ENtk.enKonH301
            Case ENtk.enKonH3012 : FceDejDoplKurz = ENtk.enKonH300
            Case ENtk.enKonH302 : FceDejDoplKurz = ENtk.enKonH3010
            Case ENtk.enKonH041 : FceDejDoplKurz = ENtk.enKonH0402
            Case ENtk.enKonH0410 : FceDejDoplKurz = ENtk.enKonH042
            Case ENtk.enKonH040 : FceDejDoplKurz = ENtk.enKonH0412
            Case ENtk.enKonH0402 : FceDejDoplKurz = ENtk.enKonH041
            Case ENtk.enKonH0412 : FceDejDoplKurz = ENtk.enKonH040
            Case ENtk.enKonH042 : FceDejDoplKurz = ENtk.enKonH0410
            Case ENtk.enKonH401 : FceDejDoplKurz = ENtk.enKonH4002
            Case ENtk.enKonH4010 : FceDejDoplKurz = ENtk.enKonH402
            Case ENtk.enKonH400 : FceDejDoplKurz = ENtk.enKonH4012
            Case ENtk.enKonH4002 : FceDejDoplKurz = ENtk.enKonH401
            Case ENtk.enKonH4012 : FceDejDoplKurz = ENtk.enKonH400
            Case ENtk.enKonH402 : FceDejDoplKurz = ENtk.enKonH4010
            Case ENtk.enKonH051 : FceDejDoplKurz = ENtk.enKonH0502
            Case ENtk.enKonH0510 : FceDejDoplKurz = ENtk.enKonH052
            Case ENtk.enKonH050 : FceDejDoplKurz = ENtk.enKonH0512
            Case ENtk.enKonH0502 : FceDejDoplKurz = ENtk.enKonH051
            Case ENtk.enKonH0512 : FceDejDoplKurz = ENtk.enKonH050
            Case ENtk.enKonH052 : FceDejDoplKurz = ENtk.enKonH0510
            Case ENtk.enKonH501 : FceDejDoplKurz = ENtk.enKonH5002
            Case ENtk.enKonH5010 : FceDejDoplKurz = ENtk.enKonH502
            Case ENtk.enKonH500 : FceDejDoplKurz = ENtk.enKonH5012
            Case ENtk.enKonH5002 : FceDejDoplKurz = ENtk.enKonH501
            Case ENtk.enKonH5012 : FceDejDoplKurz = ENtk.enKonH500
            Case ENtk.enKonH502 : FceDejDoplKurz = ENtk.enKonH5010
            Case ENtk.enKonH061 : FceDejDoplKurz = ENtk.enKonH0602
            Case ENtk.enKonH0610 : FceDejDoplKurz = ENtk.enKonH062
            Case ENtk.enKonH060 : FceDejDoplKurz = ENtk.enKonH0612
            Case ENtk.enKonH0602 : FceDejDoplKurz = ENtk.enKonH061
            Case ENtk.enKonH0612 : FceDejDoplKurz = ENtk.enKonH060
            Case ENtk.enKonH062 : FceDejDoplKurz = ENtk.enKonH0610
            ' Last six-way block. Any enKonH value not named in these blocks returns 0 through
            ' Case Else. A new prefix needs all six lines so that every couple works in both
            ' directions.
            Case ENtk.enKonH601 : FceDejDoplKurz = ENtk.enKonH6002
            Case ENtk.enKonH6010 : FceDejDoplKurz = ENtk.enKonH602
            Case ENtk.enKonH600 : FceDejDoplKurz = ENtk.enKonH6012
            Case ENtk.enKonH6002 : FceDejDoplKurz = ENtk.enKonH601
            Case ENtk.enKonH6012 : FceDejDoplKurz = ENtk.enKonH600
            Case ENtk.enKonH602 : FceDejDoplKurz = ENtk.enKonH6010
            ' Values ending in _1 or _2 form simple two-way couples: each _1 value maps to the _2
            ' value with the same middle part, and back, as enKonH0a_1 to enKonH0a_2. Most middle
            ' parts come in mirrored pairs such as 0a and a0, and each has its own couple, so
            ' enKonH0a_1 never maps into the a0 couple.
            Case ENtk.enKonH00_1 : FceDejDoplKurz = ENtk.enKonH00_2
            Case ENtk.enKonH00_2 : FceDejDoplKurz = ENtk.enKonH00_1
            Case ENtk.enKonH0a_1 : FceDejDoplKurz = ENtk.enKonH0a_2
            Case ENtk.enKonH0a_2 : FceDejDoplKurz = ENtk.enKonH0a_1
            Case ENtk.enKonHa0_1 : FceDejDoplKurz = ENtk.enKonHa0_2
            Case ENtk.enKonHa0_2 : FceDejDoplKurz = ENtk.enKonHa0_1
            Case ENtk.enKonH01_1 : FceDejDoplKurz = ENtk.enKonH01_2
            Case ENtk.enKonH01_2 : FceDejDoplKurz = ENtk.enKonH01_1
            Case ENtk.enKonH10_1 : FceDejDoplKurz = ENtk.enKonH10_2
            Case ENtk.enKonH10_2 : FceDejDoplKurz = ENtk.enKonH10_1
            Case ENtk.enKonH0b_1 : FceDejDoplKurz = ENtk.enKonH0b_2
            Case ENtk.enKonH0b_2 : FceDejDoplKurz = ENtk.enKonH0b_1
            Case ENtk.enKonHb0_1 : FceDejDoplKurz = ENtk.enKonHb0_2
            Case ENtk.enKonHb0_2 : FceDejDoplKurz = ENtk.enKonHb0_1
            Case ENtk.enKonH02_1 : FceDejDoplKurz = ENtk.enKonH02_2
            Case ENtk.enKonH02_2 : FceDejDoplKurz = ENtk.enKonH02_1
            Case ENtk.enKonH20_1 : FceDejDoplKurz = ENtk.enKonH20_2
            Case ENtk.enKonH20_2 : FceDejDoplKurz = ENtk.enKonH20_1
            Case ENtk.enKonH0c_1 : FceDejDoplKurz = ENtk.enKonH0c_2
            Case ENtk.enKonH0c_2 : FceDejDoplKurz = ENtk.enKonH0c_1
            Case ENtk.enKonHc0_1 : FceDejDoplKurz = ENtk.enKonHc0_2
            Case ENtk.enKonHc0_2 : FceDejDoplKurz = ENtk.enKonHc0_1
            Case ENtk.enKonH03_1 : FceDejDoplKurz = ENtk.enKonH03_2
            Case ENtk.enKonH03_2 : FceDejDoplKurz = ENtk.enKonH03_1
            Case ENtk.enKonH30_1 : FceDejDoplKurz = ENtk.enKonH30_2
            Case ENtk.enKonH30_2 : FceDejDoplKurz = ENtk.enKonH30_1
            Case ENtk.enKonH04_1 : FceDejDoplKurz = ENtk.enKonH04_2
            Case ENtk.enKonH04_2 : FceDejDoplKurz = ENtk.enKonH04_1
            Case ENtk.enKonH40_1 : FceDejDoplKurz = ENtk.enKonH40_2
            Case ENtk.enKonH40_2 : FceDejDoplKurz = ENtk.enKonH40_1
            Case ENtk.enKonH05_1 : FceDejDoplKurz = ENtk.enKonH05_2
            Case ENtk.enKonH05_2 : FceDejDoplKurz = ENtk.enKonH05_1
            Case ENtk.enKonH50_1 : FceDejDoplKurz = ENtk.enKonH50_2
            Case ENtk.enKonH50_2 : FceDejDoplKurz = ENtk.enKonH50_1
            Case ENtk.enKonH06_1 : FceDejDoplKurz = ENtk.enKonH06_2
            Case ENtk.enKonH06_2 : FceDejDoplKurz = ENtk.enKonH06_1
            Case ENtk.enKonH60_1 : FceDejDoplKurz = ENtk.enKonH60_2
            Case ENtk.enKonH60_2 : FceDejDoplKurz = ENtk.enKonH60_1
            Case ENtk.enKonH0p_1 : FceDejDoplKurz = ENtk.enKonH0p_2
            Case ENtk.enKonH0p_2 : FceDejDoplKurz = ENtk.enKonH0p_1
            Case ENtk.enKonHp0_1 : FceDejDoplKurz = ENtk.enKonHp0_2
            Case ENtk.enKonHp0_2 : FceDejDoplKurz = ENtk.enKonHp0_1
            Case ENtk.enKonH0q_1 : FceDejDoplKurz = ENtk.enKonH0q_2
            Case ENtk.enKonH0q_2 : FceDejDoplKurz = ENtk.enKonH0q_1
            Case ENtk.enKonHq0_1 : FceDejDoplKurz = ENtk.enKonHq0_2
            Case ENtk.enKonHq0_2 : FceDejDoplKurz = ENtk.enKonHq0_1
            Case ENtk.enKonH0r_1 : FceDejDoplKurz = ENtk.enKonH0r_2
            Case ENtk.enKonH0r_2 : FceDejDoplKurz = ENtk.enKonH0r_1
            Case ENtk.enKonHr0_1 : FceDejDoplKurz = ENtk.enKonHr0_2
            Case ENtk.enKonHr0_2 : FceDejDoplKurz = ENtk.enKonHr0_1
            Case ENtk.enKonH0s_1 : FceDejDoplKurz = ENtk.enKonH0s_2
            Case ENtk.enKonH0s_2 : FceDejDoplKurz = ENtk.enKonH0s_1
            Case ENtk.enKonHs0_1 : FceDejDoplKurz = ENtk.enKonHs0_2
            Case ENtk.enKonHs0_2 : FceDejDoplKurz = ENtk.enKonHs0_1
            Case ENtk.enKonH0t_1 : FceDejDoplKurz = ENtk.enKonH0t_2
            Case ENtk.enKonH0t_2 : FceDejDoplKurz = ENtk.enKonH0t_1
            Case ENtk.enKonHt0_1 : FceDejDoplKurz = ENtk.enKonHt0_2
            Case ENtk.enKonHt0_2 : FceDejDoplKurz = ENtk.enKonHt0_1
            Case ENtk.enKonH0u_1 : FceDejDoplKurz = ENtk.enKonH0u_2
            Case ENtk.enKonH0u_2 : FceDejDoplKurz = ENtk.enKonH0u_1
            Case ENtk.enKonHu0_1 : FceDejDoplKurz = ENtk.enKonHu0_2
            Case ENtk.enKonHu0_2 : FceDejDoplKurz = ENtk.enKonHu0_1
            ' enKonP1 and enKonP2 swap with each other under the same two-way rule as the _1 and
            ' _2 couples.
            Case ENtk.enKonP1 : FceDejDoplKurz = ENtk.enKonP2
            Case ENtk.enKonP2 : FceDejDoplKurz = ENtk.enKonP1
            ' Start of the goal-total group: M and V values with the same number and trailing
            ' letter swap with each other. At number 0 only the p and t forms are listed; no _ or
            ' c form and no R or N form appears for 0.
            Case ENtk.enGoalsM0p : FceDejDoplKurz = ENtk.enGoalsV0p
            Case ENtk.enGoalsV0p : FceDejDoplKurz = ENtk.enGoalsM0p
            Case ENtk.enGoalsM0t : FceDejDoplKurz = ENtk.enGoalsV0t
            Case ENtk.enGoalsV0t : FceDejDoplKurz = ENtk.enGoalsM0t
            ' For numbers 1 to 6 each level has ten lines. M and V swap for the endings _, c, p
            ' and t, and separately R and N swap for the _ ending. R and N never pair with M or V:
            ' enGoalsR1_ gives enGoalsN1_, while enGoalsM1_ gives enGoalsV1_.
            Case ENtk.enGoalsM1_ : FceDejDoplKurz = ENtk.enGoalsV1_
            ' The R line sits between the M and V lines of its level. Order within the block does
            ' not change any result because each value is listed once; what matters is that both
            ' directions of every couple are present.
            Case ENtk.enGoalsR1_ : FceDejDoplKurz = ENtk.enGoalsN1_
            Case ENtk.enGoalsV1_ : FceDejDoplKurz = ENtk.enGoalsM1_
            Case ENtk.enGoalsM1c : FceDejDoplKurz = ENtk.enGoalsV1c
            Case ENtk.enGoalsV1c : FceDejDoplKurz = ENtk.enGoalsM1c
            Case ENtk.enGoalsM1p : FceDejDoplKurz = ENtk.enGoalsV1p
            Case ENtk.enGoalsV1p : FceDejDoplKurz = ENtk.enGoalsM1p
            Case ENtk.enGoalsM1t : FceDejDoplKurz = ENtk.enGoalsV1t
            Case ENtk.enGoalsV1t : FceDejDoplKurz = ENtk.enGoalsM1t
            Case ENtk.enGoalsN1_ : FceDejDoplKurz = ENtk.enGoalsR1_
            Case ENtk.enGoalsM2_ : FceDejDoplKurz = ENtk.enGoalsV2_
            Case ENtk.enGoalsR2_ : FceDejDoplKurz = ENtk.enGoalsN2_
            Case ENtk.enGoalsV2_ : FceDejDoplKurz = ENtk.enGoalsM2_
            Case ENtk.enGoalsM2c : FceDejDoplKurz = ENtk.enGoalsV2c
            Case ENtk.enGoalsV2c : FceDejDoplKurz = ENtk.enGoalsM2c
            Case ENtk.enGoalsM2p : FceDejDoplKurz = ENtk.enGoalsV2p
            Case ENtk.enGoalsV2p : FceDejDoplKurz = ENtk.enGoalsM2p
            Case ENtk.enGoalsM2t : FceDejDoplKurz = ENtk.enGoalsV2t
            Case ENtk.enGoalsV2t : FceDejDoplKurz = ENtk.enGoalsM2t
            Case ENtk.enGoalsN2_ : FceDejDoplKurz = ENtk.enGoalsR2_
            Case ENtk.enGoalsM3_ : FceDejDoplKurz = ENtk.enGoalsV3_
            Case ENtk.enGoalsR3_ : FceDejDoplKurz = ENtk.enGoalsN3_
            Case ENtk.enGoalsV3_ : FceDejDoplKurz = ENtk.enGoalsM3_
            Case ENtk.enGoalsM3c : FceDejDoplKurz = ENtk.enGoalsV3c
            Case ENtk.enGoalsV3c : FceDejDoplKurz = ENtk.enGoalsM3c
            Case ENtk.enGoalsM3p : FceDejDoplKurz = ENtk.enGoalsV3p
            Case ENtk.enGoalsV3p : FceDejDoplKurz = ENtk.enGoalsM3p
            Case ENtk.enGoalsM3t : FceDejDoplKurz = ENtk.enGoalsV3t
            Case ENtk.enGoalsV3t : FceDejDoplKurz = ENtk.enGoalsM3t
            Case ENtk.enGoalsN3_ : FceDejDoplKurz = ENtk.enGoalsR3_
            Case ENtk.enGoalsM4_ : FceDejDoplKurz = ENtk.enGoalsV4_
            Case ENtk.enGoalsR4_ : FceDejDoplKurz = ENtk.enGoalsN4_
            Case ENtk.enGoalsV4_ : FceDejDoplKurz = ENtk.enGoalsM4_
            Case ENtk.enGoalsM4c : FceDejDoplKurz = ENtk.enGoalsV4c
            Case ENtk.enGoalsV4c : FceDejDoplKurz = ENtk.enGoalsM4c
            Case ENtk.enGoalsM4p : FceDejDoplKurz = ENtk.enGoalsV4p
            Case ENtk.enGoalsV4p : FceDejDoplKurz = ENtk.enGoalsM4p
            Case ENtk.enGoalsM4t : FceDejDoplKurz = ENtk.enGoalsV4t
            Case ENtk.enGoalsV4t : FceDejDoplKurz = ENtk.enGoalsM4t
            Case ENtk.enGoalsN4_ : FceDejDoplKurz = ENtk.enGoalsR4_
            Case ENtk.enGoalsM5_ : FceDejDoplKurz = ENtk.enGoalsV5_
            Case ENtk.enGoalsR5_ : FceDejDoplKurz = ENtk.enGoalsN5_
            Case ENtk.enGoalsV5_ : FceDejDoplKurz = ENtk.enGoalsM5_
            Case ENtk.enGoalsM5c : FceDejDoplKurz = ENtk.enGoalsV5c
            Case ENtk.enGoalsV5c : FceDejDoplKurz = ENtk.enGoalsM5c
            Case ENtk.enGoalsM5p : FceDejDoplKurz = ENtk.enGoalsV5p
            Case ENtk.enGoalsV5p : FceDejDoplKurz = ENtk.enGoalsM5p
            Case ENtk.enGoalsM5t : FceDejDoplKurz = ENtk.enGoalsV5t
            Case ENtk.enGoalsV5t : FceDejDoplKurz = ENtk.enGoalsM5t
            Case ENtk.enGoalsN5_ : FceDejDoplKurz = ENtk.enGoalsR5_
            Case ENtk.enGoalsM6_ : FceDejDoplKurz = ENtk.enGoalsV6_
            Case ENtk.enGoalsR6_ : FceDejDoplKurz = ENtk.enGoalsN6_
            Case ENtk.enGoalsV6_ : FceDejDoplKurz = ENtk.enGoalsM6_
            Case ENtk.enGoalsM6c : FceDejDoplKurz = ENtk.enGoalsV6c
            Case ENtk.enGoalsV6c : FceDejDoplKurz = ENtk.enGoalsM6c
            Case ENtk.enGoalsM6p : FceDejDoplKurz = ENtk.enGoalsV6p
            Case ENtk.enGoalsV6p : FceDejDoplKurz = ENtk.enGoalsM6p
            Case ENtk.enGoalsM6t : FceDejDoplKurz = ENtk.enGoalsV6t
            Case ENtk.enGoalsV6t : FceDejDoplKurz = ENtk.enGoalsM6t
            Case ENtk.enGoalsN6_ : FceDejDoplKurz = ENtk.enGoalsR6_

            ' Numbers 7 to 9 list only the _ and p endings for M and V, plus the R and N couple,
            ' six lines per level. Any c or t value at these numbers is not named and returns 0
            ' through Case Else.
            Case ENtk.enGoalsM7_ : FceDejDoplKurz = ENtk.enGoalsV7_
            Case ENtk.enGoalsR7_ : FceDejDoplKurz = ENtk.enGoalsN7_
            Case ENtk.enGoalsV7_ : FceDejDoplKurz = ENtk.enGoalsM7_
            Case ENtk.enGoalsM7p : FceDejDoplKurz = ENtk.enGoalsV7p
            Case ENtk.enGoalsV7p : FceDejDoplKurz = ENtk.enGoalsM7p
            Case ENtk.enGoalsN7_ : FceDejDoplKurz = ENtk.enGoalsR7_

            ' Number 8 has the same six-line shape as number 7: enGoalsM8p gives enGoalsV8p, and
            ' back.
            Case ENtk.enGoalsM8_ : FceDejDoplKurz = ENtk.enGoalsV8_
            Case ENtk.enGoalsR8_ : FceDejDoplKurz = ENtk.enGoalsN8_
            Case ENtk.enGoalsV8_ : FceDejDoplKurz = ENtk.enGoalsM8_
            Case ENtk.enGoalsM8p : FceDejDoplKurz = ENtk.enGoalsV8p
            Case ENtk.enGoalsV8p : FceDejDoplKurz = ENtk.enGoalsM8p
            Case ENtk.enGoalsN8_ : FceDejDoplKurz = ENtk.enGoalsR8_

            ' Number 9 is the last goals number listed. Any goals value with a higher number is
            ' not named and returns 0.
            Case ENtk.enGoalsM9_ : FceDejDoplKurz = ENtk.enGoalsV9_
            Case ENtk.enGoalsR9_ : FceDejDoplKurz = ENtk.enGoalsN9_
            Case ENtk.enGoalsV9_ : FceDejDoplKurz = ENtk.enGoalsM9_
            Case ENtk.enGoalsM9p : FceDejDoplKurz = ENtk.enGoalsV9p
            Case ENtk.enGoalsV9p : FceDejDoplKurz = ENtk.enGoalsM9p
            Case ENtk.enGoalsN9_ : FceDejDoplKurz = ENtk.enGoalsR9_

            ' These three goal values are named but given 0, the same result Case Else would give,
            ' so deleting these lines would not change what callers receive. To give one of them a
            ' counterpart, replace its 0 here and add the reverse line for its partner.
            Case ENtk.enGoals1_2 : FceDejDoplKurz = 0
            Case ENtk.enGoals2_3 : FceDejDoplKurz = 0
            Case ENtk.enGoals3_4 : FceDejDoplKurz = 0

            ' Any value not named above returns 0, so callers must check for 0 before using the
            ' result as a bet type. If ENtk has a member whose value is 0, a result of 0 cannot be
            ' told apart from that member.
            Case Else : FceDejDoplKurz = 0
        End Select
    End Function
End Module
