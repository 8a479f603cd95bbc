Partial Module modKurzyRutinyPlus

    ''' <summary>
    ''' Ratio constant private to this module; the routines below never read it.
    ''' </summary>
    Private Const reKoefDif As Double = 1.5                                                   've VBA bylo v jednom radku a to v pripade kdy je hand prilis vyrazny kurz
    Public Const boNekontUjetiMaxKurzu As Boolean = False                                    've VBA bylo na 4 mistech v modKurzyRutinyPlus v FceNABkomCOP    kontrola   If .enTK0 = modKurzyRutiny.ENtk.enTKnic Or shUjetoVyhraKurzCela > .shTypKurzuMAX Then ..... z 22.07.2015
    Public stPomLAD As String
    Public Const boJenKlas_1X2kombFALSE As Boolean = False                                   've VBA MOZNO byl jen v For tag.boKOMBjenKLAS_1X2komb   proto taky verze jen v kodu nepri prekladu
    Public Const boNABjenPOUZITELNEtrue As Boolean = True
    Public Const boNABjenPOUZITELNEfalseVSECHNY As Boolean = False
    Public Const boJenKlas_1X2kombTRUE As Boolean = True                                     've VBA MOZNO byl jen v For tag.boKOMBjenKLAS_1X2komb   proto taky verze jen v kodu nepri prekladu

    ''' <summary>
    ''' Mutable module-level switch, unlike the boJenKlas_1X2kombTRUE/FALSE constants around it, so
    ''' it can be changed at run time; it starts as False.
    ''' </summary>
    Public boJenKlas_1X2kombDleREG As Boolean = False                                        'parametr boJenKlas_1X2kombTRUE vs boJenKlas_1X2kombFALSE – bud napevno true a nebo se provede test jak se chova jako false

    Public Const boStkKONtrue As Boolean = True
    Public Const boStkKONfalse As Boolean = False
    Public Const boStkSCOtrue As Boolean = True
    Public Const boStkSCOfalse As Boolean = False
    Public Const boStkGOLtrue As Boolean = True
    Public Const boStkGOLfalse As Boolean = False
    ''' <summary>
    ''' Shared exchange-offer mode held at module level; the code below never writes it, and
    ''' FceParVyp_SloTUR and SubParVyp take the mode as a parameter instead.
    ''' </summary>
    Public enEXCH01nA_nabidky_BLfrm As enEXCH01nA_Nabidky_BLtyp                              'implementovano po 03.08.2017 kvuli novemu vkladani Exch_1

    Private stVystup As String
    ''' <summary>
    ''' Highest bookmaker column index, giving 10 columns (0..9) per row. The bookmaker arrays below
    ''' are declared with a literal 9 and SubNulujArKurBookma also loops to a literal 9, so changing
    ''' this constant alone resizes nothing.
    ''' </summary>
    Public Const byIndKurBookMax As Integer = 9                                                                     '63 kapacita podke pole arKurBookma,arKurBookmaMAXbaseKurzCiALLku,arKurBookmaSgCis,arKurBookmaStBook4,arKurBookmaShInBook     tj. 0..9 = 10 bookma
    ''' <summary>
    ''' Highest column index for the arBLaExchan family (0..4). SubNulujArBLaExchan loops to a
    ''' literal 4 rather than to this constant.
    ''' </summary>
    Public Const byIndBLaExchMax As Integer = 4
    ''' <summary>
    ''' Highest column index for the ar_BlExchan family. SubNulujAr_BlExchan loops up to it, so it
    ''' must never exceed the declared second dimension of 4.
    ''' </summary>
    Public Const byInd_BlExchMax As Integer = 4

    '----------------- v SubVyberyVkladZAP  a  v FceNABkomTAB   ----------------------------------------------------------------
    Private loRadTabFilKurBoBasPrv As Long
    Private loRadTabFilKurBoBasPos As Long, loRadTabFilKurBoBasPom As Long, loRadTabFilKurBoBasOKmax As Long
    Private sh_Ind03sav As Long                                                                                     'navic pro Rezim_B pri KombNEcount_b_jenTy    jenTy    pro VYHrytyuNlog   ShowMessage("X")  cnt_Boo
    Private stTypKur_NAHRsav As String                                                                              'pro jmeno puv.tab.s kurzy   hazard AL.xls     kroszAL.xls    == pro jenporad03 nebo jenVLA
    '----------------- tj. v SubVyberyVkladZAP  a  v FceNABkomTAB pro  enUloha.enVyberyVkladZAP        nebo    enUloha.enNABkomTAB -------------------------------------------------------------------------
    Private shTypKurzuPRVsav As Short                                                             'pro ARK ok tematice dvou last  SmerA_ToA_EE_tip   a   bylo   vuB = kombPrv.shTypKurDAT03   misto zjist.vuB = rstHROZ!stTypKurHE      v modVysled  FceNABkomTAB,   FceNABkomARK,     NABkom.COP, 
    Private enTK0sav As modKurzyRutiny.ENtk, enTK1sav As modKurzyRutiny.ENtk, enTK2sav As modKurzyRutiny.ENtk, enTK3sav As modKurzyRutiny.ENtk

    Private enSKTS_PRVNItypKurzuSav As enSubKombTypSaz_Rezim                                            'jen kvuli rychlosti   pro FceNABkomTAB
    Private enEXCH_01nAsav As enEXCH01nA_Nabidky_BLtyp
    Private boNaplnJenFormalneSav As Boolean

    ''' <summary>
    ''' Per-row tables indexed 0..262, 263 rows each; every reset and emptiness loop in this module
    ''' walks exactly that range.
    ''' </summary>
    Public arSEZN_BookKoefSniz(262) As String
    Public arKurzCisMax(262) As Single
    Private arEnTksav(3) As modKurzyRutiny.ENtk

    ''' <summary>
    ''' Bookmaker odds, one row per bet type and one column per bookmaker. A value of 0 marks an
    ''' empty cell, and FceJeArKurBookmaNul checks only column 0 to decide whether the table holds
    ''' anything.
    ''' </summary>
    Public arKurBookma(262, 9) As Single
    Public arKurBookmaSgCis(262, 9) As Single
    Public arKurBookmaStBook4(262, 9) As String
    Public arKurBookmaShInBook(262, 9) As Short
    Public arKurBookmaMAXprvNEujetyByInd(262) As Byte
    Public arKurBookmaMAXbaseKurzCiALLku(262) As Single
    Public arKurBookmaMAXbaseKurzCiNEuje(262) As Single
    Public arKurBookmaMAXbaseStBook4(262) As String
    Public arKurBookmaMAXbaseShInBook(262) As Short
    Public arKurBookmaMAXbaseShTyKu(262) As Short

    ''' <summary>
    ''' Exchange odds for the "BLa" family; arBLaExchan and ar_BlExchan are two parallel sets with
    ''' the same 263x5 shape and separate reset and check routines.
    ''' </summary>
    Public arBLaExchan(262, 4) As Single
    Public ar_BlExchan(262, 4) As Single
    Public arBLaExchanSgCis(262, 4) As Single
    Public arBLaExchanStExch4(262, 4) As String
    Public arBLaExchanShInExch(262, 4) As Short
    Public arBLaExchanShTyKuOr(262, 4) As Short
    Public ar_BlExchanSgCis(262, 4) As Single
    Public ar_BlExchanStExch4(262, 4) As String
    Public ar_BlExchanShInExch(262, 4) As Short
    Public ar_BlExchanShTyKuOr(262, 4) As Short
    Public ar_BLExchanBoPouNab(262, 4) As Boolean
    Public arBLaExchanMAXbaseKurzCi(262) As Single
    Public arBLaExchanMAXbaseStExch4(262) As String
    Public arBLaExchanMAXbaseShTyKu(262) As Short
    Public ar_BlExchanMAXbaseKurzCi(262) As Single
    Public ar_BlExchanMAXbaseStExch4(262) As String
    Public ar_BlExchanMAXbaseShTyKu(262) As Short

    ''' <summary>
    ''' Builds the settings code as fixed tokens in a fixed order: exchange mode, handicap mode, Ak,
    ''' R, S, then the download suffix. Example: exchange mode 1, boKOMBjenKLAS False,
    ''' boKOMBvyznHand True, boVYBERjenAKTsaka True, boSkupKurKon True, boSkupKurSco False and TURBO
    ''' give "BL1Ha1Ak0R1S0STboT". SubParVyp reads this string back.
    ''' </summary>
    Public Function FceParVyp_SloTUR(enEXCH_01nY As enEXCH01nA_Nabidky_BLtyp, ByVal boKOMBjenKLAS As Boolean, ByVal boKOMBvyznHand As Boolean, ByVal boKOMBvcetHand As Boolean, ByVal boVYBERjenAKTsaka As Boolean, _
                                   ByVal boSkupKurKon As Boolean, ByVal boSkupKurSco As Boolean, enDownSLO_TUR As frmZalteVikDown.enKurzyDowSlowTurboTyp) As String

        Dim stPAR_VYP As String
        Dim stEXCH_01nY As String

        Select Case enEXCH_01nY
            Case enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
                stEXCH_01nY = "BL0"
            Case enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
                stEXCH_01nY = "BL1"
            Case enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL
                stEXCH_01nY = "BLn"
            Case enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
                stEXCH_01nY = "BLa"
            ' An unknown exchange mode halts in the development environment (boVyvojProstr) and
            ' otherwise writes "BL1". BL1 is also the mode SubParVyp returns for an unreadable
            ' code, so both directions share one default.
            Case Else
                If boVyvojProstr Then Stop
                stEXCH_01nY = "BL1"
        End Select

        stPAR_VYP = stEXCH_01nY

        ' Exactly one Ha token is written. boKOMBjenKLAS wins over boKOMBvyznHand, and Ha2 is
        ' written whenever both are False.
        If boKOMBjenKLAS = True Then
            stPAR_VYP = stPAR_VYP & "Ha0"
        Else
            If boKOMBvyznHand = True Then
                stPAR_VYP = stPAR_VYP & "Ha1"
            Else
                stPAR_VYP = stPAR_VYP & "Ha2"
            End If
        End If

        ' The Ak digit is inverted against the flag: True writes "Ak0" and False writes "Ak1". R
        ' and S use the direct 1 = True mapping.
        stPAR_VYP = stPAR_VYP & IIf(boVYBERjenAKTsaka, "Ak0", "Ak1")
        stPAR_VYP = stPAR_VYP & IIf(boSkupKurKon, "R1", "R0")        'Ak0R1S
        stPAR_VYP = stPAR_VYP & IIf(boSkupKurSco, "S1", "S0")        'Ak0R1S

        ' The download-source suffix is appended last. SubParVyp never parses it, so it only
        ' labels the code; an unknown value writes "ST???" after the development-environment halt.
        Select Case enDownSLO_TUR
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW
                stPAR_VYP = stPAR_VYP & "STboS"
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO
                stPAR_VYP = stPAR_VYP & "STboT"
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter
                stPAR_VYP = stPAR_VYP & "STspT"
            Case Else
                If boVyvojProstr Then Stop
                stPAR_VYP = stPAR_VYP & "ST???"
        End Select

        FceParVyp_SloTUR = stPAR_VYP

    End Function

    ''' <summary>
    ''' Reverses FceParVyp_SloTUR by searching for tokens, not by reading positions. Example:
    ''' "BLnHa2Ak1R0S1STboS" gives the exchange mode n, only boKOMBvcetHand_Back True among the Ha
    ''' flags, boVYBERjenAKTsaka_Back False, boSkupKurKon_Back False and boSkupKurSco_Back True. The
    ''' ST suffix is ignored.
    ''' </summary>
    Public Sub SubParVyp(ByVal stPAR_VYP As String, ByRef enEXCH_Back As enEXCH01nA_Nabidky_BLtyp, ByRef boKOMBjenKLAS_Back As Boolean, ByRef boKOMBvyznHand_Back As Boolean, ByRef boKOMBvcetHand_Back As Boolean, ByRef boVYBERjenAKTsaka_Back As Boolean, ByRef boSkupKurKon_Back As Boolean, ByRef boSkupKurSco_Back As Boolean)

        Dim chChar As Char, shBL As Short

        'zakladni paramet. pouze EXCH 01nA   ' Ha0  ' Ha1  ' Ha2  !! Ak0   !! Ak1    R0    R1
        shBL = InStr(stPAR_VYP, "BL")
        ' InStr is 1-based and returns 0 when "BL" is absent. A code without the exchange token
        ' falls back to BL1, the same default the builder uses.
        If shBL = 0 Or Len(stPAR_VYP) <= shBL Then           'technicky pokud absentuje ukladani BL do REG3
            enEXCH_Back = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
        Else
            ' Takes the single character right after the first "BL". Position shBL+2 skips the two
            ' letters of the token itself.
            chChar = Mid(stPAR_VYP, shBL + 2, 1)
            ' The builder writes lowercase "n" and "a", so UCase is what lets them match the
            ' uppercase Case labels. Both "1" and any unrecognised character land in Case Else and
            ' give BL1.
            Select Case UCase(chChar)
                Case "0"c
                    enEXCH_Back = enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
                Case "N"c
                    enEXCH_Back = enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL
                Case "A"c
                    enEXCH_Back = enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
                Case Else
                    enEXCH_Back = enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
            End Select
        End If

        ' Each flag is True only if its token appears anywhere in the string; the tokens are
        ' tested independently. An empty or foreign string therefore returns every flag False and
        ' the exchange mode BL1.
        boKOMBjenKLAS_Back = (InStr(stPAR_VYP, "Ha0") > 0)
        boKOMBvyznHand_Back = (InStr(stPAR_VYP, "Ha1") > 0)
        boKOMBvcetHand_Back = (InStr(stPAR_VYP, "Ha2") > 0)
        boVYBERjenAKTsaka_Back = (InStr(stPAR_VYP, "Ak0") > 0)
        boSkupKurKon_Back = (InStr(stPAR_VYP, "R1") > 0)
        boSkupKurSco_Back = (InStr(stPAR_VYP, "S1") > 0)

    End Sub

    '---------------------------------  modKurzyRutinyPlus.SubNulujArSEZN_BookKoefSniz -------------------------------
    Public Sub SubNulujArSEZN_BookKoefSniz()

        Dim shRad As Short

        ' Clears the running maxima and book-reduction texts for all 263 rows. Assigning Nothing
        ' to a Single stores 0.
        For shRad = 0 To 262
            arKurzCisMax(shRad) = Nothing
            arSEZN_BookKoefSniz(shRad) = ""
        Next shRad

    End Sub

    '--------------------------------- modKurzyRutinyPlus.FceTypKomb -------------------------------
    Public Function FceTypKomb(ByVal stTypKurTEX_A As String, ByVal stTypKurTEX_B As String, ByVal stTypKurTEX_C As String, ByVal stTypKurTEX_D As String) As String

        ' Counts the up to four legs by type into Byte counters; with at most four legs they
        ' cannot overflow. Example: "sco1", "SCO2", "hand", "" give SCO=2 and HAN=1, and the
        ' result is "s2h". Empty legs are skipped, and four empty legs give "".
        Dim byPoc_SCO As Byte, byPoc_KON As Byte, byPoc_HAN As Byte, byPoc_ASI As Byte
        Dim stKomb As String

        byPoc_SCO = 0 : byPoc_KON = 0 : byPoc_HAN = 0 : byPoc_ASI = 0
        If stTypKurTEX_A <> "" Then SubAddPoc(stTypKurTEX_A, byPoc_SCO, byPoc_KON, byPoc_HAN, byPoc_ASI)
        If stTypKurTEX_B <> "" Then SubAddPoc(stTypKurTEX_B, byPoc_SCO, byPoc_KON, byPoc_HAN, byPoc_ASI)
        If stTypKurTEX_C <> "" Then SubAddPoc(stTypKurTEX_C, byPoc_SCO, byPoc_KON, byPoc_HAN, byPoc_ASI)
        If stTypKurTEX_D <> "" Then SubAddPoc(stTypKurTEX_D, byPoc_SCO, byPoc_KON, byPoc_HAN, byPoc_ASI)

        stKomb = ""
        ' Scores always carry their count, even 1 ("s1"), while r, h and a omit a count of 1.
        ' Letters always appear in the order s, r, h, a.
        If byPoc_SCO > 0 Then stKomb = stKomb & "s" & byPoc_SCO
        ' In this single-line form the Else belongs to the inner If, so nothing is added when the
        ' count is 0.
        If byPoc_KON > 0 Then If byPoc_KON = 1 Then stKomb = stKomb & "r" Else stKomb = stKomb & "r" & byPoc_KON
        If byPoc_HAN > 0 Then If byPoc_HAN = 1 Then stKomb = stKomb & "h" Else stKomb = stKomb & "h" & byPoc_HAN
        If byPoc_ASI > 0 Then If byPoc_ASI = 1 Then stKomb = stKomb & "a" Else stKomb = stKomb & "a" & byPoc_ASI

        FceTypKomb = stKomb

    End Function

    ''' <summary>
    ''' The match ignores case and tests keywords in a fixed priority: ASI, then HAN, then SCO. A
    ''' text containing several keywords is counted once, under the first match. Any text with none
    ''' of them counts as KON.
    ''' </summary>
    Private Sub SubAddPoc(ByVal stTypKurTEX As String, ByRef byPoc_SCO As Byte, ByRef byPoc_KON As Byte, ByRef byPoc_HAN As Byte, ByRef byPoc_ASI As Byte)
        Dim stTypKurTEXvel As String
        stTypKurTEXvel = UCase(stTypKurTEX)
        If InStr(stTypKurTEXvel, "ASI") > 0 Then
            byPoc_ASI = byPoc_ASI + 1
        ElseIf InStr(stTypKurTEXvel, "HAN") > 0 Then
            byPoc_HAN = byPoc_HAN + 1
        ElseIf InStr(stTypKurTEXvel, "SCO") > 0 Then
            byPoc_SCO = byPoc_SCO + 1
        Else
            byPoc_KON = byPoc_KON + 1
        End If
    End Sub
    '--------------------------------- modKurzyRutinyPlus.FceTypKomb --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC -----------------


    '---------------------------------  modKurzyRutinyPlus.SubNulujArKurBookma -------------------------------
    Public Sub SubNulujArKurBookma()

        Dim shRad As Short, byBook As Byte

        ' Resets every row to the empty state. Odds and maxima become 0, names become "", the
        ' in-book index becomes the -999 sentinel and the type becomes -1. After this call
        ' FceJeArKurBookmaNul returns True.
        For shRad = 0 To 262
            arKurBookmaMAXbaseKurzCiALLku(shRad) = 0
            arKurBookmaMAXbaseKurzCiNEuje(shRad) = 0
            arKurBookmaMAXbaseStBook4(shRad) = ""
            arKurBookmaMAXbaseShInBook(shRad) = -999
            arKurBookmaMAXbaseShTyKu(shRad) = -1
            arKurBookmaMAXprvNEujetyByInd(shRad) = 0
            For byBook = 0 To 9
                arKurBookma(shRad, byBook) = 0
                arKurBookmaSgCis(shRad, byBook) = 0
                arKurBookmaStBook4(shRad, byBook) = ""
                arKurBookmaShInBook(shRad, byBook) = -999                                  'aby bylo jasne ze tam neco neni
            Next byBook
        Next shRad

    End Sub
    '---------------------------------  modKurzyRutinyPlus.SubNulujArKurBookma --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC -----------------

    '--------------------------------- modKurzyRutinyPlus.FceJeArKurBookmaNul -------------------------------
    Public Function FceJeArKurBookmaNul() As Boolean

        'vraci True pokud jsou vsechny bunky arKurBookma(x, 0) nulove

        Dim boNENUL As Boolean, shRad As Integer

        boNENUL = False
        ' Only column 0 is inspected, and comparing a Single with Nothing compares it with 0. Any
        ' non-zero value, negative included, marks the table as filled, and the scan stops at the
        ' first one.
        For shRad = 0 To 262
            If arKurBookma(shRad, 0) <> Nothing Then
                boNENUL = True
                Exit For
            End If
        Next

        ' Returns True when no row has a first-column value, that is, when the table is empty.
        FceJeArKurBookmaNul = Not boNENUL

    End Function
    '--------------------------------- modKurzyRutinyPlus.FceJeArKurBookmaNul --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC -----------------

#Region "ar_BlExchan + ar_BlExchanMAXbase"

    '---------------------------------  modKurzyRutinyPlus.SubNulujArBLaExchan "AL.com" -------------------------------
    've VBA shodne ale podle shTypKur(shRad) = Const_KurAL_BLaExch  nebolo podle shShInSa4(shRad) = 64

    Public Sub SubNulujArBLaExchan()

        Dim shRad As Short, byIndEX As Byte

        ' Same empty-state convention as the bookmaker reset. Values become 0, names become "",
        ' the index and original type become -999, and the MAXbase type becomes -1.
        For shRad = 0 To 262
            arBLaExchanMAXbaseKurzCi(shRad) = Nothing
            arBLaExchanMAXbaseStExch4(shRad) = ""
            arBLaExchanMAXbaseShTyKu(shRad) = -1
            For byIndEX = 0 To 4
                arBLaExchan(shRad, byIndEX) = Nothing
                arBLaExchanSgCis(shRad, byIndEX) = Nothing
                arBLaExchanStExch4(shRad, byIndEX) = ""
                arBLaExchanShInExch(shRad, byIndEX) = -999
                arBLaExchanShTyKuOr(shRad, byIndEX) = -999
            Next byIndEX
        Next shRad

    End Sub

    '---------------------------------  modKurzyRutinyPlus.FceJeArBLaExchanNul -------------------------------
    Public Function FceJeArBLaExchanNul() As Boolean

        'BLa.com

        Dim boNENUL As Boolean, shRad As Short

        '(!) stejna podminka mohla byt provadena pro arBLaExchanMAXbaseKurzCiALLku nebo arBLaExchanMAXbaseKurzCi dle modProg.Const_KurBLE_BLa_EXCH_BL123

        boNENUL = False
        ' The emptiness test for this family reads only arBLaExchan column 0; the MAXbase arrays
        ' are not consulted.
        For shRad = 0 To 262
            If arBLaExchan(shRad, 0) <> Nothing Then
                boNENUL = True
                Exit For
            End If
        Next

        FceJeArBLaExchanNul = Not boNENUL

    End Function
    '-------------------- modKurzyRutinyPlus.FceJeArBLaExchanNul --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC -----------------

    '---------------------------------  modKurzyRutinyPlus.SubNulujAr_BlExchan EXCH_1 -------------------------------
    Public Sub SubNulujAr_BlExchan()

        Dim shRad As Short, byIndEX As Byte

        For shRad = 0 To 262
            ar_BlExchanMAXbaseKurzCi(shRad) = Nothing
            ar_BlExchanMAXbaseStExch4(shRad) = ""
            ar_BlExchanMAXbaseShTyKu(shRad) = -1
            ' Loops up to byInd_BlExchMax, unlike the literal 4 used for the arBLaExchan family.
            For byIndEX = 0 To byInd_BlExchMax
                ar_BlExchan(shRad, byIndEX) = Nothing
                ar_BlExchanSgCis(shRad, byIndEX) = Nothing
                ar_BlExchanStExch4(shRad, byIndEX) = ""
                ar_BlExchanShInExch(shRad, byIndEX) = -999
                ar_BlExchanShTyKuOr(shRad, byIndEX) = -999
                ' The offer-usage flags for this family are cleared only here, so every cell
                ' starts as "offer not used" until it is filled again.
                ar_BLExchanBoPouNab(shRad, byIndEX) = False      'pri provizornim vypnuti pouzivani nabidek
            Next byIndEX
        Next shRad

    End Sub

    '---------------------------------  modKurzyRutinyPlus.FceJeAr_BlExchanNul EXCH_1 -------------------------------
    Public Function FceJeAr_BlExchanNul() As Boolean

        Dim boNENUL As Boolean, shRad As Short

        boNENUL = False
        ' Mirrors FceJeArBLaExchanNul for the ar_BlExchan set. It returns True only when column 0
        ' is 0 in all 263 rows.
        For shRad = 0 To 262
            If ar_BlExchan(shRad, 0) <> Nothing Then
                boNENUL = True
                Exit For
            End If
        Next

        FceJeAr_BlExchanNul = Not boNENUL

    End Function
    '---------------------------------  modKurzyRutinyPlus.FceJeAr_BlExchanNul --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC --------KONEC KONEC KONEC -----------------

#End Region

End Module
