Module modClipDownImpo

    ''' <summary>
    ''' Four slots, indices 0 through 3, because a Visual Basic array bound gives the last index
    ''' rather than the element count.
    ''' </summary>
    Public arWcTabCmbSaKa(3) As wc_PoleSR ' ComboBox Stávky : .POL(5) = .POL(4) + "- M" a .POL(4) = "BAC(-LAY0->B" alebo "LAY(-BAC0->L"

    ' PAROVANIE STÁVOK
    Public wcTabCmbSaKaPar As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabCmbSaKaPar; byTabCmbSaKaParPoc below is the column count, one past
    ''' the last index, so a new column needs its index here and the count raised to match.
    ''' </summary>
    Public Const byTabCmbSaKaPar0shInSaKa As Integer = 0                  '$HINSIDE = index stávky
    Public Const byTabCmbSaKaPar1shTypKurAkt As Integer = 1             '$HIDKIND = shIDKIND   
    Public Const byTabCmbSaKaPar2stBacLay3 As Integer = 2                '$HBL3 = Actual stBacLay3
    Public Const byTabCmbSaKaPar3selIndexLast As Integer = 3            '$HINSIDELAST = selIndexLast
    Public Const byTabCmbSaKaPar4stSaKa5 As Integer = 4                  '$HSaKa5 = Actual HSaKa
    Public Const byTabCmbSaKaPar5shTypKurBase As Integer = 5            '$HBASE = shIDBAS 
    Public Const byTabCmbSaKaPar6shPocKurzuToCmb As Integer = 6         '$HTOCMB = count  # pocet kurzu z databazy pre combo 
    Public Const byTabCmbSaKaParPoc As Integer = 7

    ' PAROVACIA TABULKA KURZU HLAVNE KURZY BOOK A EXCHANGE 
    Public wcTabCmbBoExPar As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabCmbBoExPar; byTabCmbBoExParPoc (3) must stay one greater than the
    ''' highest index.
    ''' </summary>
    Public Const byTabCmbBoExPar0shInSaKa As Integer = 0   '$HINSIDE = index stávky
    Public Const byTabCmbBoExPar1stSaKa5 As Integer = 1        '$HSaKa5 = Actual HSaKa
    Public Const byTabCmbBoExPar2stNazev As Integer = 2          '$NAZEV a ak je N-, tak tento riadok nebol aktuálne ponúkaný 
    Public Const byTabCmbBoExParPoc As Integer = 3

    ' KURZOVÁ TABULKA LIST STÁVOK 
    Public Const byTabCmbSaKa0inSaKa_PlMi As Integer = 0          ' w..P(0) '$SaKa4MinusPlus 
    Public Const byTabCmbSaKa1typKurNumBase As Integer = 1        ' w..P(1) '$typKur3num_MinusPlus_Base
    Public Const byTabCmbSaKa2stBacLay3Akt As Integer = 2         ' w..P(2) '$BACLAYakt
    Public Const byTabCmbSaKa3typKurNumAkt As Integer = 3         ' w..P(3) '$typKur3num_MinusPlus_Aktuál ' SKRATKA TYPU KURZOV cisel
    Public Const byTabCmbSaKa4stKurCis3_3 As Integer = 4          ' w..P(4) '$BAN(->B4->L4 a riadok more byt Not Disabled
    Public Const byTabCmbSaKa5stKurHru3_3 As Integer = 5          ' w..P(5) '$=w.P(4,i) & " - " & M
    Public Const byTabCmbSaKaPoc As Integer = 6

    ' TABULKA SEZNAM ZÁPASOV
    Public wcTabSeZa As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabSeZa; byTabSeZaSloPoc (9) is the column count that SubWcTabSeZaINIT
    ''' passes to InitSR, so adding a column means raising it too.
    ''' </summary>
    Public Const byTabSeZaSlo0stEvents_ID As Integer = 0    ' $eHASH  Events_ID "10887.HASH"  
    Public Const byTabSeZaSlo1spo3 As Integer = 1    ' $spo3
    Public Const byTabSeZaSlo2spostasouwom19 As Integer = 2    ' $HOME-AWAY (headPOL(2)
    Public Const byTabSeZaSlo3league12 As Integer = 3    ' $eLEAGUE            (12 characters)
    Public Const byTabSeZaSlo4league50 As Integer = 4    ' $eLeagueName        (extra information)
    Public Const byTabSeZaSlo5datTimGMT As Integer = 5    ' $GMT DateTime
    Public Const byTabSeZaSlo6match50 As Integer = 6    ' $eMatchName        
    Public Const byTabSeZaSlo7domaci As Integer = 7    ' $eHOME  
    Public Const byTabSeZaSlo8hoste As Integer = 8    ' $eAWAY  
    Public Const byTabSeZaSloPoc As Integer = 9

    ' WC_TabGrid.VB_Net-- KurBo
    Public wcTabKurBo As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabKurBo; byTabKurBoSloPoc (10) is the column count passed to InitSR
    ''' by SubWcTabKurBookINIT and SubWcTabKurBoExINIT.
    ''' </summary>
    Public Const byTabKurBoSlo0SaKa4 As Integer = 0            '$SaKa4MinusPlus 
    Public Const byTabKurBoSlo1typKur As Integer = 1      '$typKur3num_MinusPlus ' SKRATKA TYPU KURZOV cisel
    Public Const byTabKurBoSlo2radSeZa As Integer = 2        '$HOME-AWAY
    Public Const byTabKurBoSlo3hodKur As Integer = 3  ' $eMDS_PRICE
    Public Const byTabKurBoSlo4origKod As Integer = 4   ' $eoricodsp "1001.VB" povodny kod
    Public Const byTabKurBoSlo5idAutLiMa As Integer = 5    '$eEventId="6432.HASH"--- platí pre všetky riadky
    Public Const byTabKurBoSlo6SaKa4typKur3 As Integer = 6                          ' $BAC(-LAY0->B-3 riadku
    Public Const byTabKurBoSlo7typKur3SaKa4 As Integer = 7                          ' $BAN(->B4->L4 a riadok more byt Not Disabled
    Public Const byTabKurBoSlo8reaHodKur As Integer = 8
    Public Const byTabKurBoSlo9ameInv As Integer = 9              ' $eAMEINV "Win"
    Public Const byTabKurBoSloPoc As Integer = 10

    ' WC_TabGrid.VB_Net-- KurEx
    Public wcTabKurEx As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabKurEx, as read by SubInsertOddsExch and
    ''' SubVymazSkupinKurzu_Zapis_OddsExch; only the first four characters of column 0 are used as
    ''' the exchange code, and column 1 must hold text that parses as a Short type number.
    ''' </summary>
    Public Const byTabKurExSlo00Exch4baLa As Integer = 0   '$Exch  "BETFAIR"--- platí pre všetky riadky
    Public Const byTabKurExSlo01typKur As Integer = 1   '$typKurNum "19 / tt (13:10)" '$typKurText_T 
    Public Const byTabKurExSlo02radSeZa As Integer = 2    '$HOME-AWAY
    Public Const byTabKurExSlo03sgOddBAC As Integer = 3   '$BACprice         '  '$BACratio 
    Public Const byTabKurExSlo04castkaBAC As Integer = 4    '$BACvol
    Public Const byTabKurExSlo05stCur As Integer = 5     '$Currency
    Public Const byTabKurExSlo06sgOddLAY As Integer = 6   ' $LAYprice         ' '$LAYratio 
    Public Const byTabKurExSlo07castkaLAY As Integer = 7    '$LAYvol     
    Public Const byTabKurExSlo08origKod As Integer = 8   ' $eoricodsp "1001.VB" povodny kod
    Public Const byTabKurExSlo09idAutLiMa As Integer = 9    '$eEventId="6432.HASH"--- platí pre všetky riadky
    ''' <summary>
    ''' Columns 3, 4, 6 and 7 are parsed as Single, and column 5 is passed on as the currency text
    ''' unchanged.
    ''' </summary>
    Public Const byTabKurExSlo10Exch4typKur3 As Integer = 10                          ' $LIQUID aj $HASMOREDEPTH<-1 =>  $HDEPTHN
    Public Const byTabKurExSlo11typKur3Exch4 As Integer = 11                          ' $BAN(->B4->L4 a riadok more byt Not Disabled
    ''' <summary>
    ''' SubVymazSkupinKurzu_Zapis_OddsExch reads this column to group rows: any value other than
    ''' exactly "N" marks the row as limited input.
    ''' </summary>
    Public Const byTabKurExSlo12reaHodKur As Integer = 12
    ''' <summary>
    ''' Both insert paths read this column for the stored limited flag: empty, "n" or "N" gives
    ''' False, and anything else, such as "Win", gives True.
    ''' </summary>
    Public Const byTabKurExSlo13ameInv As Integer = 13              ' $Winner Exchange
    ''' <summary>
    ''' Column count for wcTabKurEx, passed to InitSR; it must stay one greater than the highest
    ''' column index above.
    ''' </summary>
    Public Const byTabKurExSloPoc As Integer = 14

    Public stSeznKombOrigSuBe As String
    Public stSeznKombBaseSuBe As String
    Public loAktRadSuBe As Long

    ''' <summary>
    ''' Column indices into wcTabPomSuBe; byTabPomSuBeSloPoc (6) is their count.
    ''' </summary>
    Public Const byTabPomSuBeSlo0inTypKur As Integer = 0      '   .P(0) stSaKa4 = M(.P(1,i),.P(2,i)) 
    Public Const byTabPomSuBeSlo1inTypKur As Integer = 1      '   .P(1) shTypKurNum = treba POROVNAT rozsah od Typkur do typKur3
    Public Const byTabPomSuBeSlo2inTypKur As Integer = 2      '   .P(2) shTypKurNum = treba POROVNAT rozsah od Typkur do typKur3
    Public Const byTabPomSuBeSlo3inTypKur As Integer = 3      '   .P(3) stSaKa4 = M(.P(1,i),.P(2,i)) 
    Public Const byTabPomSuBeSlo4stRemVyr As Integer = 4
    Public Const byTabPomSuBeSlo5stPrio4n As Integer = 5       '   .P(4) stSaKa4 = M(.P(1,i),.P(2,i)) 
    Public Const byTabPomSuBeSloPoc As Integer = 6
    Public wcTabPomSuBe As wc_PoleSR

    ' (1) hlavna tabulka v LISTE SUB či BE -- krneltabula
    Public Const byTabZapSuBeSlo00stKoefZlod3_3 As Integer = 0    '$stKoefZlod3_3 krneltabula
    Public Const byTabZapSuBeSlo01stKoefZlod0 As Integer = 1      '0-M(.R(9,i),.R(10,i)) '$ KOEFIC ZLOMU
    Public Const byTabZapSuBeSlo02shTypKurNumA As Integer = 2
    Public Const byTabZapSuBeSlo03stTypKurTexA As Integer = 3     'RE tt(18:52:00)
    Public Const byTabZapSuBeSlo04sgCisKurPouA As Integer = 4     'SEM, CO SA DA NAPISAT
    Public Const byTabZapSuBeSlo05sgCisKurAbez_BL As Integer = 5  'SEM PRESNE CISLO  5.2
    Public Const byTabZapSuBeSlo06shTypKurNumB As Integer = 6
    Public Const byTabZapSuBeSlo07stTypKurTexB As Integer = 7
    Public Const byTabZapSuBeSlo08sgCisKurPouB As Integer = 8
    Public Const byTabZapSuBeSlo09sgCisKurBbez_BL As Integer = 9
    Public Const byTabZapSuBeSlo10shTypKurNumC As Integer = 10
    Public Const byTabZapSuBeSlo11stTypKurTexC As Integer = 11
    Public Const byTabZapSuBeSlo12sgCisKurPouC As Integer = 12
    Public Const byTabZapSuBeSlo13sgCisKurCbez_BL As Integer = 13
    Public Const byTabZapSuBeSlo14shTypKurNumD As Integer = 14
    Public Const byTabZapSuBeSlo15stTypKurTexD As Integer = 15
    Public Const byTabZapSuBeSlo16sgCisKurPouD As Integer = 16
    Public Const byTabZapSuBeSlo17sgCisKurDbez_BL As Integer = 17
    Public Const byTabZapSuBeSlo18st_BL_abcd As Integer = 18
    Public Const byTabZapSuBeSlo19st_BOOK_abcd As Integer = 19
    Public Const byTabZapSuBeSlo20chTypDos1BOOK As Integer = 20
    Public Const byTabZapSuBeSlo21stRetKomb1BOOK As Integer = 21
    Public Const byTabZapSuBeSloPoc As Integer = 22
    ''' <summary>
    ''' The same 22 columns of wcTabZapSuBe by the names SubRadSuBe writes them under.
    ''' </summary>
    Public Enum EnumRadZapSuB
        stKoefZlodRozd_znacenEN = byTabZapSuBeSlo00stKoefZlod3_3
        stKoefZlodyxIntu = byTabZapSuBeSlo01stKoefZlod0
        stBooRozd_TypKurID_A = byTabZapSuBeSlo02shTypKurNumA
        stBooRozd_StavCasBookKey_A = byTabZapSuBeSlo03stTypKurTexA
        stBooRozd_KurzDou2 = byTabZapSuBeSlo04sgCisKurPouA
        stBooRozd_KurzDou2puv = byTabZapSuBeSlo05sgCisKurAbez_BL
        stBooRozd_TypKurID_B = byTabZapSuBeSlo06shTypKurNumB
        stBooRozd_StavCasBookKey_B = byTabZapSuBeSlo07stTypKurTexB
        stBooRozd_KurzDou2_B = byTabZapSuBeSlo08sgCisKurPouB
        stBooRozd_KurzDou2puv_B = byTabZapSuBeSlo09sgCisKurBbez_BL
        stBooRozd_TypKurID_C = byTabZapSuBeSlo10shTypKurNumC
        stBooRozd_StavCasBookKey_C = byTabZapSuBeSlo11stTypKurTexC
        stBooRozd_KurzDou2_C = byTabZapSuBeSlo12sgCisKurPouC
        stBooRozd_KurzDou2puv_C = byTabZapSuBeSlo13sgCisKurCbez_BL
        stBooRozd_TypKurID_D = byTabZapSuBeSlo14shTypKurNumD
        stBooRozd_StavCasBookKey_D = byTabZapSuBeSlo15stTypKurTexD
        stBooRozd_KurzDou2_D = byTabZapSuBeSlo16sgCisKurPouD
        stBooRozd_KurzDou2puv_D = byTabZapSuBeSlo17sgCisKurDbez_BL
        stBooRozd_Tenk01S = byTabZapSuBeSlo18st_BL_abcd
        stBooRozd_Tenk02S = byTabZapSuBeSlo19st_BOOK_abcd
        stBooRozd_Tenk03S = byTabZapSuBeSlo20chTypDos1BOOK
        stBooRozd_Tenk04S = byTabZapSuBeSlo21stRetKomb1BOOK
    End Enum
    Public wcTabZapSuBe As wc_PoleSR

    Public stSeznKombOrigVaBe As String
    Public stSeznKombBaseVaBe As String
    Public loAktRadVaBe As Long

    ''' <summary>
    ''' Column indices into wcTabPomVaBe; the count of 2 is one past the last index.
    ''' </summary>
    Public Const byTabPomVaBeSlo0stBaseTypKur3_4 As Integer = 0
    Public Const byTabPomVaBeSlo1stSeznTypKur As Integer = 1
    Public Const byTabPomVaBeSloPoc As Integer = 2
    Public wcTabPomVaBe As wc_PoleSR

    ''' <summary>
    ''' Column indices into wcTabFilKurBo; byTabFilKurBoSloPoc (5) is their count.
    ''' </summary>
    Public Const byTabFilKurBoSlo0typKurBas3Org3 As Integer = 0        '$typKur3num_MinusPlus bez minusu plusu 
    Public Const byTabFilKurBoSlo1stBook4 As Integer = 1              ' stBook4 = BOOK1,BOOK2,BOOK3,BOOK4
    Public Const byTabFilKurBoSlo2shInBook As Integer = 2             ' shInBook
    Public Const byTabFilKurBoSlo3KurHrNNN_NNN As Integer = 3         ' KurHrNNN_NNN
    Public Const byTabFilKurBoSlo4KurCiNNN_NNN As Integer = 4         ' KurCiNNN_NNN
    Public Const byTabFilKurBoSloPoc As Integer = 5

    Public wcTabFilKurBo As wc_PoleSR


    ''' <summary>
    ''' Column indices into wcTabFilBLaEx; byTabFilBLaExSloPoc (8) is their count.
    ''' </summary>
    Public Const byTabFilBLaExSlo0shTypKur3 As Integer = 0             '$typKur3num_MinusPlus s minusom plusom 
    Public Const byTabFilBLaExSlo1stExch4 As Integer = 1              ' stExch4 = BFAIR, SMCOM, BE12, 
    Public Const byTabFilBLaExSlo2shInExch As Integer = 2             ' shInBook
    Public Const byTabFilBLaExSlo3KurHrNNN_NNN As Integer = 3         ' KurHrNNN_NNN
    Public Const byTabFilBLaExSlo4KurCiNNN_NNN As Integer = 4         ' KurCiNNN_NNN
    Public Const byTabFilBLaExSlo5shTypKurOrig As Integer = 5         ' implicitne, ked je nedefinovane
    Public Const byTabFilBLaExSlo6stBacLay3 As Integer = 6            ' implicitne, ked je nedefinovane
    Public Const byTabFilBLaExSlo7boPouNabYN As Integer = 7                  ' nabidka, not .SizeBet == -1
    Public Const byTabFilBLaExSloPoc As Integer = 8

    Public wcTabFilBLaEx As wc_PoleSR


    ''' <summary>
    ''' Same layout as the wcTabFilBLaEx columns, kept as a separate set of constants for
    ''' wcTabFil_BlEx.
    ''' </summary>
    Public Const byTabFil_BlExSlo0shTypKur3 As Integer = 0             '$typKur3num_MinusPlus s minusom plusom 
    Public Const byTabFil_BlExSlo1stExch4 As Integer = 1              ' stExch4 = BFAIR, SMCOM, BE12, 
    Public Const byTabFil_BlExSlo2shInExch As Integer = 2             ' shInBook
    Public Const byTabFil_BlExSlo3KurHrNNN_NNN As Integer = 3         ' KurHrNNN_NNN
    Public Const byTabFil_BlExSlo4KurCiNNN_NNN As Integer = 4         ' KurCiNNN_NNN
    Public Const byTabFil_BlExSlo5shTypKurOrig As Integer = 5         ' implicitne, ked je nedefinovane
    Public Const byTabFil_BlExSlo6stBacLay3 As Integer = 6            ' implicitne, ked je nedefinovane
    Public Const byTabFil_BLExSlo7boPouNabYN As Integer = 7                  ' nabidka, not .SizeBet == -1
    Public Const byTabFil_BlExSloPoc As Integer = 8

    Public wcTabFil_BlEx As wc_PoleSR

    Public wcTabImpKurzu As wc_PoleSR
    ''' <summary>
    ''' Column indices into wcTabImpKurzu; byTabImpKurzuSloPoc (8) is the column count used by
    ''' SubWcTabImpKurzuINIT.
    ''' </summary>
    Public Const byTabImpKurzuSlo0kodVetyDatCas As Integer = 0                '  kody 0; 1 , 2, 3, 4 
    Public Const byTabImpKurzuSlo1kod012 As Integer = 1
    Public Const byTabImpKurzuSlo2kod012 As Integer = 2
    Public Const byTabImpKurzuSlo3kod012 As Integer = 3
    Public Const byTabImpKurzuSlo4kod012 As Integer = 4
    Public Const byTabImpKurzuSlo5origRadBezKom As Integer = 5
    Public Const byTabImpKurzuSlo6radekVcetKom As Integer = 6
    Public Const byTabImpKurzuSlo7radekVlozPred As Integer = 7            ' pred sa bude vkladat kod 0-1-2-3-4
    Public Const byTabImpKurzuSloPoc As Integer = 8

    Public Const shIndPoc0_3 As Integer = 3

    ''' <summary>
    ''' All four markers are exactly three characters long, so fixed-width Mid or Left slicing can
    ''' use any of them interchangeably.
    ''' </summary>
    Public Const stBac3 As String = "BAC"
    Public Const stLay3 As String = "LAY"
    Public Const stBan3 As String = "->B"
    Public Const stLan3 As String = "->L"

    Private stSeznListMatch_stEventIdTOidAut As String
    Private dtListLeagsX As ZalteVikSQLiDataSet.ListMatchDataTable

    ''' <summary>
    ''' Always builds a fresh table and drops any previous reference without calling EraseSR on it,
    ''' so call SubWcTabImpKurzuZRUS first if that cleanup is needed.
    ''' </summary>
    Sub SubWcTabImpKurzuINIT()
        wcTabImpKurzu = New wc_PoleSR
        wcTabImpKurzu.InitSR(byTabImpKurzuSloPoc, 5, 5)
    End Sub

    ''' <summary>
    ''' Here the reset to Nothing sits inside the same Try as EraseSR, so the field is cleared only
    ''' when EraseSR returns normally; the other ZRUS routines clear the field outside their Try.
    ''' </summary>
    Sub SubWcTabImpKurzuZRUS()
        Try
            wcTabImpKurzu.EraseSR()
            wcTabImpKurzu = Nothing
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Recreates both odds tables in one step; it does the same work as SubWcTabKurBookINIT
    ''' followed by SubWcTabKurExchINIT.
    ''' </summary>
    Sub SubWcTabKurBoExINIT()
        wcTabKurBo = New wc_PoleSR
        wcTabKurBo.InitSR(byTabKurBoSloPoc, 5, 5)
        wcTabKurEx = New wc_PoleSR
        wcTabKurEx.InitSR(byTabKurExSloPoc, 5, 5)
    End Sub
    Sub SubWcTabKurBookINIT()
        wcTabKurBo = New wc_PoleSR
        wcTabKurBo.InitSR(byTabKurBoSloPoc, 5, 5)
    End Sub
    Sub SubWcTabKurExchINIT()
        wcTabKurEx = New wc_PoleSR
        wcTabKurEx.InitSR(byTabKurExSloPoc, 5, 5)
    End Sub
    ''' <summary>
    ''' Each EraseSR call has its own Try, so a failure on the first table still lets the second be
    ''' erased. Both fields end up Nothing even if they were never initialised, and then the
    ''' NullReferenceException is swallowed.
    ''' </summary>
    Sub SubWcTabKurBoExZRUS()
        Try : wcTabKurBo.EraseSR() : Catch ex As Exception : End Try
        wcTabKurBo = Nothing
        Try : wcTabKurEx.EraseSR() : Catch ex As Exception : End Try
        wcTabKurEx = Nothing
    End Sub
    Sub SubWcTabKurBookZRUS()
        Try : wcTabKurBo.EraseSR() : Catch ex As Exception : End Try
        wcTabKurBo = Nothing
    End Sub
    Sub SubWcTabKurExchZRUS()
        Try : wcTabKurEx.EraseSR() : Catch ex As Exception : End Try
        wcTabKurEx = Nothing
    End Sub

    ''' <summary>
    ''' Like the other INIT routines, this replaces the reference without erasing an earlier table.
    ''' </summary>
    Sub SubWcTabSeZaINIT()
        wcTabSeZa = New wc_PoleSR
        wcTabSeZa.InitSR(byTabSeZaSloPoc, 5, 5)
    End Sub
    ''' <summary>
    ''' Safe to call on an uninitialised table: the exception from EraseSR is swallowed and the
    ''' field still ends as Nothing.
    ''' </summary>
    Sub SubWcTabSeZaZRUS()
        Try : wcTabSeZa.EraseSR() : Catch ex As Exception : End Try
        wcTabSeZa = Nothing
    End Sub

    ''' <summary>
    ''' Returns every ListMatch row whose GMT time falls in the given window as one delimited
    ''' string, "|eventId,idAut|eventId,idAut|". For example, rows ("A1", 5) and ("B2", 7) give
    ''' "|A1,5|B2,7|", and an empty window gives just "|". Because each pair is framed by "|", a
    ''' caller can find a match with InStr on "|" &amp; eventId &amp; ",".
    ''' </summary>
    Function FceSeznListMatch(ByVal daDatCAS_GMT_OD As Date, ByVal daDatCAS_GMT_DO As Date) As String
        Dim dtListMatchX As New ZalteVikSQLiDataSet.ListMatchDataTable

        ' A new local DataTable is filled on every call, so results never mix with earlier calls.
        taListMatch.FillStEventID_idAut_GmtOdDo(dtListMatchX, daDatCAS_GMT_OD, daDatCAS_GMT_DO)

        Dim loAutLiMa As Long
        Dim stEventID As String

        Dim stCysla As String = "|"

        For Each drw As ZalteVikSQLiDataSet.ListMatchRow In dtListMatchX
            ' Typed DataSet column getters throw when the stored value is DBNull, so a missing id
            ' becomes 0 and a missing event id becomes an empty string instead of aborting the
            ' list. Stop halts only when boVyvojProstr is True.
            Try
                loAutLiMa = drw.idAut
            Catch ex As Exception
                If boVyvojProstr Then Stop
                loAutLiMa = 0
            End Try
            Try
                stEventID = drw.stEvent_ID
            Catch ex As Exception
                If boVyvojProstr Then Stop
                stEventID = ""
            End Try

            ' The event id is written before the id, matching the "|eventId,idAut|" format that
            ' readers of this string expect.
            stCysla = stCysla & stEventID & "," & CStr(loAutLiMa) & "|"

        Next

        Return stCysla

    End Function

    ''' <summary>
    ''' Inserts every acceptable row of the module-level wcTabKurEx as a new OddsExch row for the
    ''' given match. It never updates or deletes, so the table must already be created and filled,
    ''' and existing database rows for the same match and type are not checked.
    ''' </summary>
    Sub SubInsertOddsExch(ByVal loIDaut_ListMatch As Long, ByVal stSOUR2 As String)
        Dim biLimitovana As Boolean = False
        Dim i As Long

        ' ------- 4. POLOŽKA  WC_TabGrid.VB_Net-- KurEx
        Dim sgVoluBac As Single
        ' ------- 6. POLOŽKA  WC_TabGrid.VB_Net-- KurEx
        Dim sgDLayer As Single
        ' ------- 3. POLOŽKA  WC_TabGrid.VB_Net-- KurEx
        Dim sgOdd3View As Single
        ' ------- 5. POLOŽKA  WC_TabGrid.VB_Net-- KurEx
        Dim sgOddLAY As Single

        ' --- vstupny typKur
        Dim inTypKurNum As Short
        ' --- CUR
        Dim stCur As String
        Dim stExch4 As String
        Dim stEventID As String
        ' Type numbers already inserted in this call, kept as "|5|17|" so that a lookup of "|n|"
        ' cannot match part of a longer number.
        Dim stSeznUzKodovTK As String = "|"

        With wcTabKurEx
            For i = 0 To .CountSR - 1
                ' stEventID is reused as scratch text for every column read in this loop, not only
                ' for an event id. Mid with length 4 returns the whole string when the exchange
                ' name is shorter.
                stEventID = .POL(byTabKurExSlo00Exch4baLa, i)
                stExch4 = Mid(stEventID, 1, 4)

                stEventID = .POL(byTabKurExSlo01typKur, i)

                ' A row whose text fails to parse is not dropped here unless boVyvojProstr halts.
                ' It then goes through the range test below with whatever value the parser left.
                If Not FceShortTryParseOK(stEventID, inTypKurNum, -1) AndAlso _
                               boVyvojProstr Then Stop

                ' iba kurzy v rozsahu 3 az 262, kazdy typKur len raz
                If inTypKurNum < 3 Or inTypKurNum > 262 Or InStr(stSeznUzKodovTK, "|" & CStr(inTypKurNum) & "|") > 0 Then
                    ' Rows outside 3 to 262, or repeating a type number already inserted, are
                    ' skipped. With the list at "|5|", a second row of type 5 is dropped, and type
                    ' 2 or 263 never reaches the database.
                    If boVyvojProstr Then Stop
                Else
                    stEventID = .POL(byTabKurExSlo03sgOddBAC, i)
                    ' A price or volume that fails to parse does not stop the row; the insert
                    ' still runs with whatever the parser left in the variable.
                    If Not FceSingleTryParseOK(stEventID, sgOdd3View, 0) AndAlso boVyvojProstr Then Stop
                    stEventID = .POL(byTabKurExSlo04castkaBAC, i)
                    If Not FceSingleTryParseOK(stEventID, sgVoluBac, 0) AndAlso boVyvojProstr Then Stop
                    stCur = .POL(byTabKurExSlo05stCur, i)
                    stEventID = .POL(byTabKurExSlo06sgOddLAY, i)
                    If Not FceSingleTryParseOK(stEventID, sgOddLAY, 0) AndAlso boVyvojProstr Then Stop
                    stEventID = .POL(byTabKurExSlo07castkaLAY, i)
                    If Not FceSingleTryParseOK(stEventID, sgDLayer, 0) AndAlso boVyvojProstr Then Stop
                    stEventID = .POL(byTabKurExSlo13ameInv, i)
                    ' "Win" gives True; "", "n" and "N" give False.
                    biLimitovana = Not (stEventID = "" OrElse UCase(stEventID) = "N")

                    Try
                        ' Prices go through FKK and volumes are converted from Single to Decimal
                        ' with CDec; the type text is taken from FceTypKurText rather than from
                        ' the grid.
                        taOddsExch.InsertQueryOEx(loIDaut_ListMatch, stExch4, inTypKurNum, _
                                                  FceTypKurText(inTypKurNum), FKK(sgOdd3View), CDec(sgVoluBac), _
                                                  stCur, FKK(sgOddLAY), CDec(sgDLayer), stSOUR2, biLimitovana)
                        ' The type is recorded only after a successful insert, so if an insert
                        ' throws, a later row with the same type number may still be inserted.
                        stSeznUzKodovTK = stSeznUzKodovTK & CStr(inTypKurNum) & "|"
                    Catch ex As Exception
                        If boVyvojProstr Then Stop
                    End Try
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Brings the stored OddsExch rows for one exchange and match in line with a grid of fresh
    ''' exchange odds. The last parameter lists existing rows as "|EXCH;typKur,idAut|", for example
    ''' "|BFAI;17,1234|BFAI;18,1235|". Entries matched by an update are taken out of that list, and
    ''' whatever is left for st_EXCH4 is deleted at the end. The list is passed ByVal, so the
    ''' trimming done here never reaches the caller.
    ''' </summary>
    Sub SubVymazSkupinKurzu_Zapis_OddsExch(ByVal wcTAB_KurEx As wc_PoleSR, ByVal st_EXCH4 As String, ByVal loIDaut_ListMatch As Long, ByVal stSOUR_2 As String, ByVal stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS As String)
        ' ---------------------------------------------------------------------------
        ' 1. úsek - vymazanie skupin kurzov, ktore prisli bez limitu
        ' 2. úsek - kurzy, ktore nie su v DB => insert, ktore su v DB => update
        ' 3. úsek - zvysne kurzy burzy zo zoznamu sa vymazu
        ' ---------------------------------------------------------------------------
        Dim i As Long
        Dim stZaznam As String
        Dim shPodZaznam As Short
        ' Group flags are built here as "idAut;EXCH,group;Y|" entries behind a leading "|".
        Dim stOld_AA As String = "|"
        Dim stSeznVymTypKurNum As String = "|"
        Dim stTypKurNumExch4 As String
        Dim stRemainExch4 As String
        Dim stExch4 As String
        Dim stPol As String

        Dim shTypKurNum As Short
        Dim boLAYEx As Boolean
        Dim boLimitedNabidka As Boolean
        Dim sgOddBac As Single
        Dim sgCastkaBac As Single
        Dim sgOddLay As Single
        Dim sgCastkaLay As Single
        ' --- CUR
        Dim stCur As String

        ' Numeric group code used in the group key; the Select Case below turns it back into a
        ' type-number range.
        Dim inNtkTyp4 As modKurzyRutiny.enSkupKursu

        Dim stSkupKursu As String
        Dim shTypKurNumN As Short
        Dim boLimitedVstup As Boolean

        Dim inZaciatokNaNajdenehoRetazca As Long
        Dim inDlzNajdenehoRetazca As Short
        Dim loZacStringBetween As Long
        Dim stSeznUzTypKurNumExch4 As String
        Dim inPozicGravisExch4 As Long
        Dim inPozicExch4 As Long
        Dim stNajdRetazecExch4 As String
        Dim idAutBfa1Zap As Long
        Dim loIdAutOEx As Long


        With wcTAB_KurEx
            For i = 0 To .CountSR - 1
                shTypKurNumN = CType(.POL(byTabKurExSlo01typKur, i), Short)

                ' Type numbers that match no range below, such as 36 to 43, keep the 1X2 group.
                ' The Select Case further down maps 0 to 3..35, 1 to 36..43, 2 to 116..177, 3 to
                ' 44..115 and 4 to 178..262, so the enum's numeric values must match those ranges.
                inNtkTyp4 = enSkupKursu.enSkupKursu1X2
                If shTypKurNumN >= 116 And shTypKurNumN <= 177 Then
                    inNtkTyp4 = enSkupKursu.enSkupKursuAsi2
                ElseIf shTypKurNumN >= 44 And shTypKurNumN <= 115 Then
                    inNtkTyp4 = enSkupKursu.enSkupKursuHan3
                ElseIf shTypKurNumN >= 3 And shTypKurNumN <= 35 Then
                    inNtkTyp4 = enSkupKursu.enSkupKursuSco
                ElseIf shTypKurNumN >= 178 And shTypKurNumN <= 262 Then
                    inNtkTyp4 = enSkupKursu.enSkupKursuGol
                End If

                ' A row counts as unlimited only when column 12 is exactly "N"; any other text,
                ' including an empty string, counts as limited.
                boLimitedVstup = .POL(byTabKurExSlo12reaHodKur, i) <> "N"
                ' The group key is taken from column 9 of the row, not from loIDaut_ListMatch, for
                ' example "|812;BFAI,4;". The leading "|" and the trailing ";" stop "|81;" from
                ' matching inside "|812;".
                stSkupKursu = "|" & .POL(byTabKurExSlo09idAutLiMa, i) & ";" & _
                    UCase(Mid(.POL(byTabKurExSlo00Exch4baLa, i), 1, 4)) & _
                    "," & CStr(inNtkTyp4) & ";"

                ' ak je boLimitedVstup = True, skupina sa oznaci N
                inZaciatokNaNajdenehoRetazca = InStr(stOld_AA, stSkupKursu)
                ' On the first row of a group the key is appended without its "|", because
                ' stOld_AA already ends in one, followed by the flag: "|" becomes "|812;BFAI,4;N|"
                ' for a limited row.
                If inZaciatokNaNajdenehoRetazca = 0 Then
                    stOld_AA = stOld_AA & Mid(stSkupKursu, 2) & IIf(boLimitedVstup, "N", "Y") & "|"
                Else
                    ' This moves to the flag character just after the key. The flag changes only
                    ' from Y to N, so a group keeps Y only if every one of its rows was unlimited.
                    inZaciatokNaNajdenehoRetazca += stSkupKursu.Length

                    Dim chVstupnyVyzHasMoreDepth As Char = Mid(stOld_AA, inZaciatokNaNajdenehoRetazca, 1)

                    If chVstupnyVyzHasMoreDepth = "Y" AndAlso boLimitedVstup Then
                        stOld_AA = Mid(stOld_AA, 1, inZaciatokNaNajdenehoRetazca - 1) & _
                            "N" & Mid(stOld_AA, inZaciatokNaNajdenehoRetazca + 1)
                    End If
                End If

            Next
        End With

        ' Removing the leading "|" leaves each entry terminated by its own "|", which the loop
        ' below uses to split off one entry at a time.
        stOld_AA = Mid(stOld_AA, 2)
        Do
            ' zisti prvy retazec, ktory definuje skupinu kurzov, co chces zmazat
            inZaciatokNaNajdenehoRetazca = InStr(stOld_AA, "|")
            If inZaciatokNaNajdenehoRetazca <= 0 Then Exit Do

            ' Lets the form repaint and handle input between database calls during a long run of
            ' deletes.
            Application.DoEvents()
            ' For the entry "812;BFAI,4;Y", this takes 812 as the match id, then "BFAI" as the
            ' exchange and "4;Y" as the remainder.
            stZaznam = Mid(stOld_AA, 1, inZaciatokNaNajdenehoRetazca - 1)

            stOld_AA = Mid(stOld_AA, inZaciatokNaNajdenehoRetazca + 1)
            shPodZaznam = CType(InStr(stZaznam, ";"), Short)
            FceLongTryParseOK(Mid(stZaznam, 1, shPodZaznam - 1), idAutBfa1Zap, -1)
            If boVyvojProstr AndAlso idAutBfa1Zap <= 0 Then Stop
            stZaznam = Mid(stZaznam, shPodZaznam + 1)


            shPodZaznam = CType(InStr(stZaznam, ","), Short)
            stTypKurNumExch4 = Mid(stZaznam, 1, shPodZaznam - 1)
            stRemainExch4 = Mid(stZaznam, shPodZaznam + 1)

            ' This assumes a one-character group code: a two-digit code would move the ";" and the
            ' group would read as not Y. Groups marked N are not deleted here; their rows are left
            ' for the update step and the final clean-up.
            boLAYEx = Mid(stRemainExch4, 2, 2) = ";Y"
            If boLAYEx Then

                ' An all-unlimited group has every stored row of its type range deleted for that
                ' match and exchange, so the rows in the grid are inserted fresh in the next step.
                ' For example, "4;Y" clears types 178 to 262.
                Select Case Mid(stRemainExch4, 1, 1)
                    Case 0
                        Try
                            ' typKur 3 az 35
                            taOddsExch.DeleteQuery_idAutListMatchEQ_Exch4_LIKE_inTypKurNum_OdDo _
                                (idAutBfa1Zap, stTypKurNumExch4, 3, 35)
                            stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = FceVyradTypKurZoSezn(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stTypKurNumExch4, 3, 35)
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    Case 1
                        Try
                            ' typKur 36 az 43
                            taOddsExch.DeleteQuery_idAutListMatchEQ_Exch4_LIKE_inTypKurNum_OdDo _
                                (idAutBfa1Zap, stTypKurNumExch4, 36, 43)
                            stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = FceVyradTypKurZoSezn(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stTypKurNumExch4, 36, 43)

                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    Case 2
                        Try
                            ' typKur 116 az 177
                            taOddsExch.DeleteQuery_idAutListMatchEQ_Exch4_LIKE_inTypKurNum_OdDo _
                                (idAutBfa1Zap, stTypKurNumExch4, 116, 177)
                            stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = FceVyradTypKurZoSezn(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stTypKurNumExch4, 116, 177)
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    Case 3
                        Try
                            ' typKur 44 az 115
                            taOddsExch.DeleteQuery_idAutListMatchEQ_Exch4_LIKE_inTypKurNum_OdDo _
                                (idAutBfa1Zap, stTypKurNumExch4, 44, 115)
                            stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = FceVyradTypKurZoSezn(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stTypKurNumExch4, 44, 115)

                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    Case 4
                        Try
                            ' typKur 178 az 262
                            taOddsExch.DeleteQuery_idAutListMatchEQ_Exch4_LIKE_inTypKurNum_OdDo _
                                (idAutBfa1Zap, stTypKurNumExch4, 178, 262)
                            stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = FceVyradTypKurZoSezn(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stTypKurNumExch4, 178, 262)
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    ' A group code outside 0 to 4 deletes nothing.
                    Case Else
                        If boVyvojProstr Then Stop
                End Select
            End If
        Loop

        With wcTAB_KurEx
            ' stSeznUzTypKurNum holds the types inserted in this pass and stSeznUpdTypKurNum the
            ' types updated, both as "|n|" lists, so that each type number is written at most
            ' once.
            Dim stSeznUzTypKurNum As String = "|"
            Dim stSeznUpdTypKurNum As String = "|"
            For i = 0 To .CountSR - 1

                stPol = .POL(byTabKurExSlo00Exch4baLa, i)
                stExch4 = Mid(stPol, 1, 4)
                stPol = .POL(byTabKurExSlo01typKur, i)
                If Not FceShortTryParseOK(stPol, shTypKurNum, -1) AndAlso _
                    boVyvojProstr Then Stop

                ' Same rule as in SubInsertOddsExch: only types 3 to 262 are written, and a type
                ' already inserted in this pass is skipped.
                If shTypKurNum < 3 _
                    Or shTypKurNum > 262 _
                    Or InStr(stSeznUzTypKurNum, "|" & CStr(shTypKurNum) & "|") > 0 Then
                    If boVyvojProstr Then Stop
                Else
                    stPol = .POL(byTabKurExSlo03sgOddBAC, i)
                    If Not FceSingleTryParseOK(stPol, sgOddBac, 0) AndAlso _
                        boVyvojProstr Then Stop
                    stPol = .POL(byTabKurExSlo04castkaBAC, i)
                    If Not FceSingleTryParseOK(stPol, sgCastkaBac, 0) AndAlso _
                        boVyvojProstr Then Stop
                    ' --- CUR
                    stCur = .POL(byTabKurExSlo05stCur, i)
                    stPol = .POL(byTabKurExSlo06sgOddLAY, i)
                    If Not FceSingleTryParseOK(stPol, sgOddLay, 0) AndAlso _
                        boVyvojProstr Then Stop
                    stPol = .POL(byTabKurExSlo07castkaLAY, i)
                    If Not FceSingleTryParseOK(stPol, sgCastkaLay, 0) AndAlso _
                        boVyvojProstr Then Stop
                    stPol = .POL(byTabKurExSlo13ameInv, i)
                    ' An empty value or "N" in column 13 stores False; any other text stores True.
                    boLimitedNabidka = Not (stPol = "" OrElse UCase(stPol) = "N")

                    ' ak sa našiel záznam tak UPDATE inak INSERT
                    loZacStringBetween = 1

                    ' The search uses the st_EXCH4 parameter, not the row's own column 0. For type
                    ' 17 on "BFAI" the key is "|BFAI;17,", and the text up to the next "|" is
                    ' taken as the stored row id; an empty result is treated as no stored row, so
                    ' the row is inserted.
                    stNajdRetazecExch4 = "|" & st_EXCH4 & ";" & CStr(shTypKurNum) & ","
                    stSeznUzTypKurNumExch4 = StringBetween12(loZacStringBetween, stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stNajdRetazecExch4, "|", False)
                    If stSeznUzTypKurNumExch4 = "" Then
                        Try
                            taOddsExch.InsertQueryOEx(loIDaut_ListMatch, st_EXCH4, shTypKurNum, _
                                                  FceTypKurText(shTypKurNum), FKK(sgOddBac), CDec(sgCastkaBac), _
                                                  stCur, FKK(sgOddLay), CDec(sgCastkaLay), stSOUR_2, boLimitedNabidka)
                            stSeznUzTypKurNum = stSeznUzTypKurNum & CStr(shTypKurNum) & "|"
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try

                        ' After an insert the rest of the loop body is skipped, so the update path
                        ' below handles only rows that already exist.
                        Continue For
                    End If
                    FceLongTryParseOK(stSeznUzTypKurNumExch4, loIdAutOEx, -1)
                    ' An id that does not parse, or a type already updated in this pass, leaves
                    ' the stored row as it is.
                    If loIdAutOEx <= 0 Or _
                        InStr(stSeznUpdTypKurNum, "|" & CStr(shTypKurNum) & "|") > 0 Then
                        If boVyvojProstr Then Stop
                    Else
                        ' vymaz zaznam z pripravovaneho zoznamu na vymazanie
                        stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = Replace(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stNajdRetazecExch4 & stSeznUzTypKurNumExch4 & "|", "|")
                        Try
                            ' The stored row is found by loIdAutOEx, and all value columns are
                            ' overwritten with the grid values.
                            taOddsExch.UpdateQueryOEx(loIDaut_ListMatch, st_EXCH4, shTypKurNum, _
                                                  FceTypKurText(shTypKurNum), FKK(sgOddBac), CDec(sgCastkaBac), _
                                                  stCur, FKK(sgOddLay), CDec(sgCastkaLay), _
                                                  stSOUR_2, boLimitedNabidka, loIdAutOEx)
                            stSeznUpdTypKurNum = stSeznUpdTypKurNum & CStr(shTypKurNum) & "|"
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    End If
                End If

            Next
        End With

        ' vymaz zvysne zaznamy burzy, ktore neprisli
        inZaciatokNaNajdenehoRetazca = 1
        ' Every entry still left for this exchange was neither updated nor matched, so each one
        ' found here is deleted from OddsExch by its id.
        stNajdRetazecExch4 = "|" & st_EXCH4 & ";"
        inDlzNajdenehoRetazca = CType(Len(stNajdRetazecExch4), Short)
        Do
            ' CompareMethod.Text makes this search case-insensitive, so "|bfai;" entries are also
            ' found for "BFAI".
            inPozicExch4 = InStr(inZaciatokNaNajdenehoRetazca, stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, stNajdRetazecExch4, CompareMethod.Text)
            If inPozicExch4 <= 0 Then Exit Do
            ' The search moves past "|EXCH;" so that the next "|" found is the closing delimiter
            ' of this entry.
            inZaciatokNaNajdenehoRetazca = CType(inPozicExch4 + inDlzNajdenehoRetazca, Long)

            inPozicGravisExch4 = InStr(inZaciatokNaNajdenehoRetazca, stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, "|", CompareMethod.Text)
            ' Without a closing "|" the entry is left alone, and the loop goes on from the
            ' advanced start position, so it cannot repeat forever.
            If inPozicGravisExch4 = 0 Then
                If boVyvojProstr Then Stop
            Else
                ' For the entry "|BFAI;18,1235|", stPol becomes "18,1235".
                stPol = Mid(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, inZaciatokNaNajdenehoRetazca, inPozicGravisExch4 - inZaciatokNaNajdenehoRetazca)
                ' vymaz Exch4-TypKurNUM-id z pripravovaneho zoznamu na vymazanie
                stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS = Mid(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, 1, inPozicExch4) & _
                                               Mid(stSEZNexch4_TypKurNum_idAut_Pro1ZAPAS, inPozicGravisExch4 + 1)

                ' The row id is the text after the comma. A missing comma or an id that does not
                ' parse deletes nothing, but the entry is still removed from the list.
                shPodZaznam = CType(InStr(stPol, ","), Short)
                If shPodZaznam = 0 Then
                    If boVyvojProstr Then Stop
                Else
                    stSeznUzTypKurNumExch4 = Mid(stPol, shPodZaznam + 1)
                    FceLongTryParseOK(stSeznUzTypKurNumExch4, loIdAutOEx, -1)
                    If loIdAutOEx <= 0 Then
                        If boVyvojProstr Then Stop
                    Else
                        ' zmaz zaznam
                        Try
                            taOddsExch.DeleteQuery_Where_IdAutEQ(loIdAutOEx)
                        Catch ex As Exception
                            If boVyvojProstr Then Stop
                        End Try
                    End If
                End If
                ' Because the removed entry's opening "|" is now the start of the next entry, the
                ' search restarts at that same position.
                inZaciatokNaNajdenehoRetazca = inPozicExch4
            End If
        Loop
    End Sub

    Private Function FceVyradTypKurZoSezn(ByVal stSezn As String, ByVal stExch4 As String, ByVal shOd As Short, ByVal shDo As Short) As String
        Dim shTyp As Short
        Dim inPoz As Integer
        Dim inKon As Integer
        Dim stHlad As String
        For shTyp = shOd To shDo
            stHlad = "|" & stExch4 & ";" & CStr(shTyp) & ","
            inPoz = InStr(stSezn, stHlad, CompareMethod.Text)
            Do While inPoz > 0
                inKon = InStr(inPoz + stHlad.Length, stSezn, "|")
                If inKon = 0 Then Exit Do
                stSezn = Mid(stSezn, 1, inPoz) & Mid(stSezn, inKon + 1)
                inPoz = InStr(stSezn, stHlad, CompareMethod.Text)
            Loop
        Next
        Return stSezn
    End Function

    ''' <summary>
    ''' Members take the values 0 to 4 in declaration order, so inserting or reordering members
    ''' changes any number stored or compared for them.
    ''' </summary>
    Enum enDosadHodKurTyp
        enDosKurzMaxHod ' posledny hodnoverny
        enDosKurzBacHod
        enDosKurzLanHod
        enDosKurzLapHod
        enDosKurzBanHod

    End Enum


End Module
