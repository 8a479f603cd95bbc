Partial Public Class frmMDIeviSureBets
    Inherits System.Windows.Forms.Form
    '
    '##############################################################################################################################
    '
    '
    '
    '
    '
    '#########################################################################################
    '
    Private Sub SubFrmSureBets(ByVal bo1_BOOK As Boolean, ByVal st1_BOOK As String, ByVal loIdAUT_SureBetsA As Long, ByVal stEventID_SureBetsA As String _
                                , ByVal stTYPkur_TexA As String, ByVal stTYPkur_TexB As String, ByVal stTYPkur_TexC As String, ByVal stTYPkur_TexD As String, ByVal st_BLabcd As String)
        '   ----------------------------------------------------
        Dim boSpolehEXCH1 As Boolean
        '
        Dim boEVENT_ID_je_SE As Boolean
        '
        Dim enBLtyp As enEXCH01nA_Nabidky_BLtyp
        '   ----------------------------------------------------
        Dim boZobrRecBA_NEBO_KURZ As Boolean
        ' These two receive the odds types returned by SubMaxKurzBookExchBASE_ToTypKurKURZ for
        ' each leg. The branch after each call decides which of them is written into the input
        ' line.
        Dim enTypKur_BEST_RECnejprvFCE As ENtk
        Dim enTypKur_BEST_KURZnejprvFCE As ENtk
        ' --------------------------------------------------------------------------------------------------------------------------
        Dim shBOOKvstup As Short
        ' shBOOKvstup keeps the index found for the incoming bookmaker text. shBOOK is the per-leg
        ' index whose code and short name go into each appended line.
        Dim shBOOK As Short
        Dim stNazev_nabizejiciho_BookExchangeBASE_Nulovy As String = ""
        Dim stNazev_nabizejiciho_BookExchangeBEST_KURZ As String = ""
        Dim stSaKaNaz_UPLNA As String
        Dim stSaKaNaz_UPLNA_1BOOK As String
        Dim sgTaxSh As Single
        Dim lo_ID_SoutSEZN_KurBoExUPDAT As Long
        Dim lo_ID_SoutSEZN_BacLayExUPDAT As Long
        ' sgKurzZobr is the price written for each leg. The call returns sgKurzMAXi as a second
        ' price, and it replaces sgKurzZobr when the exchange branch is taken.
        Dim sgKurzZobr As Single
        Dim sgKurzMAXi As Single
        Dim sgKurzPom1 As Single
        Dim sgKurzPom2 As Single
        Dim sgKurzPom3 As Single
        Dim stPreferLOUH As String
        '
        Dim stWC_Apoj_AkKo As String
        '
        Dim st2 As String
        ' st2 holds the date part and st4 the zero-padded time part, later cut into day, month,
        ' year, hour and minute for the header.
        Dim st4 As String
        '
        Dim loIDAutListMatch As Long
        '
        Dim boKurZaF As Boolean ' kurzy jsou zamerene vzdy do Furea, tedy od 0R1 ... do 1R0
        '
        Dim sh2fcTypKurTXTy_WC1_KBE1 As Short
        ' One odds-type code per leg, A to D. Legs C and D are filled only when their text is not
        ' blank.
        Dim sh2fcTypKurTXTy_WC2_KBE2 As Short
        Dim sh2fcTypKurTXTy_WC3_KBE3 As Short
        Dim sh2fcTypKurTXTy_WC4_KBE4 As Short
        '
        Dim enTypKur_zap6p1_ND_X2_txt As ENtk
        '
        Dim boMaxKurzSrovnej_Exch_je_BEST_BAC_REC As Boolean
        '--------------------------------------------------------------------------------------------------------------------------
        Dim stServSOU As String
        '
        Dim stPomStr As String
        '   ----------------------------------------------------
        Dim shpom As Short
        '
        Dim boFromRec As Boolean
        '   ----------------------------------------------------
        stSaKaNaz_UPLNA = ""
        '
        boEVENT_ID_je_SE = (Mid(stEventID_SureBetsA, 1, 1) = "s")
        '***************************** 
        shBOOKvstup = FceIndBookma(st1_BOOK, stSaKaNaz_UPLNA)
        '
        lo_ID_SoutSEZN_KurBoExUPDAT = 0
        '##############################################################################################################################
        ' Ak0 marks a batch calculated from the active bookmakers and exchanges only (SubParVyp).
        boKurZaF = InStr(stParVypSavA, "Ak0") > 0
        '*****************************
        Select Case Mid(Trim(stParVypSavA), 1, 3)
            ' Only the first three characters of the trimmed parameter text count. For example,
            ' "BLa" followed by anything selects enEXCHa_vcetNabidek_BL.
            Case "BL0"
                enBLtyp = enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
            Case "BL1"
                enBLtyp = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            Case "BLn"
                enBLtyp = enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL
            Case "BLa"
                enBLtyp = enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
                '
            Case Else
                If boVyvojProstr Then
                    Debugger.Break()
                End If
                enBLtyp = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
        End Select
        ' This flag chooses the data source. When true, the arrays are filled by event id and
        ' parsed match id. When false, working tables are first built from the record id, and the
        ' arrays are filled from them.
        boSpolehEXCH1 = InStr(stParVypSavA, "STboS", CompareMethod.Text) > 0
        ' Parsed here, before the branch, so that loIDAutListMatch holds a value on both paths.
        ' The else branch then overwrites it with -1.
        Call modDataRutiny.FceLongTryParseOK(stIdAutListMatchSavA, loIDAutListMatch, 0)
        '##############################################################################################################################
        modKurzyRutinyPlus.SubNulujArSEZN_BookKoefSniz()
        '
        If boSpolehEXCH1 Then
            Call modKurzyRutinyPlus.SubFillArKurBookma(False, stEventID_SureBetsA, -1, boKurZaF, False, lo_ID_SoutSEZN_KurBoExUPDAT)
            Call modKurzyRutinyPlus.SubFillArBacLayExchan(False, loIDAutListMatch, -1, boKurZaF, enBLtyp, lo_ID_SoutSEZN_BacLayExUPDAT)
            ' This repeats the parse above only so that a non-numeric saved match id stops in the
            ' debugger when boVyvojProstr is set. Nothing else changes on failure.
            If Not modDataRutiny.FceLongTryParseOK(stIdAutListMatchSavA, loIDAutListMatch, 0) Then
                If boVyvojProstr Then
                    Debugger.Break()
                End If
            End If
            '
        Else
            ' The working tables must exist while both fill calls run, so they are dropped only
            ' after the fills. Setting loIDAutListMatch to -1 makes the header built below carry
            ' -1 on this path.
            Call modRutiny_SpoPun.SubFill_wcTabSeZa_wcTabKurBoEx(loIdAUT_SureBetsA, stEventID_SureBetsA)
            Call modKurzyRutinyPlus.SubFillArKurBookma(True, stEventID_SureBetsA, 0, boKurZaF, False, lo_ID_SoutSEZN_KurBoExUPDAT)
            Call modKurzyRutinyPlus.SubFillArBacLayExchan(True, -1, 0, boKurZaF, enBLtyp, lo_ID_SoutSEZN_BacLayExUPDAT)
            loIDAutListMatch = -1
            '
            Call SubWcTabKurBoExZRUS()
            Call SubWcTabSeZaZRUS()
        End If
        '
        '##############################################################################################################################
        '
        stWC_Apoj_AkKo = ""
        ' Cleared before the legs are built, so that leg A starts from empty text.
        stSaKaNaz_UPLNA_1BOOK = ""
        '
        '#########################################################################################
        st2 = Mid(stDD_MM_YYYY_HH_MMuserSavA, 1, 10) ' ===== "04/02/2013" - 10 ZNAKU ====
        ' After trimming, a one-digit hour is padded. For example, " 8:05" becomes "8:05" and then
        ' "08:05", so that Mid(st4,1,2) gives "08" and Mid(st4,4,2) gives "05" for the header.
        st4 = Trim(Mid(stDD_MM_YYYY_HH_MMuserSavA, 11)) ' ===== " 20:00" - s levou mezerou 6 ZNAKU ====
        If Mid(st4, 2, 1) = ":" Then ' ===== "20:00" - 5 ZNAKU ====
            st4 = "0" & st4
        End If
        '
        stServSOU = frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE(Mid(st2, 1, 2), Mid(st2, 4, 2), Mid(st2, 7, 4),
                                                    Mid(st4, 1, 2), Mid(st4, 4, 2), -1,
                                                    stLeague50savA, "", stMatch50savA, loIDAutListMatch)
        '
        sh2fcTypKurTXTy_WC1_KBE1 = modKurzyRutiny.FceTextToTypKur(Replace(Replace(Replace(Replace(stTYPkur_TexA, "BAC", ""), "LAY", ""), "->B", ""), "->L", ""))
        ' The uppercase letter for this leg (A here; B, C and D in the later legs) in st_BLabcd,
        ' or any "->" in the type text, starts the leg in price-display mode. The lowercase letter
        ' is tested separately below.
        boFromRec = (InStr(stTYPkur_TexA, "->") > 0) OrElse (InStr(st_BLabcd, "A") > 0)
        boZobrRecBA_NEBO_KURZ = boFromRec
        boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = False
        ' A LAY or "->B" marker swaps the code through FceDejDoplKurz and forces price display. In
        ' 1BOOK mode, if the leg's lowercase flag is also set, price display is switched off
        ' again.
        If (InStr(stTYPkur_TexA, "LAY", CompareMethod.Text) > 0) Or (InStr(stTYPkur_TexA, "->B", CompareMethod.Text) > 0) Then
            sh2fcTypKurTXTy_WC1_KBE1 = modKurzyRutiny.FceDejDoplKurz(sh2fcTypKurTXTy_WC1_KBE1)
            boZobrRecBA_NEBO_KURZ = True
            If bo1_BOOK And (InStr(st_BLabcd, "a") > 0) Then
                boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = True
                boZobrRecBA_NEBO_KURZ = False
            End If
        End If
        ' The base type is looked up from the code. The same base type is passed to the best-price
        ' call and to the 1BOOK price lookup below.
        enTypKur_zap6p1_ND_X2_txt = modKurzyRutiny.arTypKurBase(sh2fcTypKurTXTy_WC1_KBE1)
        '
        Call modKurzyRutinyPlus.SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTypKur_zap6p1_ND_X2_txt, shBOOK, enTypKur_BEST_RECnejprvFCE, stNazev_nabizejiciho_BookExchangeBASE_Nulovy,
                                                                    sgKurzZobr, sgKurzPom1, sgKurzPom2, boZobrRecBA_NEBO_KURZ,
                                                                    shpom, enTypKur_BEST_KURZnejprvFCE, stNazev_nabizejiciho_BookExchangeBEST_KURZ, sgKurzMAXi, sgKurzPom3, True)

        ' In 1BOOK mode with this leg flagged, the results of the call above are overridden with
        ' the chosen bookmaker's own price, adjusted by its tax. For example, 2.00 with tax 5
        ' gives 2.00*0.01*105 = 2.10, and with tax -5 it gives 1.90.
        If bo1_BOOK And (InStr(st_BLabcd, "a") > 0) Then
            ' jde o 1_BOOK - true account closure
            ' takze misto RECOMMENDED nebo Best exchange price naplnit primo bookmaker price!!!
            shBOOK = FceIndBookma(st1_BOOK, stSaKaNaz_UPLNA_1BOOK)
            sgTaxSh = FceSazKanTaxShIn(shBOOK)
            sgKurzZobr = FceKurzSniz_1BOOK(enTypKur_zap6p1_ND_X2_txt, st1_BOOK)
            If sgTaxSh <> 0 Then sgKurzZobr = sgKurzZobr * 0.01 * (100 + sgTaxSh)
            stPreferLOUH = FceTypKurText(modKurzyRutiny.FcePreferredSHOW(enTypKur_zap6p1_ND_X2_txt))
            ' Clearing the provider name makes this leg's assembled text start with "~".
            stNazev_nabizejiciho_BookExchangeBASE_Nulovy = ""
        Else
            ' The recommended type is kept when price display is off or when shpom equals -999.
            ' Otherwise the alternate type, provider name, bookmaker index and price returned by
            ' the call all replace the base ones together.
            If (Not boZobrRecBA_NEBO_KURZ) OrElse shpom = -999 Then
                stPreferLOUH = FceTypKurText(enTypKur_BEST_RECnejprvFCE)
            Else
                ' best price is price of exchange
                stPreferLOUH = FceTypKurText(enTypKur_BEST_KURZnejprvFCE)
                stNazev_nabizejiciho_BookExchangeBASE_Nulovy = stNazev_nabizejiciho_BookExchangeBEST_KURZ
                shBOOK = shpom
                sgKurzZobr = sgKurzMAXi
            End If
        End If
        stWC_Apoj_AkKo = (stNazev_nabizejiciho_BookExchangeBASE_Nulovy & "~" & stPreferLOUH) & "~" & FceSazKanNazZkr5(shBOOK)
        '
        Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stServSOU, 0, stWC_Apoj_AkKo, CSng(sgKurzZobr), "0", FceSazKanKod_MeShIn(shBOOK), "N", FceSazKanKod_MeShIn(shBOOK), "0", "", "")

        ' Leg B repeats leg A's steps with its own text, the flags "B" and "b", and line index 1.
        ' Both legs A and B are always appended.
        stPomStr = Replace(Replace(Replace(Replace(stTYPkur_TexB, "BAC", ""), "LAY", ""), "->B", ""), "->L", "")
        sh2fcTypKurTXTy_WC2_KBE2 = modKurzyRutiny.FceTextToTypKur(stPomStr)
        boFromRec = (InStr(stTYPkur_TexB, "->") > 0) OrElse (InStr(st_BLabcd, "B") > 0)
        boZobrRecBA_NEBO_KURZ = boFromRec
        boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = False
        If (InStr(stTYPkur_TexB, "LAY", CompareMethod.Text) > 0) Or (InStr(stTYPkur_TexB, "->B", CompareMethod.Text) > 0) Then
            sh2fcTypKurTXTy_WC2_KBE2 = modKurzyRutiny.FceDejDoplKurz(sh2fcTypKurTXTy_WC2_KBE2)
            boZobrRecBA_NEBO_KURZ = True
            If bo1_BOOK And (InStr(st_BLabcd, "b") > 0) Then
                boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = True
                boZobrRecBA_NEBO_KURZ = False
            End If
        End If
        enTypKur_zap6p1_ND_X2_txt = modKurzyRutiny.arTypKurBase(sh2fcTypKurTXTy_WC2_KBE2)
        '
        Call modKurzyRutinyPlus.SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTypKur_zap6p1_ND_X2_txt, shBOOK, enTypKur_BEST_RECnejprvFCE, stNazev_nabizejiciho_BookExchangeBASE_Nulovy,
                                                                    sgKurzZobr, sgKurzPom1, sgKurzPom2, boZobrRecBA_NEBO_KURZ,
                                                                    shpom, enTypKur_BEST_KURZnejprvFCE, stNazev_nabizejiciho_BookExchangeBEST_KURZ, sgKurzMAXi, sgKurzPom3, True)

        If bo1_BOOK And (InStr(st_BLabcd, "b") > 0) Then
            shBOOK = FceIndBookma(st1_BOOK, stSaKaNaz_UPLNA_1BOOK)
            sgTaxSh = FceSazKanTaxShIn(shBOOK)
            sgKurzZobr = FceKurzSniz_1BOOK(enTypKur_zap6p1_ND_X2_txt, st1_BOOK)
            If sgTaxSh <> 0 Then sgKurzZobr = sgKurzZobr * 0.01 * (100 + sgTaxSh)
            stPreferLOUH = FceTypKurText(modKurzyRutiny.FcePreferredSHOW(enTypKur_zap6p1_ND_X2_txt))
            stNazev_nabizejiciho_BookExchangeBASE_Nulovy = ""
        Else
            If (Not boZobrRecBA_NEBO_KURZ) OrElse shpom = -999 Then
                stPreferLOUH = FceTypKurText(enTypKur_BEST_RECnejprvFCE)
            Else
                stPreferLOUH = FceTypKurText(enTypKur_BEST_KURZnejprvFCE)
                stNazev_nabizejiciho_BookExchangeBASE_Nulovy = stNazev_nabizejiciho_BookExchangeBEST_KURZ
                shBOOK = shpom
                sgKurzZobr = sgKurzMAXi
            End If

        End If
        stWC_Apoj_AkKo = (stNazev_nabizejiciho_BookExchangeBASE_Nulovy & "~" & stPreferLOUH) & "~" & FceSazKanNazZkr5(shBOOK)
        '
        Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stServSOU, 1, stWC_Apoj_AkKo, CSng(sgKurzZobr), "0", FceSazKanKod_MeShIn(shBOOK), "N", FceSazKanKod_MeShIn(shBOOK), "0", "", "")

        '
        '###### import of situation 4 begin ######
        '
        If Trim(Replace(stTYPkur_TexC, "---", "")) <> "" Then
            ' Leg C is built only when its text is not blank after trimming and removing "---". A
            ' bare "---" therefore adds no line. Otherwise it is appended as line index 2.
            stPomStr = Replace(Replace(Replace(Replace(stTYPkur_TexC, "BAC", ""), "LAY", ""), "->B", ""), "->L", "")
            sh2fcTypKurTXTy_WC3_KBE3 = modKurzyRutiny.FceTextToTypKur(stPomStr)
            boFromRec = (InStr(stTYPkur_TexC, "->") > 0) OrElse (InStr(st_BLabcd, "C") > 0)
            boZobrRecBA_NEBO_KURZ = boFromRec
            boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = False
            If (InStr(stTYPkur_TexC, "LAY", CompareMethod.Text) > 0) Or (InStr(stTYPkur_TexC, "->B", CompareMethod.Text) > 0) Then
                sh2fcTypKurTXTy_WC3_KBE3 = modKurzyRutiny.FceDejDoplKurz(sh2fcTypKurTXTy_WC3_KBE3)
                boZobrRecBA_NEBO_KURZ = True
                If bo1_BOOK And (InStr(st_BLabcd, "c") > 0) Then
                    boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = True
                    boZobrRecBA_NEBO_KURZ = False
                End If
            End If
            enTypKur_zap6p1_ND_X2_txt = modKurzyRutiny.arTypKurBase(sh2fcTypKurTXTy_WC3_KBE3)
            '
            Call modKurzyRutinyPlus.SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTypKur_zap6p1_ND_X2_txt, shBOOK, enTypKur_BEST_RECnejprvFCE, stNazev_nabizejiciho_BookExchangeBASE_Nulovy,
                                                                        sgKurzZobr, sgKurzPom1, sgKurzPom2, boZobrRecBA_NEBO_KURZ,
                                                                        shpom, enTypKur_BEST_KURZnejprvFCE, stNazev_nabizejiciho_BookExchangeBEST_KURZ, sgKurzMAXi, sgKurzPom3, True)


            If bo1_BOOK And (InStr(st_BLabcd, "c") > 0) Then
                shBOOK = FceIndBookma(st1_BOOK, stSaKaNaz_UPLNA_1BOOK)
                sgTaxSh = FceSazKanTaxShIn(shBOOK)
                sgKurzZobr = FceKurzSniz_1BOOK(enTypKur_zap6p1_ND_X2_txt, st1_BOOK)
                If sgTaxSh <> 0 Then sgKurzZobr = sgKurzZobr * 0.01 * (100 + sgTaxSh)
                stPreferLOUH = FceTypKurText(modKurzyRutiny.FcePreferredSHOW(enTypKur_zap6p1_ND_X2_txt))
                stNazev_nabizejiciho_BookExchangeBASE_Nulovy = ""
            Else
                If (Not boZobrRecBA_NEBO_KURZ) OrElse shpom = -999 Then
                    stPreferLOUH = FceTypKurText(enTypKur_BEST_RECnejprvFCE)
                Else
                    stPreferLOUH = FceTypKurText(enTypKur_BEST_KURZnejprvFCE)
                    stNazev_nabizejiciho_BookExchangeBASE_Nulovy = stNazev_nabizejiciho_BookExchangeBEST_KURZ
                    shBOOK = shpom
                    sgKurzZobr = sgKurzMAXi
                End If
            End If
            stWC_Apoj_AkKo = (stNazev_nabizejiciho_BookExchangeBASE_Nulovy & "~" & stPreferLOUH) & "~" & FceSazKanNazZkr5(shBOOK)
            '
            Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stServSOU, 2, stWC_Apoj_AkKo, CSng(sgKurzZobr), "0", FceSazKanKod_MeShIn(shBOOK), "N", FceSazKanKod_MeShIn(shBOOK), "0", "", "")

        End If
        '
        '###############################################################
        '
        If Trim(Replace(stTYPkur_TexD, "---", "")) <> "" Then
            ' Leg D is the last line, index 3. After it, the finished stServSOU goes to
            ' frmMDIparent.FceFrmSureBets_1to3 together with st1_BOOK stripped of every "?".
            stPomStr = Replace(Replace(Replace(Replace(stTYPkur_TexD, "BAC", ""), "LAY", ""), "->B", ""), "->L", "")
            sh2fcTypKurTXTy_WC4_KBE4 = modKurzyRutiny.FceTextToTypKur(stPomStr)

            boFromRec = (InStr(stTYPkur_TexD, "->") > 0) OrElse (InStr(st_BLabcd, "D") > 0)
            boZobrRecBA_NEBO_KURZ = boFromRec
            boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = False
            If (InStr(stTYPkur_TexD, "LAY", CompareMethod.Text) > 0) Or (InStr(stTYPkur_TexD, "->B", CompareMethod.Text) > 0) Then
                sh2fcTypKurTXTy_WC4_KBE4 = modKurzyRutiny.FceDejDoplKurz(sh2fcTypKurTXTy_WC4_KBE4)
                boZobrRecBA_NEBO_KURZ = True
                If bo1_BOOK And (InStr(st_BLabcd, "d") > 0) Then
                    boMaxKurzSrovnej_Exch_je_BEST_BAC_REC = True
                    boZobrRecBA_NEBO_KURZ = False
                End If
            End If
            enTypKur_zap6p1_ND_X2_txt = modKurzyRutiny.arTypKurBase(sh2fcTypKurTXTy_WC4_KBE4)
            Call modKurzyRutinyPlus.SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTypKur_zap6p1_ND_X2_txt, shBOOK, enTypKur_BEST_RECnejprvFCE, stNazev_nabizejiciho_BookExchangeBASE_Nulovy,
                                                                        sgKurzZobr, sgKurzPom1, sgKurzPom2, boZobrRecBA_NEBO_KURZ,
                                                                        shpom, enTypKur_BEST_KURZnejprvFCE, stNazev_nabizejiciho_BookExchangeBEST_KURZ, sgKurzMAXi, sgKurzPom3, True)

            If bo1_BOOK And (InStr(st_BLabcd, "d") > 0) Then
                shBOOK = FceIndBookma(st1_BOOK, stSaKaNaz_UPLNA_1BOOK)
                sgTaxSh = FceSazKanTaxShIn(shBOOK)
                sgKurzZobr = FceKurzSniz_1BOOK(enTypKur_zap6p1_ND_X2_txt, st1_BOOK)
                If sgTaxSh <> 0 Then sgKurzZobr = sgKurzZobr * 0.01 * (100 + sgTaxSh)
                stPreferLOUH = FceTypKurText(modKurzyRutiny.FcePreferredSHOW(enTypKur_zap6p1_ND_X2_txt))
                stNazev_nabizejiciho_BookExchangeBASE_Nulovy = ""
            Else
                If (Not boZobrRecBA_NEBO_KURZ) OrElse shpom = -999 Then
                    stPreferLOUH = FceTypKurText(enTypKur_BEST_RECnejprvFCE)
                Else
                    stPreferLOUH = FceTypKurText(enTypKur_BEST_KURZnejprvFCE)
                    stNazev_nabizejiciho_BookExchangeBASE_Nulovy = stNazev_nabizejiciho_BookExchangeBEST_KURZ
                    shBOOK = shpom
                    sgKurzZobr = sgKurzMAXi
                End If
            End If
            stWC_Apoj_AkKo = (stNazev_nabizejiciho_BookExchangeBASE_Nulovy & "~" & stPreferLOUH) & "~" & FceSazKanNazZkr5(shBOOK)
            '
            Call frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stServSOU, 3, stWC_Apoj_AkKo, CSng(sgKurzZobr), "0", FceSazKanKod_MeShIn(shBOOK), "N", FceSazKanKod_MeShIn(shBOOK), "0", "", "")
        End If
        '
        '##############################################################################################################################
        '
        frmMDIparent.FceFrmSureBets_1to3(False, True, 0, "", "", "", stServSOU, "", "", "", Replace(st1_BOOK, "?", ""))
        '
        '##############################################################################################################################
        '
    End Sub
    '
    '#########################################################################################
    '
    '
    Private Sub DataGridViewSureBetsA_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DataGridViewSureBetsA.MouseDoubleClick
        '
        If boRezim_1BOOK And stSaka4_1BOOK <> "????" Then Exit Sub
        ' A double-click on an empty grid, or outside any row, leaves no current row, so nothing
        ' is opened.
        If DataGridViewSureBetsA.CurrentRow Is Nothing Then Exit Sub
        '
        '================================================================================
        With frmZalteVikDownSuBe
            ' This sets the download dialog to single-match mode. Each field is then copied from
            ' the current row by column name before the modal dialog is shown.
            .enBODSB_RezimZapSout = frmZalteVikDownSuBe.enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas
            '
            .stBODSB_Event_ID = DataGridViewSureBetsA.CurrentRow.Cells("COLstEvent_ID").Value
            Dim stIdAutListMatchDgv As String = DataGridViewSureBetsA.CurrentRow.Cells("COLidAutListMatch").Value
            ' A non-numeric match id in the grid cell is passed with -1 as the fallback argument.
            FceLongTryParseOK(stIdAutListMatchDgv, .loBODSB_IDautListMatch, -1)
            .stBODSB_Spo3Sta3Sou5Wom3 = DataGridViewSureBetsA.CurrentRow.Cells("COLstSpo3Sta3Sou5Wom3").Value
            .stBODSB_PopisSouteze = DataGridViewSureBetsA.CurrentRow.Cells("COLstLeague50").Value
            .stBODSB_PopisZapasu = DataGridViewSureBetsA.CurrentRow.Cells("COLstMatch50").Value
            Dim stParVypDgv As String = DataGridViewSureBetsA.CurrentRow.Cells("COLstParVyp").Value
            ' SubParVyp reads the row's parameter text and fills enEXCH01nA_nabidky_BLfrm and the
            ' dialog's combination, selection and grouping flags from it.
            SubParVyp(stParVypDgv, enEXCH01nA_nabidky_BLfrm, .boBODSB_KOMBjenKLAS _
                                                            , .boBODSB_KOMBvyznHand, .boBODSB_KOMBvcetHand _
                                                            , .boBODSB_VYBERjenAKTsaka, .boBODSB_SkupKurKon, .boBODSB_SkupKurSco)

            '
            .boBODSB_ZobrFrmEviSureBets = False
            '
            Call .ShowDialog()
        End With
        '
        Try
            ' ShowDialog is modal, so this refresh runs only after the dialog closes. Any
            ' exception is swallowed, and it stops in the debugger when boVyvojProstr is set.
            Call SubGridRefreshSort(True)
        Catch ex As Exception
            If boVyvojProstr Then Debugger.Break()
        End Try
        '
        Call SubRezim1BOOK_ZobrParamVypoctu()
        '
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so switching between the two scope radios
    ''' runs this handler and the batch-number one. Each sets its own sort radio and refreshes.
    ''' </summary>
    Private Sub rab1BOOK_proZapasyODted_CheckedChanged(sender As Object, e As EventArgs) Handles rab1BOOK_proZapasyODted.CheckedChanged
        rabSortDatCasMatch.Checked = True
        SubGridRefreshSort(True)
        Call SubRezim1BOOK_ZobrParamVypoctu()
    End Sub

    ''' <summary>
    ''' Scope by batch number forces sorting by batch number, then refreshes the grid and the
    ''' displayed calculation parameters.
    ''' </summary>
    Private Sub rab1BOOK_proCisloDavkyOdDo_CheckedChanged(sender As Object, e As EventArgs) Handles rab1BOOK_proCisloDavkyOdDo.CheckedChanged
        rabSortCisloDavky.Checked = True
        SubGridRefreshSort(True)
        SubRezim1BOOK_ZobrParamVypoctu()
    End Sub

    ''' <summary>
    ''' Recalculates for the bookmaker chosen in cmb1BOOK. Index 0 is not calculated: a critical
    ''' message is shown and all bookmakers are loaded instead.
    ''' </summary>
    Private Sub butVypocet_Click(sender As Object, e As EventArgs) Handles butVypocet.Click
        Dim twcp As ComboBox = cmb1BOOK
        Dim st As String
        Dim du As DateTime
        '
        With twcp
            If .SelectedIndex = 0 Then
                MsgBox("Pro výpočet je nutno zvolit 1 sázkovou kancelář !!!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                SubVypocetVsechnySaKa()
                '
            Else
                ' The MIN and MAX checks run before anything is loaded. A bad value shows a
                ' message and exits, leaving the grid and the selected bookmaker untouched.
                If Trim(txtKurzMIN.Text) = "" Then
                    sgKurzMIN = 0
                Else
                    If Not FceSingleTryParseOK(txtKurzMIN.Text, sgKurzMIN, 1) Then
                        ' The message is built from FceTextJA results, with one substring of the
                        ' second text replaced before it is shown.
                        MsgBox(FceTextJA("Hodnota kurzu") & "(MIN) " & Replace(FceTextJA("JE NESPRÁVNÝ !!!"), "VNÝ ", "VNÁ "), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                        Exit Sub
                    End If
                End If
                If Trim(txtKurzMAX.Text) = "" Then
                    sgKurzMAX = 0
                Else
                    If Not FceSingleTryParseOK(txtKurzMAX.Text, sgKurzMAX, 1) Then
                        MsgBox(FceTextJA("Hodnota kurzu") & "(MAX) " & Replace(FceTextJA("JE NESPRÁVNÝ !!!"), "VNÝ ", "VNÁ "), MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                        Exit Sub
                    End If
                End If

                '========================================================================================

                st = cmb1BOOK.SelectedItem()
                ' The no-bookmaker marker is set, and the header redrawn, before the new selection
                ' is parsed. The header therefore shows no bookmaker while the calculation below
                ' runs.
                stSaka4_1BOOK = "????"
                stSaKaNazUpl_1BOOK = ""
                SubZobrHlavickuFrm()
                '
                stSaka4_1BOOK = Trim(Mid(st, 1, 5))
                stSaKaNazUpl_1BOOK = Trim(Mid(st, 7))
                '
                SubVypocetSureBets1BOOK(stSaka4_1BOOK, rab1BOOK_proCisloDavkyOdDo.Checked)
                '
                If chkVyberDatCasMatchOdTED.Checked Then
                    ' With the check box ticked, only rows relative to the current time are
                    ' requested. Otherwise daDateMinValue1 is passed as the cutoff.
                    du = Now
                Else
                    du = daDateMinValue1
                End If

                ' This single-bookmaker fill replaces the contents of SureBetsA, which the grid
                ' shows.
                SureBetsATableAdapter.FillAbook_ByCisloDavkyDESC(ZalteVikSQLiDataSet.SureBetsA, du)
                DataGridViewSureBetsA.Refresh()


                SubZobrHlavickuFrm()
            End If
        End With
        '
        SubZobrHlavickuFrm()
        SubGridRefreshSort(True)
        ' DoEvents lets the grid repaint before the click handler returns.
        Application.DoEvents()
        '
    End Sub

    ''' <summary>
    ''' Loads all bookmakers. It resets the single-bookmaker fields to the "????" marker, so the
    ''' double-click guard lets rows open again.
    ''' </summary>
    Private Sub SubVypocetVsechnySaKa()
        stSaka4_1BOOK = "????"
        stSaKaNazUpl_1BOOK = ""
        '
        Dim dt As DateTime
        If chkVyberDatCasMatchOdTED.Checked Then
            dt = Now
        Else
            dt = daDateMinValue1
        End If
        ' The same date cutoff rule as in butVypocet_Click, but with the all-bookmakers fill
        ' method.
        SureBetsATableAdapter.FillA_ByCisloDavkyDesc(ZalteVikSQLiDataSet.SureBetsA, dt)
        DataGridViewSureBetsA.Refresh()
        SubZobrHlavickuFrm()
        SubGridRefreshSort(True)

        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Only a user-committed choice triggers this handler. Setting the selection in code does not.
    ''' </summary>
    Private Sub cmb1BOOK_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmb1BOOK.SelectionChangeCommitted
        Dim twcp As ComboBox = cmb1BOOK
        ' This clears the highlighted text and moves the caret past it before focus moves to the
        ' calculate button.
        twcp.SelectionLength = 0
        twcp.SelectionStart = 999
        '
        butVypocet.Focus()
        '
        If twcp.SelectedIndex = 0 Then
            ' Choosing index 0 loads all bookmakers at once. Any other entry waits for butVypocet
            ' to be clicked.
            SubVypocetVsechnySaKa()
            '
        End If
        '
    End Sub

    '
    '
End Class
