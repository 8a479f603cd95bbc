Imports ZalteVik.modKurzyRutiny.ENtk
Imports ZalteVik.modClipDownImpo.enDosadHodKurTyp
Imports bc = ZalteVik.modBookExchCurr


Partial Public Class frmMDIoddsZobZal
    Inherits Form

#Region " Podprogramy zpracování "


    ''' <summary>
    ''' Appends rows for one exchange to wcTabGrid according to shTAB_Ind: 0, 1, 2 or 3 each selects
    ''' one independent branch, and any other value adds no row. The method only appends and never
    ''' clears or removes rows, so calling it twice for the same exchange and tab adds a second copy
    ''' of every row. Every row built directly here follows the same pattern: AddSR, then index
    ''' CountSR - 1, then cells written by column number.
    ''' </summary>
    Private Sub SubZpracBL_ExchanToWcTabGrid(ByVal shTAB_Ind As Short, ByVal st_EXCH As String)
        Dim lgRadekWcGri As Long
        ' Local alias of the form's wcTabGrid. Every AddSR, CountSR and Item call below works on
        ' that shared grid, as do the helper subs called from the handicap and goal branches.
        Dim wcGrid As wc_PoleSR = wcTabGrid
        Dim shCislExchan As Short
        Dim stNazeExchan As String = ""

        ' The exchange number comes from bc.FceIndBooExc, given st_EXCH with a leading "-". That
        ' Short is written as text into column 1 of every row. It is also passed to
        ' bc.FceSazKanNazZkr4 to build the "-"-prefixed name in column 2.
        shCislExchan = bc.FceIndBooExc("-" & st_EXCH, stNazeExchan)

        ' Tab 0 adds up to two rows of six prices, read from entries 38 to 43. Each row has its
        ' own gate function, and both gates receive the same six enKon arguments.
        If shTAB_Ind = 0 Then 'Se zost Kurzy

            '** Od 2015-12-10 se Počítá Exchange a to i Pokud je =====================================
            If FceAsp1BLaExchan(enKon1, enKon0, enKon2, enKon10, enKon02, enKon12) Then
                'Přidá se nový řádek do gridu
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                'Vepíšu texty do příslušných sloupců
                With wcGrid
                    ' Columns 1 and 2 identify the exchange on this row, written the same way as
                    ' on every other row the method adds.
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    .Item(3, lgRadekWcGri) = "Bac/Lay"
                    .Item(4, lgRadekWcGri) = ""
                    ' Each cell takes the price at (i, 0) of arBLaExchan together with the
                    ' arBLoExchan entry at the same index i, so column = index − 33 (38→5, 43→10).
                    ' The first three cells use enDosKurzBacHod and the last three (from column 8)
                    ' use enDosKurzLapHod.
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(38, 0), enDosKurzBacHod, arBLoExchan(38))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(39, 0), enDosKurzBacHod, arBLoExchan(39))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(40, 0), enDosKurzBacHod, arBLoExchan(40))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(41, 0), enDosKurzLapHod, arBLoExchan(41))
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(42, 0), enDosKurzLapHod, arBLoExchan(42))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(43, 0), enDosKurzLapHod, arBLoExchan(43))
                    ' Columns 11, 12, 20, 22 and 0 are set to empty text explicitly. Columns 13 to
                    ' 19 are not written on this row.
                    .Item(11, lgRadekWcGri) = ""
                    .Item(12, lgRadekWcGri) = ""
                    .Item(20, lgRadekWcGri) = ""
                    ' Column 21 stores the row's own index as text. For example, if the grid held
                    ' three rows before AddSR, CountSR becomes 4 and this cell is "3".
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                End With '....._With_gridu_.()
            End If

            ' The second tab-0 row has its own gate and reads the other array pair, ar_BlExchan
            ' with aroBlExchan. Either row can therefore appear without the other.
            If FceAsp1_BlExchan(enKon1, enKon0, enKon2, enKon10, enKon02, enKon12) Then
                'Přidá se nový řádek do gridu
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                'Vepíšu texty do příslušných sloupců
                With wcGrid
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    .Item(3, lgRadekWcGri) = "->B/->L"
                    .Item(4, lgRadekWcGri) = ""
                    ' Here the kinds run the other way from the row above: enDosKurzLanHod for
                    ' columns 5 to 7 and enDosKurzBanHod for columns 8 to 10. The index-to-column
                    ' mapping is unchanged (38→5 … 43→10).
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(38, 0), enDosKurzLanHod, aroBlExchan(38))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(39, 0), enDosKurzLanHod, aroBlExchan(39))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(40, 0), enDosKurzLanHod, aroBlExchan(40))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(41, 0), enDosKurzBanHod, aroBlExchan(41))
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(42, 0), enDosKurzBanHod, aroBlExchan(42))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(43, 0), enDosKurzBanHod, aroBlExchan(43))
                    .Item(11, lgRadekWcGri) = ""
                    .Item(12, lgRadekWcGri) = ""
                    .Item(20, lgRadekWcGri) = ""
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                End With '....._With_gridu_.()
            End If
        End If

        ' Tab 1 delegates every line to SubHandBacLayExchan1, passing the exchange number, a row
        ' label and the enKon values for that line. Rows come out in the order of these calls.
        If shTAB_Ind = 1 Then 'Ho-Ha

            ' The whole-number lines (3:0, 2:0, 1:0 and the mirrored 0:1, 0:2, 0:3) pass eight
            ' enKon values. The quarter and half lines pass only two.
            SubHandBacLayExchan1(shCislExchan, "Y3:0", enKonH30_1, enKonH30_2, enKonH301, enKonH300, enKonH302, enKonH3010, enKonH3002, enKonH3012)
            SubHandBacLayExchan1(shCislExchan, "X2,75:0", enKonHu0_1, enKonHu0_2)
            SubHandBacLayExchan1(shCislExchan, "W2,5:0", enKonHc0_1, enKonHc0_2)
            SubHandBacLayExchan1(shCislExchan, "V2,25:0", enKonHt0_1, enKonHt0_2)
            SubHandBacLayExchan1(shCislExchan, "U2:0", enKonH20_1, enKonH20_2, enKonH201, enKonH200, enKonH202, enKonH2010, enKonH2002, enKonH2012)
            SubHandBacLayExchan1(shCislExchan, "T1,75:0", enKonHs0_1, enKonHs0_2)
            SubHandBacLayExchan1(shCislExchan, "S1,5:0", enKonHb0_1, enKonHb0_2)
            SubHandBacLayExchan1(shCislExchan, "R1,25:0", enKonHr0_1, enKonHr0_2)
            SubHandBacLayExchan1(shCislExchan, "Q1:0", enKonH10_1, enKonH10_2, enKonH101, enKonH100, enKonH102, enKonH1010, enKonH1002, enKonH1012)
            SubHandBacLayExchan1(shCislExchan, "P0,75:0", enKonHq0_1, enKonHq0_2)
            SubHandBacLayExchan1(shCislExchan, "O0,5:0", enKonHa0_1, enKonHa0_2)
            SubHandBacLayExchan1(shCislExchan, "N0,25:0", enKonHp0_1, enKonHp0_2)
            ' The label letters fall from Y at 3:0 to A at 0:3, one letter per line, and M0:0 sits
            ' in the middle. Keep the letter sequence unbroken if a line is added or removed.
            SubHandBacLayExchan1(shCislExchan, "M0:0", enKonH00_1, enKonH00_2)
            SubHandBacLayExchan1(shCislExchan, "L0:0,25", enKonH0p_1, enKonH0p_2)
            SubHandBacLayExchan1(shCislExchan, "K0:0,5", enKonH0a_1, enKonH0a_2)
            SubHandBacLayExchan1(shCislExchan, "J0:0,75", enKonH0q_1, enKonH0q_2)
            SubHandBacLayExchan1(shCislExchan, "I0:1", enKonH01_1, enKonH01_2, enKonH011, enKonH010, enKonH012, enKonH0110, enKonH0102, enKonH0112)
            SubHandBacLayExchan1(shCislExchan, "H0:1,25", enKonH0r_1, enKonH0r_2)
            SubHandBacLayExchan1(shCislExchan, "G0:1,5", enKonH0b_1, enKonH0b_2)
            SubHandBacLayExchan1(shCislExchan, "F0:1,75", enKonH0s_1, enKonH0s_2)
            SubHandBacLayExchan1(shCislExchan, "E0:2", enKonH02_1, enKonH02_2, enKonH021, enKonH020, enKonH022, enKonH0210, enKonH0202, enKonH0212)
            SubHandBacLayExchan1(shCislExchan, "D0:2,25", enKonH0t_1, enKonH0t_2)
            SubHandBacLayExchan1(shCislExchan, "C0:2,5", enKonH0c_1, enKonH0c_2)
            SubHandBacLayExchan1(shCislExchan, "B0:2,75", enKonH0u_1, enKonH0u_2)
            SubHandBacLayExchan1(shCislExchan, "A0:3", enKonH03_1, enKonH03_2, enKonH031, enKonH030, enKonH032, enKonH0310, enKonH0302, enKonH0312)

        End If

        ' Tab 2 fills columns 4 to 20 from two index sets per array. The "=" rows carry the 17
        ' entries tested in each gate. The "#" rows carry entries 3 to 9, 16 and the
        ' byTabGridSlo10… to …18 constants.
        If shTAB_Ind = 2 Then 'Kraj

            ' The gate passes if any of the 17 "=" entries of arBLaExchan is above zero. It does
            ' not look at the "#" entries, so the Lay row below is added whenever the Bac row is,
            ' even if all its own prices are zero.
            If arBLaExchan(byTabGridSlo19sco3k3, 0) > 0 OrElse arBLaExchan(byTabGridSlo20scoJIN, 0) > 0 OrElse arBLaExchan(byTabGridSlo21idRaWC, 0) > 0 OrElse _
                    arBLaExchan(byTabGridSlo22stSeznIdAut, 0) > 0 OrElse arBLaExchan(byTabGridSloPoc, 0) > 0 _
                    OrElse arBLaExchan(24, 0) > 0 OrElse arBLaExchan(25, 0) > 0 OrElse arBLaExchan(26, 0) > 0 OrElse arBLaExchan(27, 0) > 0 OrElse arBLaExchan(28, 0) > 0 _
                    OrElse arBLaExchan(29, 0) > 0 OrElse arBLaExchan(30, 0) > 0 OrElse arBLaExchan(31, 0) > 0 OrElse arBLaExchan(32, 0) > 0 OrElse arBLaExchan(33, 0) > 0 _
                    OrElse arBLaExchan(34, 0) > 0 OrElse arBLaExchan(35, 0) > 0 Then
                'Přidá se nový řádek do gridu
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                'Vepíšu texty do příslušných sloupců
                With wcGrid
                    ' This row carries arBLaExchan prices on the gate's index set, all of kind
                    ' enDosKurzBacHod.
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    ' Rows whose label ends in "=" hold the gate's index set, and rows ending in
                    ' "#" hold the other set. The trailing marker is all that tells the two apart
                    ' in column 3.
                    .Item(3, lgRadekWcGri) = "Bac  ="
                    .Item(4, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo19sco3k3, 0), enDosKurzBacHod, arBLoExchan(byTabGridSlo19sco3k3))
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo20scoJIN, 0), enDosKurzBacHod, arBLoExchan(byTabGridSlo20scoJIN))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo21idRaWC, 0), enDosKurzBacHod, arBLoExchan(byTabGridSlo21idRaWC))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo22stSeznIdAut, 0), enDosKurzBacHod, arBLoExchan(byTabGridSlo22stSeznIdAut))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSloPoc, 0), enDosKurzBacHod, arBLoExchan(byTabGridSloPoc))
                    ' For the literal indices the mapping is column = index − 15: entry 24 goes to
                    ' column 9 and entry 35 to column 20. The named constants fill columns 4 to 8
                    ' before them.
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(24, 0), enDosKurzBacHod, arBLoExchan(24))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(25, 0), enDosKurzBacHod, arBLoExchan(25))
                    .Item(11, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(26, 0), enDosKurzBacHod, arBLoExchan(26))
                    .Item(12, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(27, 0), enDosKurzBacHod, arBLoExchan(27))
                    .Item(13, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(28, 0), enDosKurzBacHod, arBLoExchan(28))
                    .Item(14, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(29, 0), enDosKurzBacHod, arBLoExchan(29))
                    .Item(15, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(30, 0), enDosKurzBacHod, arBLoExchan(30))
                    .Item(16, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(31, 0), enDosKurzBacHod, arBLoExchan(31))
                    .Item(17, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(32, 0), enDosKurzBacHod, arBLoExchan(32))
                    .Item(18, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(33, 0), enDosKurzBacHod, arBLoExchan(33))
                    .Item(19, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(34, 0), enDosKurzBacHod, arBLoExchan(34))
                    ' Unlike the "#" rows, the "=" rows use column 20, because their index set has
                    ' 17 entries covering columns 4 to 20.
                    .Item(20, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(35, 0), enDosKurzBacHod, arBLoExchan(35))
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                End With '....._With_gridu_.()

                'Přidá se nový řádek do gridu
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                'Vepíšu texty do příslušných sloupců
                With wcGrid
                    ' The second row is added under the same gate as the Bac row above, with no
                    ' test of its own. It takes the "#" entries of arBLaExchan with
                    ' enDosKurzLapHod.
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    .Item(3, lgRadekWcGri) = "Lay  #"
                    ' For the literal indices on the "#" rows, column = index + 1: entry 3 goes to
                    ' column 4, entry 9 to column 10 and entry 16 to column 17.
                    .Item(4, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(3, 0), enDosKurzLapHod, arBLoExchan(3))
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(4, 0), enDosKurzLapHod, arBLoExchan(4))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(5, 0), enDosKurzLapHod, arBLoExchan(5))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(6, 0), enDosKurzLapHod, arBLoExchan(6))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(7, 0), enDosKurzLapHod, arBLoExchan(7))
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(8, 0), enDosKurzLapHod, arBLoExchan(8))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(9, 0), enDosKurzLapHod, arBLoExchan(9))
                    .Item(11, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo10kon12, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo10kon12))
                    .Item(12, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo11konP1, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo11konP1))
                    .Item(13, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo12konP2, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo12konP2))
                    .Item(14, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo13sco2k1, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo13sco2k1))
                    .Item(15, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo14sco2k2, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo14sco2k2))
                    .Item(16, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo15sco2k3, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo15sco2k3))
                    .Item(17, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(16, 0), enDosKurzLapHod, arBLoExchan(16))
                    .Item(18, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo17sco3k1, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo17sco3k1))
                    .Item(19, lgRadekWcGri) = FceKurzHrSgToHr33BLor(arBLaExchan(byTabGridSlo18sco3k2, 0), enDosKurzLapHod, arBLoExchan(byTabGridSlo18sco3k2))
                    ' The "#" set has only 16 entries, filling columns 4 to 19, so column 20 is
                    ' blanked.
                    .Item(20, lgRadekWcGri) = ""
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                End With '....._With_gridu_.()
            End If

            ' Same 17-entry "=" gate as above, but applied to ar_BlExchan. It controls both rows
            ' that follow.
            If ar_BlExchan(byTabGridSlo19sco3k3, 0) > 0 OrElse ar_BlExchan(byTabGridSlo20scoJIN, 0) > 0 OrElse ar_BlExchan(byTabGridSlo21idRaWC, 0) > 0 OrElse _
                    ar_BlExchan(byTabGridSlo22stSeznIdAut, 0) > 0 OrElse ar_BlExchan(byTabGridSloPoc, 0) > 0 _
                    OrElse ar_BlExchan(24, 0) > 0 OrElse ar_BlExchan(25, 0) > 0 OrElse ar_BlExchan(26, 0) > 0 OrElse ar_BlExchan(27, 0) > 0 OrElse ar_BlExchan(28, 0) > 0 _
                    OrElse ar_BlExchan(29, 0) > 0 OrElse ar_BlExchan(30, 0) > 0 OrElse ar_BlExchan(31, 0) > 0 OrElse ar_BlExchan(32, 0) > 0 OrElse ar_BlExchan(33, 0) > 0 _
                    OrElse ar_BlExchan(34, 0) > 0 OrElse ar_BlExchan(35, 0) > 0 Then
                'Přidá se nový řádek do gridu
                '-----------------------------------------------------------------------------------------------
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                'Vepíšu texty do příslušných sloupců
                With wcGrid
                    ' For this array the "#" row comes first and the "=" row second, the reverse
                    ' of the arBLaExchan pair. Each pair still keeps its own order within the
                    ' grid.
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    .Item(3, lgRadekWcGri) = "->B  #"
                    ' The "->B" row uses enDosKurzBanHod for every cell, paired with the
                    ' aroBlExchan entry at the same index. Columns follow the same index + 1
                    ' mapping as the Lay row.
                    .Item(4, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(3, 0), enDosKurzBanHod, aroBlExchan(3))
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(4, 0), enDosKurzBanHod, aroBlExchan(4))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(5, 0), enDosKurzBanHod, aroBlExchan(5))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(6, 0), enDosKurzBanHod, aroBlExchan(6))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(7, 0), enDosKurzBanHod, aroBlExchan(7))
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(8, 0), enDosKurzBanHod, aroBlExchan(8))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(9, 0), enDosKurzBanHod, aroBlExchan(9))
                    .Item(11, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo10kon12, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo10kon12))
                    .Item(12, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo11konP1, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo11konP1))
                    .Item(13, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo12konP2, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo12konP2))
                    .Item(14, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo13sco2k1, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo13sco2k1))
                    .Item(15, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo14sco2k2, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo14sco2k2))
                    .Item(16, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo15sco2k3, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo15sco2k3))
                    .Item(17, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(16, 0), enDosKurzBanHod, aroBlExchan(16))
                    .Item(18, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo17sco3k1, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo17sco3k1))
                    .Item(19, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo18sco3k2, 0), enDosKurzBanHod, aroBlExchan(byTabGridSlo18sco3k2))
                    .Item(20, lgRadekWcGri) = ""
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                    '------------------------------------------------------------------------------------------------------------------
                End With '....._With_gridu_.()
                ' A second row is added without re-checking, because the gate above already covers
                ' both ->B and ->L.
                wcGrid.AddSR()
                'Získám pořadové číslo nového řádku
                lgRadekWcGri = wcGrid.CountSR - 1
                With wcGrid
                    .Item(1, lgRadekWcGri) = CStr(shCislExchan)
                    .Item(2, lgRadekWcGri) = "-" & bc.FceSazKanNazZkr4(shCislExchan)
                    ' The "->L" row takes the gate's 17 entries with enDosKurzLanHod, using the
                    ' same column = index − 15 mapping for 24 to 35.
                    .Item(3, lgRadekWcGri) = "->L  ="
                    .Item(4, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo19sco3k3, 0), enDosKurzLanHod, aroBlExchan(byTabGridSlo19sco3k3))
                    .Item(5, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo20scoJIN, 0), enDosKurzLanHod, aroBlExchan(byTabGridSlo20scoJIN))
                    .Item(6, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo21idRaWC, 0), enDosKurzLanHod, aroBlExchan(byTabGridSlo21idRaWC))
                    .Item(7, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSlo22stSeznIdAut, 0), enDosKurzLanHod, aroBlExchan(byTabGridSlo22stSeznIdAut))
                    .Item(8, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(byTabGridSloPoc, 0), enDosKurzLanHod, aroBlExchan(byTabGridSloPoc))
                    .Item(9, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(24, 0), enDosKurzLanHod, aroBlExchan(24))
                    .Item(10, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(25, 0), enDosKurzLanHod, aroBlExchan(25))
                    .Item(11, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(26, 0), enDosKurzLanHod, aroBlExchan(26))
                    .Item(12, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(27, 0), enDosKurzLanHod, aroBlExchan(27))
                    .Item(13, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(28, 0), enDosKurzLanHod, aroBlExchan(28))
                    .Item(14, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(29, 0), enDosKurzLanHod, aroBlExchan(29))
                    .Item(15, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(30, 0), enDosKurzLanHod, aroBlExchan(30))
                    .Item(16, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(31, 0), enDosKurzLanHod, aroBlExchan(31))
                    .Item(17, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(32, 0), enDosKurzLanHod, aroBlExchan(32))
                    .Item(18, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(33, 0), enDosKurzLanHod, aroBlExchan(33))
                    .Item(19, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(34, 0), enDosKurzLanHod, aroBlExchan(34))
                    .Item(20, lgRadekWcGri) = FceKurzHrSgToHr33BLor(ar_BlExchan(35, 0), enDosKurzLanHod, aroBlExchan(35))
                    .Item(21, lgRadekWcGri) = CStr(lgRadekWcGri)
                    .Item(22, lgRadekWcGri) = ""
                    .Item(0, lgRadekWcGri) = ""
                End With '....._With_gridu_.()
            End If
        End If


        ' Tab 3 delegates each goal line to SubGoa_BacLayExchan3. It passes the exchange number, a
        ' label, an enGoalsM/enGoalsV pair, a "Y"/"N" flag and, on some rows, three more enums.
        ' Rows are produced in call order.
        If shTAB_Ind = 3 Then 'Goa

            ' Rows flagged "N" pass only their own M and V values, for example enGoalsM0p and
            ' enGoalsV0p for "A2:0,50".
            SubGoa_BacLayExchan3(shCislExchan, "A2:0,50", enGoalsM0p, enGoalsV0p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "A3:0,75", enGoalsM0t, enGoalsV0t, "N")

            ' Whole-number lines are flagged "Y" and add three values: the M of the half line
            ' below, an R value of the same number, and the V of the half line above. For "C0:2,0"
            ' these are enGoalsM1p (the M of "B2:1,50"), enGoalsR2_ and enGoalsV2p (the V of
            ' "C2:2,50").
            SubGoa_BacLayExchan3(shCislExchan, "B0:1,0", enGoalsM1_, enGoalsV1_, "Y", enGoalsM0p, enGoalsR1_, enGoalsV1p)
            SubGoa_BacLayExchan3(shCislExchan, "B1:1,25", enGoalsM1c, enGoalsV1c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "B2:1,50", enGoalsM1p, enGoalsV1p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "B3:1,75", enGoalsM1t, enGoalsV1t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "C0:2,0", enGoalsM2_, enGoalsV2_, "Y", enGoalsM1p, enGoalsR2_, enGoalsV2p)
            SubGoa_BacLayExchan3(shCislExchan, "C1:2,25", enGoalsM2c, enGoalsV2c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "C2:2,50", enGoalsM2p, enGoalsV2p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "C3:2,75", enGoalsM2t, enGoalsV2t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "D0:3,0", enGoalsM3_, enGoalsV3_, "Y", enGoalsM2p, enGoalsR3_, enGoalsV3p)
            SubGoa_BacLayExchan3(shCislExchan, "D1:3,25", enGoalsM3c, enGoalsV3c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "D2:3,50", enGoalsM3p, enGoalsV3p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "D3:3,75", enGoalsM3t, enGoalsV3t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "E0:4,0", enGoalsM4_, enGoalsV4_, "Y", enGoalsM3p, enGoalsR4_, enGoalsV4p)
            SubGoa_BacLayExchan3(shCislExchan, "E1:4,25", enGoalsM4c, enGoalsV4c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "E2:4,50", enGoalsM4p, enGoalsV4p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "E3:4,75", enGoalsM4t, enGoalsV4t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "F0:5,0", enGoalsM5_, enGoalsV5_, "Y", enGoalsM4p, enGoalsR5_, enGoalsV5p)
            SubGoa_BacLayExchan3(shCislExchan, "F1:5,25", enGoalsM5c, enGoalsV5c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "F2:5,50", enGoalsM5p, enGoalsV5p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "F3:5,75", enGoalsM5t, enGoalsV5t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "G0:6,0", enGoalsM6_, enGoalsV6_, "Y", enGoalsM5p, enGoalsR6_, enGoalsV6p)
            SubGoa_BacLayExchan3(shCislExchan, "G1:6,25", enGoalsM6c, enGoalsV6c, "N")
            SubGoa_BacLayExchan3(shCislExchan, "G2:6,50", enGoalsM6p, enGoalsV6p, "N")
            SubGoa_BacLayExchan3(shCislExchan, "G3:6,75", enGoalsM6t, enGoalsV6t, "N")

            SubGoa_BacLayExchan3(shCislExchan, "H0:7,0", enGoalsM7_, enGoalsV7_, "Y", enGoalsM6p, enGoalsR7_, enGoalsV7p)
            ' From 7 goals upward only the ",0" and ",50" lines exist. The label digits 1 and 3
            ' are skipped here, so "H2:7,50" follows "H0:7,0".
            SubGoa_BacLayExchan3(shCislExchan, "H2:7,50", enGoalsM7p, enGoalsV7p, "N")

            SubGoa_BacLayExchan3(shCislExchan, "I0:8,0", enGoalsM8_, enGoalsV8_, "Y", enGoalsM7p, enGoalsR8_, enGoalsV8p)
            SubGoa_BacLayExchan3(shCislExchan, "I2:8,50", enGoalsM8p, enGoalsV8p, "N")

            SubGoa_BacLayExchan3(shCislExchan, "J0:9,0", enGoalsM9_, enGoalsV9_, "Y", enGoalsM8p, enGoalsR9_, enGoalsV9p)
            SubGoa_BacLayExchan3(shCislExchan, "J2:9,50", enGoalsM9p, enGoalsV9p, "N")

            ' The range rows pass Nothing for the M and V arguments, which Visual Basic turns into
            ' the default value of each parameter's type. They supply three values in the same
            ' pattern as the whole-number lines. For "L0:2-3" these are enGoalsM1p, enGoals2_3 and
            ' enGoalsV3p.
            SubGoa_BacLayExchan3(shCislExchan, "K0:1-2", Nothing, Nothing, "N", enGoalsM0p, enGoals1_2, enGoalsV2p)
            SubGoa_BacLayExchan3(shCislExchan, "L0:2-3", Nothing, Nothing, "N", enGoalsM1p, enGoals2_3, enGoalsV3p)
            SubGoa_BacLayExchan3(shCislExchan, "M0:3-4", Nothing, Nothing, "N", enGoalsM2p, enGoals3_4, enGoalsV4p)

        End If


        ' This releases only the local alias. The form's wcTabGrid and all the rows added above
        ' stay as they are.
        wcGrid = Nothing

    End Sub


#End Region

End Class
