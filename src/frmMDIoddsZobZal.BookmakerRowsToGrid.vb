Imports ZalteVik.modKurzyRutiny.ENtk
Partial Public Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form

#Region "KurBooAktuTeam"
    '-------------------------------------------------------------------------------------------------------------------------------------------------------
    '----------------------- KurzyAktuTeam --------------KurzyAktuTeam ------------------------KurzyAktuTeam --------------------------------------------
    '-------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub SubZpracKurBookmaToWcTabGrid(ByVal shTAB_Ind As Short, ByVal st_BOOK As String)
        ' s holds the index of the grid row being filled; sh holds the bookmaker index that
        ' FceIndBooExc derives from st_BOOK, which every branch and helper receives.
        Dim s As Long, sh As Short
        ' All grid calls below go to wcTabGrid, through this With block, including those inside
        ' the helpers' branches.
        With wcTabGrid

            ' sh is computed once, before the table branches, so the row-building branches and the
            ' helper calls all use the same bookmaker index.
            sh = FceIndBooExc(st_BOOK, "")

            ' Each table index gets its own independent If rather than ElseIf; since shTAB_Ind
            ' holds a single value, at most one branch runs per call.
            If (shTAB_Ind = 0) Then
                ' Tab 0 adds a row only when FceAsp1kurBookma returns True for these eight price
                ' keys; on False the empty Then branch leaves the grid untouched.
                If Not FceAsp1kurBookma(enKon1, enKon0, enKon2, enKon10, enKon02, enKon12, _
                                         enKonP1, enKonP2) Then
                Else
                    ' The new row's index is taken as CountSR - 1, which relies on AddSR appending
                    ' the row at the end of the grid.
                    .AddSR()
                    s = .CountSR - 1

                    ' Column 1 gets the numeric bookmaker index, column 2 the text
                    ' FceSazKanNazZkr4 returns for it, column 3 the literal marker and column 4
                    ' stays empty.
                    .Cell(1, s) = sh
                    .Cell(2, s) = FceSazKanNazZkr4(sh)
                    .Cell(3, s) = "BOOK"
                    .Cell(4, s) = ""
                    ' Columns 5 to 12 take the eight keyed prices in the same order as the keys
                    ' passed to FceAsp1kurBookma, each read from position 0 of arKurBookma and
                    ' converted by FceKurzHrSgToHr33.
                    .Cell(5, s) = FceKurzHrSgToHr33(arKurBookma(enKon1, 0))
                    .Cell(6, s) = FceKurzHrSgToHr33(arKurBookma(enKon0, 0))
                    .Cell(7, s) = FceKurzHrSgToHr33(arKurBookma(enKon2, 0))
                    .Cell(8, s) = FceKurzHrSgToHr33(arKurBookma(enKon10, 0))
                    .Cell(9, s) = FceKurzHrSgToHr33(arKurBookma(enKon02, 0))
                    .Cell(10, s) = FceKurzHrSgToHr33(arKurBookma(enKon12, 0))
                    .Cell(11, s) = FceKurzHrSgToHr33(arKurBookma(enKonP1, 0))
                    .Cell(12, s) = FceKurzHrSgToHr33(arKurBookma(enKonP2, 0))

                    .Cell(20, s) = ""
                    ' The row's own index is stored as text in column 21, as it was at the moment
                    ' the row was added.
                    .Cell(21, s) = CStr(s)
                    .Cell(22, s) = ""
                    .Cell(0, s) = ""  ' nepouzita kolonka !!!!!!!!!!!!!!!!!
                End If
            End If

            ' Tab 1 passes each handicap line to SubHandKurBookma1 with a label and its price
            ' keys; the whole-number lines (3:0, 2:0, 1:0, 0:1, 0:2, 0:3) pass eight keys and
            ' every other line passes two.
            If (shTAB_Ind = 1) Then   '-------------------------------------------------------------------------------
                SubHandKurBookma1(sh, "Y3:0", enKonH30_1, enKonH30_2, enKonH301, enKonH300, _
                                  enKonH302, enKonH3010, enKonH3002, enKonH3012)
                ' Each label starts with its own letter, running from Y down to A over the 25
                ' calls, ahead of the line text.
                SubHandKurBookma1(sh, "X2,75:0", enKonHu0_1, enKonHu0_2)
                SubHandKurBookma1(sh, "W2,5:0", enKonHc0_1, enKonHc0_2)
                SubHandKurBookma1(sh, "V2,25:0", enKonHt0_1, enKonHt0_2)
                SubHandKurBookma1(sh, "U2:0", enKonH20_1, enKonH20_2, enKonH201, enKonH200, _
                                  enKonH202, enKonH2010, enKonH2002, enKonH2012)
                SubHandKurBookma1(sh, "T1,75:0", enKonHs0_1, enKonHs0_2)
                SubHandKurBookma1(sh, "S1,5:0", enKonHb0_1, enKonHb0_2)
                SubHandKurBookma1(sh, "R1,25:0", enKonHr0_1, enKonHr0_2)
                SubHandKurBookma1(sh, "Q1:0", enKonH10_1, enKonH10_2, enKonH101, enKonH100, _
                                  enKonH102, enKonH1010, enKonH1002, enKonH1012)
                SubHandKurBookma1(sh, "P0,75:0", enKonHq0_1, enKonHq0_2)
                SubHandKurBookma1(sh, "O0,5:0", enKonHa0_1, enKonHa0_2)
                SubHandKurBookma1(sh, "N0,25:0", enKonHp0_1, enKonHp0_2)
                SubHandKurBookma1(sh, "M0:0", enKonH00_1, enKonH00_2)
                SubHandKurBookma1(sh, "L0:0,25", enKonH0p_1, enKonH0p_2)
                SubHandKurBookma1(sh, "K0:0,5", enKonH0a_1, enKonH0a_2)
                SubHandKurBookma1(sh, "J0:0,75", enKonH0q_1, enKonH0q_2)
                SubHandKurBookma1(sh, "I0:1", enKonH01_1, enKonH01_2, enKonH011, enKonH010, _
                                  enKonH012, enKonH0110, enKonH0102, enKonH0112)
                SubHandKurBookma1(sh, "H0:1,25", enKonH0r_1, enKonH0r_2)
                SubHandKurBookma1(sh, "G0:1,5", enKonH0b_1, enKonH0b_2)
                SubHandKurBookma1(sh, "F0:1,75", enKonH0s_1, enKonH0s_2)
                SubHandKurBookma1(sh, "E0:2", enKonH02_1, enKonH02_2, enKonH021, enKonH020, _
                                  enKonH022, enKonH0210, enKonH0202, enKonH0212)
                SubHandKurBookma1(sh, "D0:2,25", enKonH0t_1, enKonH0t_2)
                SubHandKurBookma1(sh, "C0:2,5", enKonH0c_1, enKonH0c_2)
                SubHandKurBookma1(sh, "B0:2,75", enKonH0u_1, enKonH0u_2)
                SubHandKurBookma1(sh, "A0:3", enKonH03_1, enKonH03_2, enKonH031, enKonH030, _
                                  enKonH032, enKonH0310, enKonH0302, enKonH0312)
            End If

            If (shTAB_Ind = 2) Then   '-------------------------------------------------------------------------------
                ' Tab 2 builds a row only when at least one of slots 19 to 35 (position 0) is
                ' above zero; if all seventeen are zero or negative, the GoTo skips the row
                ' entirely.
                If (arKurBookma(19, 0) > 0 OrElse arKurBookma(20, 0) > 0 _
                    OrElse arKurBookma(21, 0) > 0 OrElse arKurBookma(22, 0) > 0 _
                    OrElse arKurBookma(23, 0) > 0 OrElse arKurBookma(24, 0) > 0 _
                    OrElse arKurBookma(25, 0) > 0 OrElse arKurBookma(26, 0) > 0 _
                    OrElse arKurBookma(27, 0) > 0 OrElse arKurBookma(28, 0) > 0 _
                    OrElse arKurBookma(29, 0) > 0 OrElse arKurBookma(30, 0) > 0 _
                    OrElse arKurBookma(31, 0) > 0 OrElse arKurBookma(32, 0) > 0 _
                    OrElse arKurBookma(33, 0) > 0 OrElse arKurBookma(34, 0) > 0 _
                    OrElse arKurBookma(35, 0) > 0) Then
                Else
                    ' M5000 lands on the tab 3 test, which is false here because shTAB_Ind is 2,
                    ' so this jump ends the method without adding a row.
                    GoTo M5000
                End If

                .AddSR()
                s = .CountSR - 1

                .Cell(1, s) = sh
                ' Unlike tab 0, column 2 gets st_BOOK as passed rather than the text derived from
                ' sh, and column 3 gets a different literal marker.
                .Cell(2, s) = st_BOOK
                .Cell(3, s) = "BOOK ="
                ' Slots 19 to 35 fill columns 4 to 20, so the column is always the slot minus 15;
                ' for example slot 27 goes to column 12.
                .Cell(4, s) = FceKurzHrSgToHr33(arKurBookma(19, 0))
                .Cell(5, s) = FceKurzHrSgToHr33(arKurBookma(20, 0))
                .Cell(6, s) = FceKurzHrSgToHr33(arKurBookma(21, 0))
                .Cell(7, s) = FceKurzHrSgToHr33(arKurBookma(22, 0))
                .Cell(8, s) = FceKurzHrSgToHr33(arKurBookma(23, 0))

                .Cell(9, s) = FceKurzHrSgToHr33(arKurBookma(24, 0))
                .Cell(10, s) = FceKurzHrSgToHr33(arKurBookma(25, 0))
                .Cell(11, s) = FceKurzHrSgToHr33(arKurBookma(26, 0))
                .Cell(12, s) = FceKurzHrSgToHr33(arKurBookma(27, 0))
                .Cell(13, s) = FceKurzHrSgToHr33(arKurBookma(28, 0))
                .Cell(14, s) = FceKurzHrSgToHr33(arKurBookma(29, 0))
                .Cell(15, s) = FceKurzHrSgToHr33(arKurBookma(30, 0))
                .Cell(16, s) = FceKurzHrSgToHr33(arKurBookma(31, 0))
                .Cell(17, s) = FceKurzHrSgToHr33(arKurBookma(32, 0))
                .Cell(18, s) = FceKurzHrSgToHr33(arKurBookma(33, 0))
                .Cell(19, s) = FceKurzHrSgToHr33(arKurBookma(34, 0))
                .Cell(20, s) = FceKurzHrSgToHr33(arKurBookma(35, 0))

                ' Column 20 already holds the price from slot 35 in this table, so only columns 21
                ' and 22 receive the row index and the blank.
                .Cell(21, s) = CStr(s)
                .Cell(22, s) = ""
                .Cell(0, s) = ""  ' nepouzita kolonka !!!!!!!!!!!!!!!!!
            End If
' Jump target for the tab 2 skip; placed before the tab 3 test so that both paths out of tab 2
' meet here.
M5000:
            If (shTAB_Ind = 3) Then   '-------------------------------------------------------------------------------

                ' Tab 3 calls SubGoa_KurBookma3 once per goal line with a label, two price keys
                ' and a Y or N flag; the calls marked N here pass only those five arguments.
                SubGoa_KurBookma3(sh, "A2:0,50", enGoalsM0p, enGoalsV0p, "N")
                SubGoa_KurBookma3(sh, "A3:0,75", enGoalsM0t, enGoalsV0t, "N")
                SubGoa_KurBookma3(sh, "B0:1,0", enGoalsM1_, enGoalsV1_, "Y", enGoalsM0p, enGoalsR1_, enGoalsV1p)
                SubGoa_KurBookma3(sh, "B1:1,25", enGoalsM1c, enGoalsV1c, "N")
                SubGoa_KurBookma3(sh, "B2:1,50", enGoalsM1p, enGoalsV1p, "N")
                SubGoa_KurBookma3(sh, "B3:1,75", enGoalsM1t, enGoalsV1t, "N")
                SubGoa_KurBookma3(sh, "C0:2,0", enGoalsM2_, enGoalsV2_, "Y", enGoalsM1p, enGoalsR2_, enGoalsV2p)
                SubGoa_KurBookma3(sh, "C1:2,25", enGoalsM2c, enGoalsV2c, "N")
                SubGoa_KurBookma3(sh, "C2:2,50", enGoalsM2p, enGoalsV2p, "N")
                SubGoa_KurBookma3(sh, "C3:2,75", enGoalsM2t, enGoalsV2t, "N")
                SubGoa_KurBookma3(sh, "D0:3,0", enGoalsM3_, enGoalsV3_, "Y", enGoalsM2p, enGoalsR3_, enGoalsV3p)
                SubGoa_KurBookma3(sh, "D1:3,25", enGoalsM3c, enGoalsV3c, "N")
                SubGoa_KurBookma3(sh, "D2:3,50", enGoalsM3p, enGoalsV3p, "N")
                SubGoa_KurBookma3(sh, "D3:3,75", enGoalsM3t, enGoalsV3t, "N")
                SubGoa_KurBookma3(sh, "E0:4,0", enGoalsM4_, enGoalsV4_, "Y", enGoalsM3p, enGoalsR4_, enGoalsV4p)
                SubGoa_KurBookma3(sh, "E1:4,25", enGoalsM4c, enGoalsV4c, "N")
                SubGoa_KurBookma3(sh, "E2:4,50", enGoalsM4p, enGoalsV4p, "N")
                SubGoa_KurBookma3(sh, "E3:4,75", enGoalsM4t, enGoalsV4t, "N")
                SubGoa_KurBookma3(sh, "F0:5,0", enGoalsM5_, enGoalsV5_, "Y", enGoalsM4p, enGoalsR5_, enGoalsV5p)
                SubGoa_KurBookma3(sh, "F1:5,25", enGoalsM5c, enGoalsV5c, "N")
                SubGoa_KurBookma3(sh, "F2:5,50", enGoalsM5p, enGoalsV5p, "N")
                SubGoa_KurBookma3(sh, "F3:5,75", enGoalsM5t, enGoalsV5t, "N")
                SubGoa_KurBookma3(sh, "G0:6,0", enGoalsM6_, enGoalsV6_, "Y", enGoalsM5p, enGoalsR6_, enGoalsV6p)
                SubGoa_KurBookma3(sh, "G1:6,25", enGoalsM6c, enGoalsV6c, "N")
                SubGoa_KurBookma3(sh, "G2:6,50", enGoalsM6p, enGoalsV6p, "N")
                SubGoa_KurBookma3(sh, "G3:6,75", enGoalsM6t, enGoalsV6t, "N")
                SubGoa_KurBookma3(sh, "H0:7,0", enGoalsM7_, enGoalsV7_, "Y", enGoalsM6p, enGoalsR7_, enGoalsV7p)
                ' From 7 goals upward only whole and half lines are passed; the label jumps from
                ' H0 to H2, with no 1 or 3 suffix.
                SubGoa_KurBookma3(sh, "H2:7,50", enGoalsM7p, enGoalsV7p, "N")
                SubGoa_KurBookma3(sh, "I0:8,0", enGoalsM8_, enGoalsV8_, "Y", enGoalsM7p, enGoalsR8_, enGoalsV8p)
                SubGoa_KurBookma3(sh, "I2:8,50", enGoalsM8p, enGoalsV8p, "N")
                SubGoa_KurBookma3(sh, "J0:9,0", enGoalsM9_, enGoalsV9_, "Y", enGoalsM8p, enGoalsR9_, enGoalsV9p)
                SubGoa_KurBookma3(sh, "J2:9,50", enGoalsM9p, enGoalsV9p, "N")

                ' The three range lines pass 0 for both main keys with flag N, plus three keys:
                ' enGoalsM of the lower bound minus a half, the range key, and enGoalsV of the
                ' upper bound plus a half; for 1-2 these are enGoalsM0p, enGoals1_2 and
                ' enGoalsV2p.
                SubGoa_KurBookma3(sh, "K0:1-2", 0, 0, "N", enGoalsM0p, enGoals1_2, enGoalsV2p)
                SubGoa_KurBookma3(sh, "L0:2-3", 0, 0, "N", enGoalsM1p, enGoals2_3, enGoalsV3p)
                SubGoa_KurBookma3(sh, "M0:3-4", 0, 0, "N", enGoalsM2p, enGoals3_4, enGoalsV4p)
            End If
            '----------------------------------------------------------------------------------------------------
            '*******   *******   *******   *******   *******   *******   *******   *******   *******   *******   
            '----------------------------------------------------------------------------------------------------
        End With
    End Sub

#End Region

End Class
