Partial Public Class frmMDIoddsZobZal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends up to two rows to wcTabGrid for one bookmaker/exchange index and one handicap text:
    ''' a "Bac/Lay" row when FceAsp1BLaExchan is True and a "-&gt;B/-&gt;L" row when
    ''' FceAsp1_BlExchan is True. enTK1..enTK8 fill columns 5..12 in order. An enTK of 0 leaves its
    ''' column unset; for example, enTK3 = 0 leaves column 7 empty.
    ''' </summary>
    Private Sub SubHandBacLayExchan1(ByVal shIND_SazKan As Int16, ByVal stHAND As String, _
                                     ByVal enTK1 As ENtk, ByVal enTK2 As ENtk, Optional ByVal enTK3 As ENtk = 0, Optional ByVal enTK4 As ENtk = 0, _
                                     Optional ByVal enTK5 As ENtk = 0, Optional ByVal enTK6 As ENtk = 0, Optional ByVal enTK7 As ENtk = 0, Optional ByVal enTK8 As ENtk = 0)
        'BAC / LAY
        With Me.wcTabGrid
            ' Both checks run before AddSR, so no half-filled row is left in the grid when they
            ' return False.
            If FceAsp1BLaExchan(enTK1, enTK2, enTK3, enTK4, enTK5, enTK6, enTK7, enTK8) Then
                .AddSR()
                ' AddSR appends at the end, so CountSR - 1 is the new row. The same number is
                ' stored in column 21.
                Dim loV_NovRadek As Long = .CountSR - 1     'posledni radek

                ' Column 1 is the index that the export and the separator functions later use to
                ' get the full name and the exchange flag.
                .Item(1, loV_NovRadek) = shIND_SazKan
                .Item(2, loV_NovRadek) = "-" & FceSazKanNazZkr4(shIND_SazKan)
                ' The sort-key functions read character 6 of this text. For "Bac/Lay" that
                ' character is "a", and for "->B/->L" it is ">". This keeps the two rows of the
                ' same exchange next to each other but apart.
                .Item(3, loV_NovRadek) = "Bac/Lay"
                .Item(4, loV_NovRadek) = stHAND

                'VYNECHAVKY !!! DULEZITE PRO PRIRAZ.KURZU do VYSTUP.DN
                'enTK=0 - pokud v danem typu kurz neni, TAK VYNECHAT !!!
                'jak: Kurz Bacler/HOME        =arBLASORT(EN_TYPKUR,0)
                'jak: Kurz Bac1/Hom           =arBLASORT(EN_TYPKUR,1)-a tak pokud existuje backlay tak jen 1., 2.rada NE, JEN 0. rada,
                'bez rozliseni zda EXIST kurz 1.rady u HOME,AWAY,DRAW. Existuje tez DRAW FAKTICKY KURZ.
                'Tom to cerpam pres pomoc.promennou arBlExchan obsazovanou primo v prislusne fci.
                'TAKZE JEN CELA ORIENTACE NA POMOC.arBlExchan .
                If enTK1 Then .Item(5, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK1, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK1))
                If enTK2 Then .Item(6, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK2, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK2))
                If enTK3 Then .Item(7, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK3, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK3))
                If enTK4 Then .Item(8, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK4, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK4))

                ' enTK5 is the last slot filled with the enDosKurzBacHod kind.
                If enTK5 Then .Item(9, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK5, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK5))

                ' Slots 6 to 8 (columns 10 to 12) use the enDosKurzLapHod kind in place of the
                ' back kind used for columns 5 to 9.
                If enTK6 Then .Item(10, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK6, 0), enDosadHodKurTyp.enDosKurzLapHod, arBLoExchan(enTK6))
                If enTK7 Then .Item(11, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK7, 0), enDosadHodKurTyp.enDosKurzLapHod, arBLoExchan(enTK7))
                If enTK8 Then .Item(12, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK8, 0), enDosadHodKurTyp.enDosKurzLapHod, arBLoExchan(enTK8))

                .Item(20, loV_NovRadek) = ""    'fce TridaSloupce vyuziva posl.sloupec ke zruseni celeho radku pro trideni !!! (takze musi byt i prazdny)
                .Item(21, loV_NovRadek) = loV_NovRadek  'TEC. ORDER BY

                Me.wcTabGrid(0, loV_NovRadek) = ""    'TRI 1 sloupec - triditko, plni se pred trideni
            End If

            'BACK / LAY
            If FceAsp1_BlExchan(enTK1, enTK2, enTK3, enTK4, enTK5, enTK6, enTK7, enTK8) Then
                ' This check does not depend on the first one, so one call can add both rows. When
                ' both are added, the "Bac/Lay" row always comes first.
                .AddSR()
                Dim loV_NovRadek As Long = .CountSR - 1     'posledni radek

                .Item(1, loV_NovRadek) = shIND_SazKan
                ' Uses FceSazKanNazZkr5 with no "-" prefix, unlike the "Bac/Lay" row.
                .Item(2, loV_NovRadek) = FceSazKanNazZkr5(shIND_SazKan)
                .Item(3, loV_NovRadek) = "->B/->L"
                .Item(4, loV_NovRadek) = stHAND

                ' Columns 5 to 9 of this row use the enDosKurzLanHod kind with ar_BlExchan and
                ' aroBlExchan.
                If enTK1 Then .Item(5, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK1, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK1))
                If enTK2 Then .Item(6, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK2, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK2))
                If enTK3 Then .Item(7, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK3, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK3))
                If enTK4 Then .Item(8, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK4, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK4))
                If enTK5 Then .Item(9, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK5, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK5))

                ' Columns 10 to 12 use the enDosKurzBanHod kind.
                If enTK6 Then .Item(10, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK6, 0), enDosadHodKurTyp.enDosKurzBanHod, aroBlExchan(enTK6))
                If enTK7 Then .Item(11, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK7, 0), enDosadHodKurTyp.enDosKurzBanHod, aroBlExchan(enTK7))
                If enTK8 Then .Item(12, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK8, 0), enDosadHodKurTyp.enDosKurzBanHod, aroBlExchan(enTK8))

                .Item(20, loV_NovRadek) = ""    'fce TridaSloupce vyuziva posl.sloupec ke zruseni celeho radku pro trideni !!! (takze musi byt i prazdny)
                .Item(21, loV_NovRadek) = loV_NovRadek  'TEC. ORDER BY

                Me.wcTabGrid(0, loV_NovRadek) = ""    'TRI 1 sloupec - triditko, plni se pred trideni
            End If
        End With
    End Sub

    ''' <summary>
    ''' Variant for goal markets with five odds slots. Column 6 holds the stBack_YN text, so enTK1
    ''' goes to column 5 and enTK2..enTK5 go to columns 7 to 10. For the enGoals1_2, enGoals2_3 and
    ''' enGoals3_4 lines, only enTK4 decides whether a row is created.
    ''' </summary>
    Private Sub SubGoa_BacLayExchan3(ByVal shIND_SazKan As Int16, ByVal stGOA_ As String, _
                                     ByVal enTK1 As ENtk, ByVal enTK2 As ENtk, ByVal stBack_YN As String, Optional ByVal enTK3 As ENtk = 0, Optional ByVal enTK4 As ENtk = 0, Optional ByVal enTK5 As ENtk = 0)
        ' Holds the check result first for the "Bac/Lay" row and then for the "->B/->L" row.
        Dim boVytvoritRadek As Boolean
        'BAC / LAY
        With Me.wcTabGrid
            ' For these three goal lines, the other slots still fill their columns if they are
            ' nonzero; they just do not take part in the existence check.
            If enTK4 = ENtk.enGoals1_2 OrElse enTK4 = ENtk.enGoals2_3 OrElse enTK4 = ENtk.enGoals3_4 Then
                boVytvoritRadek = FceAsp1BLaExchan(enTK4, 0, 0, 0, 0, 0, 0, 0)
            Else
                boVytvoritRadek = FceAsp1BLaExchan(enTK1, enTK2, enTK3, enTK4, enTK5, 0, 0, 0)
            End If
            If boVytvoritRadek Then
                .AddSR()
                Dim loV_NovRadek As Long = .CountSR - 1     'posledni radek

                .Item(1, loV_NovRadek) = shIND_SazKan
                .Item(2, loV_NovRadek) = "-" & FceSazKanNazZkr4(shIND_SazKan)
                .Item(3, loV_NovRadek) = "Bac/Lay"
                .Item(4, loV_NovRadek) = stGOA_

                'VYNECHAVKY !!! DULEZITE PRO PRIRAZ.KURZU do VYSTUP.DN
                'enTK=0 - pokud v danem typu kurz neni, TAK VYNECHAT !!!
                'TAKZE JEN CELA ORIENTACE NA POMOC.arBlExchan .
                If enTK1 Then .Item(5, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK1, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK1))
                ' Stored as passed in. The export later turns it into the localized back word or
                ' "-" (see stBack).
                .Item(6, loV_NovRadek) = stBack_YN
                If enTK2 Then .Item(7, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK2, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK2))
                If enTK3 Then .Item(8, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK3, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK3))
                If enTK4 Then .Item(9, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK4, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK4))
                If enTK5 Then .Item(10, loV_NovRadek) = FceKurzHrSgToHr33BLor(arBLaExchan(enTK5, 0), enDosadHodKurTyp.enDosKurzBacHod, arBLoExchan(enTK5))


                ' The row number in column 21 keeps the order in which the rows were added.
                .Item(21, loV_NovRadek) = loV_NovRadek  'TEC. ORDER BY

                Me.wcTabGrid(0, loV_NovRadek) = ""    'TRI 1 sloupec - triditko, plni se pred trideni
            End If

            'BACK / LAY
            If enTK4 = ENtk.enGoals1_2 OrElse enTK4 = ENtk.enGoals2_3 OrElse enTK4 = ENtk.enGoals3_4 Then
                ' The same goal-line rule applies to the second row's check.
                boVytvoritRadek = FceAsp1_BlExchan(enTK4, 0, 0, 0, 0, 0, 0, 0)
            Else
                boVytvoritRadek = FceAsp1_BlExchan(enTK1, enTK2, enTK3, enTK4, enTK5, 0, 0, 0)
            End If
            If boVytvoritRadek Then
                .AddSR()
                Dim loV_NovRadek As Long = .CountSR - 1     'posledni radek

                .Item(1, loV_NovRadek) = shIND_SazKan
                .Item(2, loV_NovRadek) = FceSazKanNazZkr5(shIND_SazKan)
                .Item(3, loV_NovRadek) = "->B/->L"
                .Item(4, loV_NovRadek) = stGOA_

                If enTK1 Then .Item(5, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK1, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK1))
                ' The "->B/->L" row gets the same Back_YN value as the "Bac/Lay" row.
                .Item(6, loV_NovRadek) = stBack_YN
                If enTK2 Then .Item(7, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK2, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK2))
                If enTK3 Then .Item(8, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK3, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK3))
                If enTK4 Then .Item(9, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK4, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK4))
                If enTK5 Then .Item(10, loV_NovRadek) = FceKurzHrSgToHr33BLor(ar_BlExchan(enTK5, 0), enDosadHodKurTyp.enDosKurzLanHod, aroBlExchan(enTK5))


                .Item(21, loV_NovRadek) = loV_NovRadek  'TEC. ORDER BY

                Me.wcTabGrid(0, loV_NovRadek) = ""    'TRI 1 sloupec - triditko, plni se pred trideni
            End If
        End With
    End Sub

    ''' <summary>
    ''' Exports the grid into one work table. It shows the wait text, empties the chosen table,
    ''' writes a sort key into column 0 of every row, sorts the grid on that column, and inserts
    ''' each row with its sorted position and the marker "=". Separator rows get position 0 and the
    ''' marker "-". Last it reloads the table. When shSel_Index is not 0 to 3, no table is touched
    ''' and column 0 keeps its old contents before the sort.
    ''' </summary>
    Private Sub SubSortWcTab_EXPto_WorXxxN(ByVal shSel_Index As Int16, ByVal byTriN_AKT As Byte)
        'pro stejny kod jako EXPORT radek dle RAZENI TAB 0-3 DO TABULEK WorXxxN
        labCekejteProsim.Text = stCekejteProsim
        ' DoEvents lets the label repaint before the long export blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        Dim wc_For_RowSR As Long
        Dim loSR_rowCount As Long

        'VYMAZANI PRISLUSNE DATABAZOVE TABULKY
        Select Case shSel_Index
            Case 0      'TAB0 EXPORT DAT dle r.ZOBRAZ.TAB0
                ' Fill reloads the now empty table into the DataSet, so the in-memory table
                ' matches the database while rows are added straight through InsertQuery.
                _WorKon0TableAdapter.DeleteQuery_ALL()
                'ZNOVUNACTENI VYMAZANE TABULKY
                Me._WorKon0TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorKon0)
            Case 1      'TAB1 EXPORT DAT dle r.ZOBRAZ.TAB1
                _WorHan1TableAdapter.DeleteQuery_ALL()
                Me._WorHan1TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorHan1)
            Case 2      'TAB2 EXPORT DAT dle r.ZOBRAZ.TAB2
                _WorSco2TableAdapter.DeleteQuery_ALL()
                Me._WorSco2TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorSco2)
            Case 3      'TAB3 EXPORT DAT dle r.ZOBRAZ.TAB3
                _WorGoa3TableAdapter.DeleteQuery_ALL()
                Me._WorGoa3TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorGoa3)
            Case Else
                'nikdy nedat ELSE ... TAB3 EXPORT etc.
        End Select

        'pocet radku jednim volanim
        loSR_rowCount = wcTabGrid.CountSR()

        'TRIDICI SLOUPEC 0 PRO ORDER BY AKTUAL.TAB (PODLE r.ZOBRAZ + r.SESTUPNE)
        For wc_For_RowSR = 0 To loSR_rowCount - 1
            Dim shIND_SazKan As Int16 = wcTabGrid(1, wc_For_RowSR)
            Select Case shSel_Index
                Case 0      'TAB0 EXPORT DAT dle r.ZOBRAZ.TAB0. KONKR. TABULKA _WorKon0
                    ' Tab 0 passes an empty handicap, so the key gets no handicap prefix. The odds
                    ' column is byTrid0akt + 4; for example, 2 gives column 6.
                    Me.wcTabGrid(0, wc_For_RowSR) = _
                        FceTridSl0(byTrid0akt, FceSazKanNazZkr4(shIND_SazKan), shIND_SazKan, _
                               Me.wcTabGrid(3, wc_For_RowSR), "", Me.wcTabGrid(byTrid0akt + 4, wc_For_RowSR))
                Case 1      'TAB1 EXPORT DAT dle r.ZOBRAZ.TAB1 
                    ' Tab 1 passes the handicap from column 4. The odds column is byTrid1akt + 3,
                    ' but FceTridSl1 uses it only when byTrid1akt is 2 or more; for example, 2
                    ' gives column 5.
                    Me.wcTabGrid(0, wc_For_RowSR) = _
                        FceTridSl1(byTrid1akt, FceSazKanNazZkr4(shIND_SazKan), shIND_SazKan, _
                               Me.wcTabGrid(3, wc_For_RowSR), Me.wcTabGrid(4, wc_For_RowSR), Me.wcTabGrid(byTrid1akt + 3, wc_For_RowSR))
                Case 2      'TAB2 EXPORT DAT dle r.ZOBRAZ.TAB2
                    ' Tab 2 takes the odds column byTrid2akt + 3.
                    Me.wcTabGrid(0, wc_For_RowSR) = _
                        FceTridSl2(byTrid2akt, FceSazKanNazZkr4(shIND_SazKan), shIND_SazKan, _
                               Me.wcTabGrid(3, wc_For_RowSR), Me.wcTabGrid(byTrid2akt + 3, wc_For_RowSR))
                Case 3      'TAB3 EXPORT DAT dle r.ZOBRAZ.TAB3
                    'FceTridSl3 tez spolecne pro SELECT i WORK .Goa3 table
                    Dim by_KoRekt As Byte
                    ' Worked mapping: values 0 to 2 give column 5, 3 gives 7, 4 gives 8, 5 gives 9
                    ' and 6 gives 10, so column 6 is never used as an odds key.
                    If byTrid3akt <= 2 Then     'RUCNE HARDKODOVANY CISLO.VELIKOST .Goa3 (=5)
                        by_KoRekt = 5   'nutna korekce - sloupec 6 je Back_YN
                    Else
                        by_KoRekt = 7 + (byTrid3akt - 3)     '(=7)
                    End If

                    Me.wcTabGrid(0, wc_For_RowSR) = _
                        FceTridSl3(byTrid3akt, FceSazKanNazZkr4(shIND_SazKan), shIND_SazKan, _
                               Me.wcTabGrid(3, wc_For_RowSR), Me.wcTabGrid(4, wc_For_RowSR), Me.wcTabGrid(by_KoRekt, wc_For_RowSR))
                Case Else
                    'nikdy nedat ELSE ... TAB3 EXPORT etc.
            End Select
        Next wc_For_RowSR

        ' A single row needs no sort. After the sort, the row index in the next loop is the
        ' display order, and the separator checks compare each row with its new neighbour.
        If loSR_rowCount > 1 Then wcTabGrid.SortSR(0, 0, -999)   'CELE TRIDENI TABULKY DLE PRVNIHO (TRIDICIHO) SLOUPCE

        'EXPORT RADKU DO TABULKY WorXxxN
        Dim boSaKaExchan As Boolean
        Dim stSazKanNazvZkratBezMez As String   'nazev vcetne prip. znaku minus pro exchange
        Dim stSazKanNazZkr As String
        Dim stTYP_SAZ As String
        Dim stHAND As String      'Handicap  pro tab1
        Dim stGOA_ As String      'Goal   pro tab3
        Dim stBack As String      'zpet   pro tab3
        Dim stK1, stK2, stK3, stK4, stK5, stK6, stK7, stK8 As String
        Dim stS04, stS05, stS06, stS07, stS08, stS09, stS10, stS11, stS12, stS13, stS14, stS15, stS16, stS17, stS18, stS19, stS20 As String

        For wc_For_RowSR = 0 To loSR_rowCount - 1
            Dim shIND_SazKan As Int16 = wcTabGrid(1, wc_For_RowSR)
            stSazKanNazZkr = wcTabGrid(2, wc_For_RowSR)
            stTYP_SAZ = wcTabGrid(3, wc_For_RowSR)
            boSaKaExchan = FceSaKaIsExchan(shIND_SazKan)
            ' Full name, with a "-" prefix for exchanges. The table stores this name, not the
            ' short name from column 2.
            stSazKanNazvZkratBezMez = IIf(boSaKaExchan, "-", "") & FceSazKanNazUpl(shIND_SazKan)

            Select Case shSel_Index
                Case 0      'TAB0 EXPORT DAT dle r.ZOBRAZ.TAB0
                    ' Each odds cell is turned into a display string for the row's
                    ' bookmaker/exchange.
                    stK1 = FceKurzHr33zobCiHr(wcTabGrid(5, wc_For_RowSR), shIND_SazKan)
                    stK2 = FceKurzHr33zobCiHr(wcTabGrid(6, wc_For_RowSR), shIND_SazKan)
                    stK3 = FceKurzHr33zobCiHr(wcTabGrid(7, wc_For_RowSR), shIND_SazKan)
                    stK4 = FceKurzHr33zobCiHr(wcTabGrid(8, wc_For_RowSR), shIND_SazKan)
                    stK5 = FceKurzHr33zobCiHr(wcTabGrid(9, wc_For_RowSR), shIND_SazKan)
                    stK6 = FceKurzHr33zobCiHr(wcTabGrid(10, wc_For_RowSR), shIND_SazKan)
                    stK7 = FceKurzHr33zobCiHr(wcTabGrid(11, wc_For_RowSR), shIND_SazKan)
                    stK8 = FceKurzHr33zobCiHr(wcTabGrid(12, wc_For_RowSR), shIND_SazKan)
                    Try
                        ' Data rows carry their sorted position and the marker "=". An insert that
                        ' fails is skipped, and it breaks into the debugger only when
                        ' boVyvojProstr is set. The loop then goes on, so that row is missing from
                        ' the table.
                        _WorKon0TableAdapter.InsertQuery(stSazKanNazvZkratBezMez, True, stTYP_SAZ, stK1, stK2, stK3, stK4, stK5, stK6, stK7, stK8, "", wc_For_RowSR, "=")
                    Catch ex As Exception
                        If boVyvojProstr Then Debugger.Break()
                    End Try
                    'ODDELOVACI RADEK
                    If wc_For_RowSR < loSR_rowCount - 1 AndAlso FceVlozitRadek0(byTrid0akt, wc_For_RowSR) Then
                        _WorKon0TableAdapter.InsertQuery("----", True, "------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "", 0, "-")
                    End If
                Case 1      'TAB1 EXPORT DAT dle r.ZOBRAZ.TAB1
                    ' Drops the first character of the handicap text, which the tab-1 sort key and
                    ' FceVlozitRadek1 use as the handicap group character.
                    stHAND = Mid(wcTabGrid(4, wc_For_RowSR), 2)
                    stK1 = FceKurzHr33zobCiHr(wcTabGrid(5, wc_For_RowSR), shIND_SazKan)
                    stK2 = FceKurzHr33zobCiHr(wcTabGrid(6, wc_For_RowSR), shIND_SazKan)
                    stK3 = FceKurzHr33zobCiHr(wcTabGrid(7, wc_For_RowSR), shIND_SazKan)
                    stK4 = FceKurzHr33zobCiHr(wcTabGrid(8, wc_For_RowSR), shIND_SazKan)
                    stK5 = FceKurzHr33zobCiHr(wcTabGrid(9, wc_For_RowSR), shIND_SazKan)
                    stK6 = FceKurzHr33zobCiHr(wcTabGrid(10, wc_For_RowSR), shIND_SazKan)
                    stK7 = FceKurzHr33zobCiHr(wcTabGrid(11, wc_For_RowSR), shIND_SazKan)
                    stK8 = FceKurzHr33zobCiHr(wcTabGrid(12, wc_For_RowSR), shIND_SazKan)
                    Try
                        _WorHan1TableAdapter.InsertQuery(stSazKanNazvZkratBezMez, True, stTYP_SAZ, stHAND, stK1, stK2, stK3, stK4, stK5, stK6, stK7, stK8, "", wc_For_RowSR, "=")
                    Catch ex As Exception
                        If boVyvojProstr Then Debugger.Break()
                    End Try
                    If wc_For_RowSR < loSR_rowCount - 1 AndAlso FceVlozitRadek1(byTrid1akt, wc_For_RowSR) Then
                        _WorHan1TableAdapter.InsertQuery("----", True, "------", "---------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "", 0, "-")
                    End If
                Case 2      'TAB2 EXPORT DAT dle r.ZOBRAZ.TAB2
                    ' The scores table has no handicap field, so columns 4 to 20 all go out as
                    ' seventeen odds values.
                    stS04 = FceKurzHr33zobCiHr(wcTabGrid(4, wc_For_RowSR), shIND_SazKan)
                    stS05 = FceKurzHr33zobCiHr(wcTabGrid(5, wc_For_RowSR), shIND_SazKan)
                    stS06 = FceKurzHr33zobCiHr(wcTabGrid(6, wc_For_RowSR), shIND_SazKan)
                    stS07 = FceKurzHr33zobCiHr(wcTabGrid(7, wc_For_RowSR), shIND_SazKan)
                    stS08 = FceKurzHr33zobCiHr(wcTabGrid(8, wc_For_RowSR), shIND_SazKan)
                    stS09 = FceKurzHr33zobCiHr(wcTabGrid(9, wc_For_RowSR), shIND_SazKan)
                    stS10 = FceKurzHr33zobCiHr(wcTabGrid(10, wc_For_RowSR), shIND_SazKan)
                    stS11 = FceKurzHr33zobCiHr(wcTabGrid(11, wc_For_RowSR), shIND_SazKan)
                    stS12 = FceKurzHr33zobCiHr(wcTabGrid(12, wc_For_RowSR), shIND_SazKan)
                    stS13 = FceKurzHr33zobCiHr(wcTabGrid(13, wc_For_RowSR), shIND_SazKan)
                    stS14 = FceKurzHr33zobCiHr(wcTabGrid(14, wc_For_RowSR), shIND_SazKan)
                    stS15 = FceKurzHr33zobCiHr(wcTabGrid(15, wc_For_RowSR), shIND_SazKan)
                    stS16 = FceKurzHr33zobCiHr(wcTabGrid(16, wc_For_RowSR), shIND_SazKan)
                    stS17 = FceKurzHr33zobCiHr(wcTabGrid(17, wc_For_RowSR), shIND_SazKan)
                    stS18 = FceKurzHr33zobCiHr(wcTabGrid(18, wc_For_RowSR), shIND_SazKan)
                    stS19 = FceKurzHr33zobCiHr(wcTabGrid(19, wc_For_RowSR), shIND_SazKan)
                    stS20 = FceKurzHr33zobCiHr(wcTabGrid(20, wc_For_RowSR), shIND_SazKan)
                    Try
                        _WorSco2TableAdapter.InsertQuery(stSazKanNazvZkratBezMez, True, stTYP_SAZ, stS04, stS05, stS06, stS07, stS08, stS09, stS10, stS11, stS12, stS13, stS14, stS15, stS16, stS17, stS18, stS19, stS20, "", wc_For_RowSR, "=")
                    Catch ex As Exception
                        If boVyvojProstr Then Debugger.Break()
                    End Try
                    If wc_For_RowSR < loSR_rowCount - 1 AndAlso FceVlozitRadek2(byTrid2akt, wc_For_RowSR) Then
                        _WorSco2TableAdapter.InsertQuery("----", True, "------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "----------", "", 0, "-")
                    End If
                Case 3      'TAB3 EXPORT DAT dle r.ZOBRAZ.TAB3
                    ' Drops the first three characters of the goal text and adds the localized
                    ' word for goals.
                    stGOA_ = Mid(wcTabGrid(4, wc_For_RowSR), 4) & " " & FceTextJA("gólů")
                    stK1 = FceKurzHr33zobCiHr(wcTabGrid(5, wc_For_RowSR), shIND_SazKan)
                    ' Column 6 is skipped because it holds the Back_YN text, in line with the
                    ' SubGoa_BacLayExchan3 layout.
                    stK2 = FceKurzHr33zobCiHr(wcTabGrid(7, wc_For_RowSR), shIND_SazKan)
                    stK3 = FceKurzHr33zobCiHr(wcTabGrid(8, wc_For_RowSR), shIND_SazKan)
                    stK4 = FceKurzHr33zobCiHr(wcTabGrid(9, wc_For_RowSR), shIND_SazKan)
                    stK5 = FceKurzHr33zobCiHr(wcTabGrid(10, wc_For_RowSR), shIND_SazKan)
                    ' The back word is written only when column 6 is not "N" and stK1 or stK2 is
                    ' non-empty. For example, a "Y" flag with both empty gives "-".
                    stBack = IIf(wcTabGrid(6, wc_For_RowSR) <> "N" AndAlso (stK1 <> "" Or stK2 <> ""), FceTextJA("zpět"), "-")
                    Try
                        _WorGoa3TableAdapter.InsertQuery(stSazKanNazvZkratBezMez, True, stTYP_SAZ, stGOA_, stK1, stK2, stK3, stK4, stK5, "", wc_For_RowSR, "=", stBack)
                    Catch ex As Exception
                        If boVyvojProstr Then Debugger.Break()
                    End Try
                    If wc_For_RowSR < loSR_rowCount - 1 AndAlso FceVlozitRadek3(byTrid3akt, wc_For_RowSR) Then
                        ' A separator row also fills the back column with "----".
                        _WorGoa3TableAdapter.InsertQuery("----", True, "------", "---------", "----------", "----------", "----------", "----------", "----------", "", 0, "-", "----")
                    End If
                Case Else
                    'nikdy nedat ELSE ... TAB3 EXPORT etc.
            End Select
        Next wc_For_RowSR

        'ZNOVUNACTENI WorXxxN tabulky
        Select Case shSel_Index
            Case 0      'TAB0 EXPORT DAT dle r.ZOBRAZ.TAB0
                ' Reloading after the inserts brings the newly written rows into the DataSet.
                Me._WorKon0TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorKon0)      'ZNOVUNACTENI TABULKY
            Case 1      'TAB1 EXPORT DAT dle r.ZOBRAZ.TAB1
                Me._WorHan1TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorHan1)      'ZNOVUNACTENI TABULKY
            Case 2      'TAB2 EXPORT DAT dle r.ZOBRAZ.TAB2
                Me._WorSco2TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorSco2)      'ZNOVUNACTENI TABULKY
            Case 3      'TAB3 EXPORT DAT dle r.ZOBRAZ.TAB3
                Me._WorGoa3TableAdapter.Fill(Me.ZalteVikSQLiDataSet._WorGoa3)      'ZNOVUNACTENI TABULKY
            Case Else
                'nikdy nedat ELSE ... TAB3 EXPORT etc.
        End Select

        'smazani textu cekejte prosim
        labCekejteProsim.Text = ""
        ' DoEvents lets the cleared label repaint before control returns.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Only name sorting (0) gets separators. A separator is needed when the current and next rows
    ''' differ in FceSaKaIsExchan. For example, with bookmaker A, bookmaker B and exchange C in
    ''' order, there is one separator after B. The caller must make sure loRAD_AKT + 1 is a valid
    ''' row.
    ''' </summary>
    Private Function FceVlozitRadek0(ByVal byTRI_0x As Byte, ByVal loRAD_AKT As Long) As Boolean
        FceVlozitRadek0 = False     'DEFAULT
        If byTRI_0x = 0 Then
            With Me.wcTabGrid
                Dim k_SazIndZdroAkt As Int16 = .Item(1, loRAD_AKT)       'AKTUAL - RADEK ZDROJE
                Dim k_SazIndZdroDal As Int16 = .Item(1, loRAD_AKT + 1)       'DALSI (BUDOUCI) RADEK ZDROJE

                FceVlozitRadek0 = FceSaKaIsExchan(k_SazIndZdroAkt) <> FceSaKaIsExchan(k_SazIndZdroDal)      '<> EXCHAN
            End With
        End If
    End Function

    ''' <summary>
    ''' Builds the string that SortSR orders by. Bookmaker rows get " name ", and exchange rows get
    ''' "-" plus the name plus character 6 of the type, so the two kinds form separate blocks. When
    ''' the selector is not 0, the key comes from the odds through FceKurz33hrTo33ci and then
    ''' FceKurz33sest. If a handicap is given, its first character always comes first.
    ''' </summary>
    Private Function FceTridSl0(ByVal byTRI_0x As Byte, ByVal stSAKA4 As String, _
                                ByVal shIND_BookExch As Int16, _
                                 ByVal stTYP_SAZ As String, ByVal stHAND As String, _
                                 ByVal stKURZ33hr As String) As String
        ' Only the first character of the handicap is used, so all rows of one handicap group
        ' share the same prefix.
        If stHAND <> "" Then stHAND = Mid(stHAND, 1, 1)
        If byTRI_0x = 0 Then
            If stTYP_SAZ = "BOOK" Then
                FceTridSl0 = " " & stSAKA4 & " "
            Else
                FceTridSl0 = "-" & stSAKA4 & Mid(stTYP_SAZ, 6, 1)
            End If
        Else        'BookExch se radi vzdy primo na aktualni sestupne triditko
            FceTridSl0 = FceKurz33sest(FceKurz33hrTo33ci(stKURZ33hr, shIND_BookExch))
        End If
        FceTridSl0 = stHAND & FceTridSl0        'KONEC: HC
    End Function

    ''' <summary>
    ''' With the selector at 0, a separator goes wherever the index in column 1 changes, so each
    ''' bookmaker/exchange gets its own block. Otherwise a separator goes where the first character
    ''' of column 4 changes. This also holds when sorting by odds, because that key starts with the
    ''' same character.
    ''' </summary>
    Private Function FceVlozitRadek1(ByVal byTRI_1x As Byte, ByVal loRAD_AKT As Long) As Boolean
        Dim k_SazIndZdroAkt As Int16
        Dim k_SazIndZdroDal As Int16
        Dim k_HandZdroAkt As String
        Dim k_HandZdroDal As String
        FceVlozitRadek1 = False     'DEFAULT
        With wcTabGrid
            If byTRI_1x = 0 Then
                k_SazIndZdroAkt = .Item(1, loRAD_AKT)       'AKTUAL - RADEK ZDROJE
                k_SazIndZdroDal = .Item(1, loRAD_AKT + 1)       'DALSI (BUDOUCI) RADEK ZDROJE

                FceVlozitRadek1 = k_SazIndZdroAkt <> k_SazIndZdroDal      'SaKa_1 - SEPARACE pro kazdy SaKa
            Else
                k_HandZdroAkt = Mid$(.Item(4, loRAD_AKT), 1, 1)        'AKTUAL - RADEK ZDROJE
                k_HandZdroDal = Mid$(.Item(4, loRAD_AKT + 1), 1, 1)        'DALSI (BUDOUCI) RADEK ZDROJE

                FceVlozitRadek1 = k_HandZdroAkt <> k_HandZdroDal      'pro kazdy HA
            End If
        End With
    End Function

    ''' <summary>
    ''' Worked keys for a bookmaker "abcd" with a handicap starting with "H": selector 0 gives "
    ''' abcd H", and selector 1 gives "H abcd ". An exchange "Bac/Lay" row gives "-abcdHa" and
    ''' "H-abcda". Selector 2 and up gives "H" followed by the odds key.
    ''' </summary>
    Private Function FceTridSl1(ByVal byTRI_1x As Byte, ByVal stSAKA4 As String, _
                                ByVal shIND_BookExch As Int16, _
                                ByVal stTYP_SAZ As String, ByVal stHAND As String, _
                                ByVal stKURZ33hr As String) As String
        If stHAND <> "" Then stHAND = Mid(stHAND, 1, 1)
        If byTRI_1x = 0 Then        'SaKa-1x, HANDICAP-1
            If stTYP_SAZ = "BOOK" Then
                FceTridSl1 = " " & stSAKA4 & " " & stHAND
            Else
                FceTridSl1 = "-" & stSAKA4 & stHAND & Mid(stTYP_SAZ, 6, 1)
            End If
        ElseIf byTRI_1x = 1 Then        'HANDICAP-1,  SaKa-1x
            If stTYP_SAZ = "BOOK" Then
                FceTridSl1 = " " & stSAKA4 & " "
            Else
                FceTridSl1 = "-" & stSAKA4 & Mid(stTYP_SAZ, 6, 1)
            End If
            FceTridSl1 = stHAND & FceTridSl1      'HANDICAP-1
        Else        'stKURZ33hr: kazd.radek BookExch se radi vzdy primo na aktualni sestupne triditko
            FceTridSl1 = stHAND & FceKurz33sest(FceKurz33hrTo33ci(stKURZ33hr, shIND_BookExch))      'HC
        End If
    End Function

    ''' <summary>
    ''' With the selector at 0, a separator goes where rows switch between exchange and
    ''' non-exchange. Otherwise it goes where character 6 of column 3 changes: "a" for "Bac/Lay",
    ''' "&gt;" for "-&gt;B/-&gt;L", and "" for a four-letter "BOOK". So each bet-type block is split
    ''' off.
    ''' </summary>
    Private Function FceVlozitRadek2(ByVal byTRI_2x As Byte, ByVal loRAD_AKT As Long) As Boolean
        Dim k_SazIndZdroAkt As Int16
        Dim k_SazIndZdroDal As Int16
        Dim k_TypSazZdroAkt, k_TypSazZdroDal As String      'BOOKIE,LAY .. BacLay atd
        FceVlozitRadek2 = False     'DEFAULT
        With Me.wcTabGrid
            If byTRI_2x = 0 Then        'SaKa_1
                k_SazIndZdroAkt = .Item(1, loRAD_AKT)       'AKTUAL - RADEK ZDROJE
                k_SazIndZdroDal = .Item(1, loRAD_AKT + 1)       'DALSI (BUDOUCI) RADEK ZDROJE
                FceVlozitRadek2 = FceSaKaIsExchan(k_SazIndZdroAkt) <> FceSaKaIsExchan(k_SazIndZdroDal)      '<> EXCHAN
            Else        'TYP SAZKY-2
                k_TypSazZdroAkt = Mid$(.Item(3, loRAD_AKT), 6, 1)        'AKTUAL - RADEK ZDROJE

                k_TypSazZdroDal = Mid$(.Item(3, loRAD_AKT + 1), 6, 1)        'DALSI (BUDOUCI) RADEK ZDROJE

                FceVlozitRadek2 = k_TypSazZdroAkt <> k_TypSazZdroDal      '<> TYP SAZKY
            End If
        End With
    End Function
End Class
