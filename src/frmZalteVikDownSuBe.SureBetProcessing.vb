Imports ZalteVik.modDatabase
Imports ZalteVik.modDataZalteVik
Imports ZalteVik.modDataRutiny
Imports ZalteVik.modJazykyReg
Imports ZalteVik.modKurzyRutiny
Imports ZalteVik.modKurzyRutinyPlus
Imports ZalteVik.modClipDownImpo


Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form


    'SUBROUTINA - ZJIŠTĚNÍ INFORMACÍ Z DATABÁZE "ListMatch" K AKTUÁLNÍ SOUTĚŽI
    Private Sub SubZalteVikSLOW_ZpracSureBets(ByVal stEvent_ID As String, ByVal stID_AutListMatch As String _
        , ByVal inDAVKA_Komb As Integer)


        'INICIALIZACE
        Dim daDateTimeMatchGMT As DateTime
        Dim lnID_AutListMatch As Long
        Dim lnPocetKurzuBOOKS As Long
        Dim lnPocetKurzuEXCHG As Long
        Dim boJenAKT_SaKa As Boolean
        Dim stParVypoSloTUR As String
        Dim daCasNow As DateTime


        'KONTROLA - PŘEVOD ID NA ČÍSLO
        Call FceLongTryParseOK(stID_AutListMatch, lnID_AutListMatch, -1)
        If lnID_AutListMatch <= 0 Then
            If boVyvojProstr = True Then
                Stop
            End If
            Exit Sub
        End If


        'VYTVOŘENÍ NOVÉ INSTANCE WC_POLESR
        wcTabZapSuBe = New wc_PoleSR
        ' A fresh wcTabZapSuBe is built for every match and released at okOpakListMatchQFin, so
        ' results computed for one match never remain in the table when the next match runs. The
        ' TURBO routine below creates it with the same InitSR arguments.
        wcTabZapSuBe.InitSR(22, 50, 10)


        'STAŽENÍ DAT Z TABULKY "ListMatch"
        Dim bo_ZapasTableOK As Boolean
        Dim ta_ZapasTable_daListMatch As New ZalteVikSQLiDataSet.ListMatchDataTable
        ' Rows are looked up by the event id string. An exception and an empty result are handled
        ' the same way: both lead to placeholder texts, so the SureBetsA row can still be written.
        Try
            taListMatch.FillByStIdentID_EQ(ta_ZapasTable_daListMatch, stEvent_ID)
            bo_ZapasTableOK = True
        Catch PomExc As Exception
            If boVyvojProstr Then Stop
            bo_ZapasTableOK = False
        End Try


        'KONTROLA - POKUD SE TABULKA "ListMatch" NEPODAŘILA STÁHNOUT PO ID_N
        If bo_ZapasTableOK = False OrElse ta_ZapasTable_daListMatch.Rows.Count = 0 Then

            'NAPLNĚNÍ INFORMACÍ PRO OZNAMY A VÝPIS
            stLeague50sb = "League " & stEvent_ID
            stMatch50sb = "Match " & stEvent_ID
            stSpo3Sta3Sou5Wom3sb = "???|???|???  |?"
            daDateTimeMatchGMT = Nothing

        Else

            'VYTAŽENÍ ÚDAJŮ TABULKY "ListMatch"
            For Each TabZapasRow As ZalteVikSQLiDataSet.ListMatchRow In ta_ZapasTable_daListMatch
                stLeague50sb = TabZapasRow.stLeague50
                stMatch50sb = TabZapasRow.stMatch50
                Dim stSport3 As String = TabZapasRow.stSport3
                Dim stKodSta3 As String = TabZapasRow.stKodSta3
                Dim stKodSou5 As String = TabZapasRow.stKodSou5
                Dim stKodWom3 As String = TabZapasRow.stKodWom3
                stSpo3Sta3Sou5Wom3sb = FceSpoStaSouWomNorm(stSport3 & "|" _
                    & stKodSta3 & "|" & stKodSou5 & "|" & stKodWom3)
                daDateTimeMatchGMT = TabZapasRow.daDateTimeMatchGMT
                ' The sport code is added to the league name only after every other field is read.
                ' It is applied once per row to the freshly read stLeague50 value, so the prefix
                ' is never doubled.
                stLeague50sb = FceAddZlevaSpo3_ToStLeague50(stSport3, stLeague50sb)
            Next

        End If


        'VÝPOČET - SÁZEK
        boJenAKT_SaKa = rabKurzyJenAkt.Checked
        daCasNow = Now
        stParVypoSloTUR = FceParVyp_SloTUR(enEXCH01nA_nabidky_BLfrm, optKOMBjenKLAS.Checked, optKOMBvyznHand.Checked _
            , optKOMBvcetHand.Checked, boJenAKT_SaKa, chkSkupKurKon.Checked, chkSkupKurSco.Checked _
            , frmZalteVikDown.enKurzyDowSlowTurboAkt)


        'NAPLNĚNÍ KURZŮ BOOKS A EXCHANGE
        If boStopGlobal Then GoTo okOpakListMatchQFin
        Call SubFillArKurBookma(False, stEvent_ID, -1, boJenAKT_SaKa, False, lnPocetKurzuBOOKS)
        If boStopGlobal Then GoTo okOpakListMatchQFin
        Call SubFillArBacLayExchan(False, lnID_AutListMatch, -1, boJenAKT_SaKa, enEXCH01nA_nabidky_BLfrm, lnPocetKurzuEXCHG)
        If boStopGlobal Then GoTo okOpakListMatchQFin
        'KONTROLA - POKUD BYLY NAČTENY KURZY BOOKS NEBO EXCHANGE
        If lnPocetKurzuBOOKS > 0 Or lnPocetKurzuEXCHG > 0 Then


            ' KOMBINACE SÁZEK KLASIKU A 2 HAND A 3 HAND
            Call SubKombTypSaz(enSubKombTypSaz_Rezim.SUB_KTS, -1 _
                , optKOMBjenKLAS.Checked, chkSkupKurKon.Checked _
                , chkSkupKurSco.Checked, chkSkupKurGol.Checked _
                , enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
            If boStopGlobal Then GoTo okOpakListMatchQFin


            'VÝMAZ - Z CELÉ TABULKY SUREBETS A SUREBETSB, PO ZÁPASU "stEvent_ID"
            Try
                taSureBetsA.DeleteQuery_StEvent_IdEQ(stEvent_ID)
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
            End Try
            Try
                taSureBetsB.DeleteQuery_StEvent_IdEQ(stEvent_ID)
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
            End Try
            Try
                taSureBetsC.DeleteQuery_StEvent_IdEQ(stEvent_ID)
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
            End Try
            Try
                taSureBetsD.DeleteQuery_stEvent_IdEQ(stEvent_ID)
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
            End Try


            'INSERT - ZÁPIS ZÁK. ÚDAJŮ DO SUREBETS A
            Try
                ' This writes the header row for the match. The second time value is the GMT time
                ' shifted by tsTimeSpanGMTtoUserCZkla. The four zeros are passed as starting
                ' values before the call below, whose name says it updates SureBetsA.
                taSureBetsA.InsertQuery(stEvent_ID _
                    , lnID_AutListMatch, stSpo3Sta3Sou5Wom3sb, stLeague50sb _
                    , stMatch50sb, daDateTimeMatchGMT _
                    , daDateTimeMatchGMT + tsTimeSpanGMTtoUserCZkla _
                    , "", stParVypoSloTUR, inDAVKA_Komb, 0, 0, 0, 0, daCasNow)
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
                GoTo okOpakListMatchQFin
            End Try


            'ZJIŠTĚNÍ - MAXIMÁLNÍHO ID TABULKY SUREBETS A
            Dim lnID_AutMAXiC As Long
            Try
                ' The largest auto id is taken as the id of the row just inserted. That holds only
                ' while nothing else inserts into SureBetsA between the insert and this query. If
                ' the query throws, the B and C rows are not written.
                lnID_AutMAXiC = CLng(taSureBetsA.ScalarQueryMAX_idAut())
            Catch PomExc As Exception
                If boVyvojProstr Then Stop
                GoTo okOpakListMatchQFin
            End Try


            'INSERT - ZÁPIS DAT DO TABULKY SUREBETS B + UPDATE DATŮ
            '           TABULKY SUREBETS A
            Dim stSuBeBmatchBody As String = ""
            ' stSuBeBmatchBody starts empty and goes to SubInsertSureBetsB_UpdateSureBetsA, then
            ' on to SubInsertSureBetsC. Both calls get the same header id, so B must run before C.
            SubInsertSureBetsB_UpdateSureBetsA(False, stEvent_ID, lnID_AutMAXiC _
                , -1, stSuBeBmatchBody)


            'INSERT - ZÁPIS DAT DO TABULKY SUREBETS C
            Call SubInsertSureBetsC(stEvent_ID, lnID_AutMAXiC, stSuBeBmatchBody)

        End If

' Reached on normal completion and on every stop jump. The empty Catch means that releasing the
' table can never raise an error out of this routine.
okOpakListMatchQFin:
        Try
            wcTabZapSuBe.EraseSR()
            wcTabZapSuBe = Nothing
        Catch PomExc As Exception
        End Try


    End Sub


    ''' <summary>
    ''' Both bounds are inclusive. For example, with OD 10:00 and DO 12:00, a match at 12:00 passes
    ''' and one at 12:01 is skipped. Because And is used, both comparisons are always evaluated.
    ''' </summary>
    Private Function FceZapasOK(ByVal daDatCasGMT As DateTime _
        , ByVal daDatCasGMT_OD As DateTime, ByVal daDatCasGMT_DO As DateTime) As Boolean

        If daDatCasGMT >= daDatCasGMT_OD And daDatCasGMT <= daDatCasGMT_DO Then
            Return True
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Processes every match of a league held in the shared wcTabSeZa table and writes the four
    ''' SureBets tables for each match. shByRef_AktZapasSeZa is ByRef so that the caller's match
    ''' count keeps growing across repeated calls. shByVal_PocZapasuSeZa is the total used to scale
    ''' the progress bar.
    ''' </summary>
    Public Sub SubZalteVikTURBO_SportsPunter_ZpracSureBets(ByVal boPRVNI_Rad As Boolean _
        , ByVal boPOSLEDNI_Rad As Boolean, ByVal enKurzyDow_SlowTURBO As frmZalteVikDown.enKurzyDowSlowTurboTyp _
        , ByRef wcTAB_IndeDown As wc_PoleSR, ByVal stSEZNloRADakt_TAB_IndeDown As String _
        , ByVal daDatCasGMT_OD As DateTime, ByVal daDatCasGMT_DO As DateTime _
        , ByVal inDAVKA_Komb As Integer _
        , ByVal boSKUP_KurKON As Boolean, ByVal boSKUP_KurSCO As Boolean _
        , ByVal boSKUP_KurGOL As Boolean, ByVal boJenAKT_SaKa As Boolean _
        , ByVal shByVal_PocZapasuSeZa As Short, ByRef shByRef_AktZapasSeZa As Short)


        'INICIALIZACE
        Dim indexTAB_IndeDown_BODY_ArrRad_ID As Long 'Int64
        Dim lnPocetKurzuBOOKS As Long 'Long
        Dim lnPocetKurzuEXCHG As Long 'Long
        Dim stID_NabIDENT As String 'String
        Dim daDatCasGMT As DateTime
        Dim daCasNow As DateTime
        Dim stParVypoSloTUR As String
        Dim stID_SLOTURaktKurSTR As String
        Dim lnID_SLOTURaktKurLNG As Long
        Dim lnCountArrSeZa As Long
        Dim lnID_AutSeZa As Long
        Dim boCtiSoutezOK As Boolean
        Dim stZNAKOKalkSLOURDEZN As String = "|"
        Dim lnSeZnakANO1NE0Relative As Long = 0
        Dim lnSeZnakAbsolutni As Long = 0


        'NULOVÁNÍ FILTRAČNÍHO POLE
        SubWcTabSeZaINIT()
        SubWcTabKurBookINIT()
        SubWcTabKurExchINIT()


        'BĚH PŘES CELOU PŮVODNÍ ŘETĚZCOVOU PROMĚNNOU
        Dim wccTAB_IndeDown_BODY As wc_PoleSR = wcTAB_IndeDown
        indexTAB_IndeDown_BODY_ArrRad_ID = 1
        Do
            ' stSEZNloRADakt_TAB_IndeDown is a pipe-delimited list, and the current index selects
            ' which delimited entry is read as the row id.
            stID_SLOTURaktKurSTR = StringBetween12(indexTAB_IndeDown_BODY_ArrRad_ID _
                , stSEZNloRADakt_TAB_IndeDown, "|", "|", False)
            If stID_SLOTURaktKurSTR <> "" Then


                'KONTROLA - PŘEVOD ID NA ČÍSLO
                If FceLongTryParseOK(stID_SLOTURaktKurSTR, lnID_SLOTURaktKurLNG, -1) = False Then
                    If boVyvojProstr Then Stop
                Else


                    'INICIALIZACE SOUTĚŽNÍHO ID_N PRO "wcTabSeZa_" - MUSÍ BÝT MENŠÍ
                    '               NEŽ JE PRVNÍ POZOROVANÉ ID_N SOUTĚŽE
                    Const lnID_AutSeZaZACATEK As Long = -1
                    lnID_AutSeZa = lnID_AutSeZaZACATEK


                    'NAČTENÍ SOUTĚŽE Z TABULKY INDEDOWN
                    boCtiSoutezOK = FceZalteVikTURBO_SportsPunter_CtiSoutez(boPRVNI_Rad, boPOSLEDNI_Rad _
                        , enKurzyDow_SlowTURBO, wcTAB_IndeDown, lnID_SLOTURaktKurLNG, daDatCasGMT_OD _
                        , daDatCasGMT_DO, boSKUP_KurKON, boSKUP_KurSCO, boSKUP_KurGOL, boJenAKT_SaKa _
                        , labProbiha, "", "", lnID_AutSeZa)


                    'TŘÍDĚNÍ KURZŮ
                    labProbiha.Text = FceTextJA("Třídění") & " " & FceTextJA("kurzů") & " ..."
                    ' DoEvents lets the label repaint and lets pending UI events run while the
                    ' long sort blocks the form thread.
                    Application.DoEvents()
                    ' Both odds tables are sorted once per league, before the per-match loop, so
                    ' every match's fill works on already ordered data.
                    wcTabKurBo.SortVicSlSR(2, 7)
                    wcTabKurEx.SortVicSlSR(2, 11)
                    labProbiha.Text = FceTextJA("Konec") & " - " & FceTextJA("Třídění") & " " & FceTextJA("kurzů") & " ..."
                    Application.DoEvents()


                    'SPUSŤ VÝPOČET SÁZEK A KOMBINACÍ
                    daCasNow = Now
                    stParVypoSloTUR = FceParVyp_SloTUR(enEXCH01nA_nabidky_BLfrm, optKOMBjenKLAS.Checked _
                        , optKOMBvyznHand.Checked, optKOMBvcetHand.Checked, boJenAKT_SaKa _
                        , chkSkupKurKon.Checked, chkSkupKurSco.Checked, frmZalteVikDown.enKurzyDowSlowTurboAkt)


                    'SPUŠTĚNÍ PROGRESBAR
                    Dim wcTabSeZaAkt As wc_PoleSR = wcTabSeZa
                    ' The maximum comes from the caller's total rather than from this league's
                    ' count, because the bar spans all calls.
                    ProgressBar1.Maximum = shByVal_PocZapasuSeZa
                    Application.DoEvents()


                    'BĚH PŘES CELÉ POLE SE SEZNAMEM ZÁPASŮ SOUTĚŽE Z VSTUPNÍHO TAB_INDEDOWN
                    lnCountArrSeZa = wcTabSeZaAkt.CountSR
                    ' lnID_AutSeZa is reused here as a zero-based row index into wcTabSeZa. That
                    ' row index, not a ListMatch id, is what the fill routines and
                    ' SubInsertSureBetsD receive.
                    For lnID_AutSeZa = 0 To lnCountArrSeZa - 1


                        'KONTROLA - POZASTAVENÍ VÝPOČTU CELÉ TAB_INDEDOWN
                        If boStopGlobal = True Then GoTo okFinSouTURBO


                        'PŘÍPRAVA TABULKY SUREBETS
                        wcTabZapSuBe = New wc_PoleSR
                        wcTabZapSuBe.InitSR(22, 50, 10)


                        'VYTAŽENÍ INFORMACÍ Z TABULKY INDEMAND_SeZa (ZÁPASY - SOUTĚŽ) DANÉ TAB_INDEDOWN
                        stSpo3Sta3Sou5Wom3sb = wcTabSeZaAkt(2, lnID_AutSeZa)
                        Dim stSport3 As String = Mid(stSpo3Sta3Sou5Wom3sb, 1, 3)
                        stLeague50sb = FceAddZlevaSpo3_ToStLeague50(stSport3, wcTabSeZaAkt(4, lnID_AutSeZa))
                        stMatch50sb = wcTabSeZaAkt(6, lnID_AutSeZa)


                        'PŘIŘAZENÍ KONSTANTY DO ČASOVÉ PROMĚNNÉ
                        Try
                            daDatCasGMT = CDate(wcTabSeZaAkt(5, lnID_AutSeZa))
                        Catch PomExc As Exception
                            If boVyvojProstr Then Stop
                            GoTo okDalsiZapasTURBO
                        End Try
                        stID_NabIDENT = wcTabSeZaAkt(0, lnID_AutSeZa)


                        'KONTROLA - ČASOVÝ INTERVAL MATCHES
                        If FceZapasOK(daDatCasGMT, daDatCasGMT_OD, daDatCasGMT_DO) = True Then


                            'REFRESH - AKT.ZÁPASU PRO UŽIVATEL.INFO
                            shByRef_AktZapasSeZa = CShort(shByRef_AktZapasSeZa + 1)
                            ' Math.Min keeps Value within Maximum even if the running count across
                            ' calls exceeds the caller's total. Without it, setting Value would
                            ' throw.
                            ProgressBar1.Value = Math.Min(shByRef_AktZapasSeZa, shByVal_PocZapasuSeZa)
                            labProbiha.Text = FceTextJA("Zápas") & " " & CStr(shByRef_AktZapasSeZa) & " - " _
                                & FceTextJA("Naplnění") & " " & FceTextJA("kurzů") & " ..."
                            Application.DoEvents()


                            'NAPLNĚNÍ KURZŮ BOOKS PRO AKTUÁLNÍ ZÁPAS
                            Call SubFillArKurBookma(True, stID_NabIDENT, lnID_AutSeZa, boJenAKT_SaKa, False, lnPocetKurzuBOOKS)
                            If boStopGlobal Then GoTo okFinSouTURBO


                            'NAPLNĚNÍ KURZŮ EXCHANGE PRO AKTUÁLNÍ ZÁPAS
                            Call SubFillArBacLayExchan(True, -1, lnID_AutSeZa, boJenAKT_SaKa, enEXCH01nA_nabidky_BLfrm, lnPocetKurzuEXCHG)
                            If boStopGlobal Then GoTo okFinSouTURBO


                            'KONTROLA - POKUD BYLY NAČTENY KURZY BOOKS NEBO EXCHANGE
                            If lnPocetKurzuBOOKS > 0 Or lnPocetKurzuEXCHG > 0 Then


                                'VÝPOČET SÁZEK
                                labProbiha.Text = FceTextJA("Zápas") & " " & CStr(shByRef_AktZapasSeZa) & " - " _
                                    & FceTextJA("Výpočet") & " " + FceTextJA("jistých sázek") & " ..."
                                Application.DoEvents()


                                'KOMBINACE SÁZEK KLASIKU A 2 HAND A 3 HAND
                                Call SubKombTypSaz(enSubKombTypSaz_Rezim.SUB_KTS, -1 _
                                    , optKOMBjenKLAS.Checked, chkSkupKurKon.Checked _
                                    , chkSkupKurSco.Checked, chkSkupKurGol.Checked _
                                    , enEXCH01nA_nabidky_BLfrm, 0, -1, -1, -1, -1, "")
                                If boStopGlobal Then GoTo okFinSouTURBO


                                labProbiha.Text = FceTextJA("Zápas") & " " & CStr(shByRef_AktZapasSeZa) & " - " _
                                    & FceTextJA("Výmaz") & " " & FceTextJA("jistých sázek") & " ..."
                                Application.DoEvents()
                                'VÝMAZ - Z CELÉ TABULKY SUREBETS A SUREBETSB, PO ZÁPASU "stID_NabIDENT"
                                Try
                                    taSureBetsA.DeleteQuery_StEvent_IdEQ(stID_NabIDENT)
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                End Try
                                Try
                                    taSureBetsB.DeleteQuery_StEvent_IdEQ(stID_NabIDENT)
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                End Try
                                Try
                                    taSureBetsC.DeleteQuery_StEvent_IdEQ(stID_NabIDENT)
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                End Try
                                Try
                                    taSureBetsD.DeleteQuery_stEvent_IdEQ(stID_NabIDENT)
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                End Try


                                labProbiha.Text = FceTextJA("Zápas") & " " & CStr(shByRef_AktZapasSeZa) & " - " _
                                    & FceTextJA("Zápis") & " " & FceTextJA("jistých sázek") & " ..."
                                Application.DoEvents()


                                'INSERT - ZÁPIS ZÁK. ÚDAJŮ DO SUREBETS A
                                Try
                                    ' Matches here come from wcTabSeZa rather than ListMatch, so
                                    ' -1 is stored as the ListMatch id.
                                    Dim lnID_ListMatch As Long = -1
                                    taSureBetsA.InsertQuery(stID_NabIDENT _
                                        , lnID_ListMatch, stSpo3Sta3Sou5Wom3sb, stLeague50sb _
                                        , stMatch50sb, daDatCasGMT _
                                        , daDatCasGMT + tsTimeSpanGMTtoUserCZkla _
                                        , "", stParVypoSloTUR, inDAVKA_Komb, 0, 0, 0, 0, daCasNow)
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                    GoTo okDalsiZapasTURBO
                                End Try


                                'ZJIŠTĚNÍ - MAXIMÁLNÍHO ID TABULKY SUREBETS A
                                Dim lnID_AutMAXiC As Long
                                Try
                                    lnID_AutMAXiC = CLng(taSureBetsA.ScalarQueryMAX_idAut())
                                Catch PomExc As Exception
                                    If boVyvojProstr Then Stop
                                    GoTo okDalsiZapasTURBO
                                End Try


                                'INSERT - ZÁPIS DAT DO TABULKY SUREBETS B + UPDATE DATŮ
                                '           TABULKY SUREBETS A
                                Dim stSuBeBmatchBody As String = ""
                                SubInsertSureBetsB_UpdateSureBetsA(False, stID_NabIDENT, lnID_AutMAXiC _
                                    , -1, stSuBeBmatchBody)


                                'INSERT - ZÁPIS DAT DO TABULKY SUREBETS C
                                Call SubInsertSureBetsC(stID_NabIDENT, lnID_AutMAXiC, stSuBeBmatchBody)


                                'INSERT - ZÁPIS DAT DO TABULKY SUREBETS D
                                Call SubInsertSureBetsD(stID_NabIDENT, lnID_AutMAXiC, lnID_AutSeZa, stSuBeBmatchBody)

                            End If
                        End If


okDalsiZapasTURBO:
                        ' The per-match table is released after every match, including matches
                        ' skipped by the time window, because each pass creates a new one.
                        Try
                            wcTabZapSuBe.EraseSR()
                            wcTabZapSuBe = Nothing
                        Catch PomExc As Exception
                        End Try


                        'AKTUALIZACE HLÁŠENÍ - VÝSTUPY KONEC ZÁPASU
                        labProbiha.Text = FceTextJA("Zápas") & " " & CStr(shByRef_AktZapasSeZa) & " - " _
                            & FceTextJA("Konec") & " ..."
                        Application.DoEvents()


                    Next
                    wcTabSeZaAkt = Nothing

                End If


                'DALŠÍ ŘÁDEK SOUTĚŽE TAB_INDEDOWN
                indexTAB_IndeDown_BODY_ArrRad_ID = indexTAB_IndeDown_BODY_ArrRad_ID - 1
            End If
        Loop While indexTAB_IndeDown_BODY_ArrRad_ID > 0
        wccTAB_IndeDown_BODY = Nothing


' Reached both at the normal end and on a stop. The three shared tables filled by the league
' reader are freed here.
okFinSouTURBO:
        'VYMAZÁNÍ DATABÁZE_SouZaKurBo - ZÁPASY, KURZŮ BOOKS
        '                   A DATABÁZE_SouZaKurEx - obdobně
        SubWcTabSeZaZRUS()
        SubWcTabKurBookZRUS()
        SubWcTabKurExchZRUS()


    End Sub


End Class
