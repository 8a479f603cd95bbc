''' <summary>
''' Holds the tip table wcTabTip, with one row per linked bet, and the routines that work on it.
''' They fill the table, convert odds between exchange and bookmaker form, work out what each row
''' pays when it wins, and rescale the stakes until every payout matches. The usual order is
''' SubTabTipINIT, then SubTabTipPripojTip for each bet, then FceVyrovnatTabTip_ToKoefZlod, which
''' calls SubNapln_arProVkl_ and FceVyhraProTip over and over. SubTabTipZRUS discards the table.
''' Most routines share their state through the module fields rather than through parameters.
''' </summary>
Module modTabTip
    'nastavit reTipSkutVsazebEur a spocitat vsechny castky tabulky Tip
    Public stRePom As String
    ''' <summary>
    ''' Receives the real stake that FceVyhraProTip hands back through its ByRef argument when the
    ''' balancing loop calls it; the loop never reads this value back.
    ''' </summary>
    Public reSkutVsazEurX As Single
    ''' <summary>
    ''' Refreshed from CountSR each time SubTabTipPripojTip adds a row. FceVyhraProTip and
    ''' SubNapln_arProVkl_ use it to find the last row, so it must match the table before either of
    ''' them runs.
    ''' </summary>
    Public shTabTipPocRad As Short  'pocet aktualne radku DB
    Public rePrumKoefZlod As Single

    ''' <summary>
    ''' reKurzLANhru and reKurzBAChru receive the column-11 odds of the row FceVyhraProTip is
    ''' evaluating. Every call overwrites them, so they carry nothing from one call to the next.
    ''' </summary>
    Private reKurzLANhru As Single
    Private reKurzLAPhru As Single
    Private reKurzBANhru As Single
    Private reKurzBAChru As Single
    Private reKurzLAMhru As Single

    '1/_VsazEur_SKUT je ve standardní mìn jen pro ROZLICOVANÉ tipy
    Public arTabTipVsazEurSkut(9) As Double 'skutecna vsazka EUR i bonusove sazky
    'nove parametry pro vklady:
    Public reCOMBIpripVsazV(3) As Single  'banko z banka
    ''' <summary>
    ''' These are extra EUR amounts that FceVyhraProTip adds to a payout. reCOMBIpripVyhrT(i) is
    ''' added only when row i itself wins, and reCOMBIpripVyhrO(i) when any other row among the
    ''' first four wins. A zero entry adds nothing and writes no part of the tooltip.
    ''' </summary>
    Public reCOMBIpripVyhrT(3) As Single  '
    Public reCOMBIpripVyhrO(3) As Single  'se sentinem je nula

    ''' <summary>
    ''' Type number per row 0 to 3, read by SubNapln_arProVkl_ to choose the market group. That
    ''' routine only reads it, so callers must set it for the same rows beforehand.
    ''' </summary>
    Public arProVkl_ShTypKurNum(3) As Short
    ''' <summary>
    ''' Bookmaker index copied from column 0 for rows 0 to 3, or -999 for a slot past the last row.
    ''' </summary>
    Private arProVkl_ShIndSazKan(3) As Single
    ''' <summary>
    ''' EUR money at risk on each exchange row. It is the stake for back and -&gt;L rows and the
    ''' liability stake*(tick-1) for LAY and -&gt;B rows. Bookmaker rows, rows in market group 0 and
    ''' slots past the last row hold 0.
    ''' </summary>
    Private arProVkl_SgSkutVsazEur(3) As Single
    ''' <summary>
    ''' Market group from FceProVkl_ByMarket. In FceProhraneVklady, only rows that share group 3 or
    ''' 4 offset each other's commission.
    ''' </summary>
    Private arProVkl_ByMarket(3) As Byte 'hi frequency betting

    ''' <summary>
    ''' The tip table, holding 17 text cells per row in the layout given by the column constants
    ''' below. Every number is stored with CStr and parsed back when it is read.
    ''' </summary>
    Public wcTabTip As wc_PoleSR

    '----------------------------------------------
    Public Const byTabTipSlo0inSaKa_PlMi As Integer = 0
    Public Const byTabTipSlo1typKurTex As Integer = 1
    Public Const byTabTipSlo2stBacLay3 As Integer = 2
    Public Const byTabTipSlo3kod_Me As Integer = 3
    Public Const byTabTipSlo4kurzMe As Integer = 4
    Public Const byTabTipSlo5vsazMe As Integer = 5
    Public Const byTabTipSlo6vsazEur As Integer = 6
    Public Const byTabTipSlo7koeZlo As Integer = 7
    Public Const byTabTipSlo8vyhrEur As Integer = 8
    Public Const byTabTipSlo9typKurNumBASE As Integer = 9
    Public Const byTabTipSloAhodKurSkci As Integer = 10
    Public Const byTabTipSloBhodKurTick As Integer = 11
    Public Const byTabTipSloCreVsazVTO As Integer = 12
    Public Const byTabTipSloDstVyhT_VTO As Integer = 13
    Public Const byTabTipSloEstVyhO_VTO As Integer = 14
    Public Const byTabTipSloFstKod_MeVTO As Integer = 15
    Public Const byTabTipSloGcheckUpDo As Integer = 16
    ''' <summary>
    ''' Column count, passed to InitSR.
    ''' </summary>
    Public Const byTabTipSloPoc As Integer = 17
    '----------------------------------------------

    Public Function FceDosHodKur(ByVal stBAC_LAY3 As String) As enDosadHodKurTyp
        ' Maps the BAC/LAY text of a row to the way its odds are read. LAY and ->B are lay-style,
        ' while ->L and everything else are back-style. The text is uppercased before matching, so
        ' "lay" counts as LAY, and an empty or unknown text falls to enDosKurzBacHod.
        Select Case UCase(stBAC_LAY3)
            Case "LAY"
                Return (enDosadHodKurTyp.enDosKurzLapHod) 'z duvodu IPopti kurzu ->banko
            Case "->L"
                Return (enDosadHodKurTyp.enDosKurzLanHod)
            Case "->B"
                Return (enDosadHodKurTyp.enDosKurzBanHod) 'z duvodu Ipopti kurzu lay
            Case Else
                Return (enDosadHodKurTyp.enDosKurzBacHod)
        End Select
    End Function

    ''' <summary>
    ''' Cuts a combo entry down to its bet-type text. An entry starting with "-" loses its first
    ''' five characters and any other entry its first four. BAC, -&gt;B, -&gt;L and LAY are then
    ''' removed case-sensitively and the rest is trimmed. Example: "AB: TIP1 BAC" becomes "TIP1 BAC"
    ''' after Mid(…, 5), and then "TIP1".
    ''' </summary>
    Public Function FceCmbSAKAtypKurToTypKur(ByVal stCMBtext As String) As String
        Dim stTypKur_BAC_LAY_EXCHANbacTEX As String

        If Left(stCMBtext, 1) = "-" Then
            stTypKur_BAC_LAY_EXCHANbacTEX = Mid(stCMBtext, 6)
        Else
            stTypKur_BAC_LAY_EXCHANbacTEX = Mid(stCMBtext, 5)
        End If
        FceCmbSAKAtypKurToTypKur = Trim(Replace(Replace(Replace(Replace(stTypKur_BAC_LAY_EXCHANbacTEX, "BAC", ""), "->B", ""), "->L", ""), "LAY", ""))

    End Function

    '-----------------------------------------------------------------------------------------
    Public Function FceCmbSAKAtypKurIsBAC(ByVal stTypKur_TEX As String) As Boolean
        ' The result stays True unless the uppercased, trimmed text starts with "-", contains no
        ' "->L", and has no "BAC" in its last four characters. Example: "-AB TIP1 LAY" gives
        ' False, while "TIP1 LAY" gives True because only entries starting with "-" are examined
        ' further. On Error Resume Next keeps the preset True if a string call fails.
        On Error Resume Next
        Dim stAA As String

        FceCmbSAKAtypKurIsBAC = True
        stAA = UCase(Trim(stTypKur_TEX))
        If Left(stAA, 1) <> "-" Then Exit Function  'klasicky tiprad
        If InStr(stAA, "->L") > 0 Then Exit Function

        stAA = Right(stAA, 4)
        If InStr(stAA, "BAC") > 0 Then Exit Function 'pokud je tam BAC, pak je FceCmbSAKAtypKurIsBAC = TRUE
        FceCmbSAKAtypKurIsBAC = False

    End Function
    '---------------------------------------
    Public Sub SubTabTipINIT(ByVal stFORM_Caption As String)
        ' Replaces any earlier table with an empty one. shTabTipPocRad is not reset here; it
        ' changes only when the next SubTabTipPripojTip runs.
        wcTabTip = New wc_PoleSR
        wcTabTip.InitSR(byTabTipSloPoc, 5, 5)   '17 zaznamu na 1 tiprad
    End Sub

    '---------------------------
    Public Sub SubTabTipZRUS()
        ' Any failure of EraseSR is swallowed, including the case where no table was ever created,
        ' so the field always ends up as Nothing. After this, every access to the table fails
        ' until SubTabTipINIT runs again.
        Try
            wcTabTip.EraseSR()
        Catch ex As Exception

        End Try
        wcTabTip = Nothing

    End Sub
    '--------------------------------------------
    Public Sub SubDejParAktuCmb(ByVal stAKTU_CMB0_3 As String, ByRef stBAC_LAY3 As String, ByRef inTYP_KUR_NUM As Integer, _
                                ByRef st_SAKA5 As String)
        ' Splits a combo value of the form "BAC~type~bookmaker" into its three parts. All outputs
        ' are cleared first, so after an early exit the caller sees empty text and 0 for each part
        ' not yet parsed.
        Dim inPOZ_AKTU As Integer, stTYP_KUR_TEX As String

        stBAC_LAY3 = ""
        inTYP_KUR_NUM = 0
        st_SAKA5 = ""

        ' A value made only of "?", "~" and spaces counts as empty.
        If Trim(Replace(Replace(stAKTU_CMB0_3, "?", ""), "~", "")) = "" Then Exit Sub

        inPOZ_AKTU = InStr(stAKTU_CMB0_3, "~")
        If inPOZ_AKTU <= 0 Then Exit Sub

        stBAC_LAY3 = Left(stAKTU_CMB0_3, inPOZ_AKTU - 1)   'BAC LAY
        stAKTU_CMB0_3 = Mid(stAKTU_CMB0_3, inPOZ_AKTU + 1)

        inPOZ_AKTU = InStr(stAKTU_CMB0_3, "~")
        ' If there is only one "~", only stBAC_LAY3 gets filled.
        If inPOZ_AKTU <= 0 Then Exit Sub

        stTYP_KUR_TEX = Left(stAKTU_CMB0_3, inPOZ_AKTU - 1)
        ' The type may arrive as a number or as text; when the integer parse reports failure, the
        ' text is converted by FceTextToTypKur. Example: "LAY~12~XY" yields "LAY", 12 and "XY".
        If Not FceIntegerTryParseOK(stTYP_KUR_TEX, inTYP_KUR_NUM, 0) Then
            inTYP_KUR_NUM = FceTextToTypKur(stTYP_KUR_TEX)
        End If

        ' Everything after the second "~" becomes the bookmaker part, including any further "~".
        st_SAKA5 = Mid(stAKTU_CMB0_3, inPOZ_AKTU + 1)

    End Sub
    '--------------------------------------------
    Public Sub SubTabTipPripojTip(ByVal inIND_SAKA As Integer, ByVal stTYP_KUR_TEX As String, _
                                  ByVal stBAC_LAY3 As String, _
                                  ByVal sgHOD_KUR As Single, ByVal dbCASTKA As Double, ByVal stKOD_ME As String, ByVal dbVsaz_VTO As Double, ByVal stVyhT_VTO As String, _
                                  ByVal stVyhO_VTO As String, ByVal stKod_Me_VTO As String, ByVal byCHECK_UpDo As Byte)
        '07.10.10 - stSAKA3, stTYP_KUR_TEX a stBAC_LAY3 budou prenasene z Formu a jiz nebudu konvertovany!!!

        Dim shTYP_KUR_NUM As Short

        ' Appends one row and fills its cells; the new row's index is shTabTipPocRad - 1 once
        ' CountSR has been read back. Column 2 keeps the caller's casing, while the uppercased
        ' copy made below drives the type and odds conversion.
        With wcTabTip
            .AddSR()
            shTabTipPocRad = .CountSR
            wcTabTip(0, shTabTipPocRad - 1) = CStr(inIND_SAKA)
            wcTabTip(1, shTabTipPocRad - 1) = stTYP_KUR_TEX
            wcTabTip(2, shTabTipPocRad - 1) = stBAC_LAY3
            wcTabTip(3, shTabTipPocRad - 1) = stKOD_ME
            ' Column 4 takes the rate from arKurzEURtoCUR: slot 0 for EUR, 1 for USD, 2 for GBP
            ' and 3 for any other code. Column 6 takes the amount divided by that rate, passed
            ' through FceZaok2DM, and a zero rate gives 0 instead of a division. Example: 50 USD
            ' at a rate of 1.25 gives 40 in column 6.
            Select Case stKOD_ME
                Case "EUR"
                    wcTabTip(4, shTabTipPocRad - 1) = CStr(arKurzEURtoCUR(0))
                    wcTabTip(6, shTabTipPocRad - 1) = CStr(IIf(arKurzEURtoCUR(0) = 0.0, 0, FceZaok2DM(CSng(dbCASTKA / arKurzEURtoCUR(0)))))
                Case "USD"
                    wcTabTip(4, shTabTipPocRad - 1) = CStr(arKurzEURtoCUR(1))
                    wcTabTip(6, shTabTipPocRad - 1) = CStr(IIf(arKurzEURtoCUR(1) = 0.0, 0, FceZaok2DM(CSng(dbCASTKA / arKurzEURtoCUR(1)))))
                Case "GBP"
                    wcTabTip(4, shTabTipPocRad - 1) = CStr(arKurzEURtoCUR(2))
                    wcTabTip(6, shTabTipPocRad - 1) = CStr(IIf(arKurzEURtoCUR(2) = 0.0, 0, FceZaok2DM(CSng(dbCASTKA / arKurzEURtoCUR(2)))))
                Case Else
                    wcTabTip(4, shTabTipPocRad - 1) = CStr(arKurzEURtoCUR(3))
                    wcTabTip(6, shTabTipPocRad - 1) = CStr(IIf(arKurzEURtoCUR(3) = 0.0, 0, FceZaok2DM(CSng(dbCASTKA / arKurzEURtoCUR(3)))))
            End Select
            wcTabTip(5, shTabTipPocRad - 1) = CStr(dbCASTKA)
            stBAC_LAY3 = stBAC_LAY3.ToUpper
            ' A type number below 3 stops in the debugger when boVyvojProstr is set and is
            ' otherwise stored unchanged. LAY and ->B rows are stored under the complementary type
            ' from FceDejDoplKurz. Column 9 gets FceTypKurBase of the resulting number.
            shTYP_KUR_NUM = FceTextToTypKur(stTYP_KUR_TEX)
            If shTYP_KUR_NUM < 3 Then
                If boVyvojProstr Then Stop
            ElseIf stBAC_LAY3 = "LAY" Or stBAC_LAY3 = "->B" Then
                shTYP_KUR_NUM = FceDejDoplKurz(shTYP_KUR_NUM)
            End If
            wcTabTip(9, shTabTipPocRad - 1) = CStr(CInt(FceTypKurBase(shTYP_KUR_NUM)))
            ' Column 11 keeps the odds exactly as given, and column 10 holds their
            ' FceKurzTickToSkCi form with the bookmaker's commission applied. FceVyhraProTip pays
            ' out from column 11 and uses column 10 for the asian half-win.
            wcTabTip(10, shTabTipPocRad - 1) = CStr(FceKurzTickToSkCi(sgHOD_KUR, inIND_SAKA, stBAC_LAY3)) 'Ahod_KUR_SKCI
            wcTabTip(11, shTabTipPocRad - 1) = CStr(sgHOD_KUR) 'Bhod_KUR_Tick
            wcTabTip(12, shTabTipPocRad - 1) = CStr(dbVsaz_VTO)
            wcTabTip(13, shTabTipPocRad - 1) = stVyhT_VTO
            wcTabTip(14, shTabTipPocRad - 1) = stVyhO_VTO
            wcTabTip(15, shTabTipPocRad - 1) = stKod_Me_VTO
            wcTabTip(16, shTabTipPocRad - 1) = CStr(byCHECK_UpDo)

        End With


    End Sub


    '-------------------------------------------
    Public Function FceKurzSkciToTick(ByVal reKURZ_CIST As Single, ByVal inIND_SAKA As Integer, ByVal stBAC_LAY3 As String) As Single
        '11.10.10 - stBAC_LAY3 je prenasen primo z combo

        Dim enDosHodKur As enDosadHodKurTyp, reKoefDanBacLay As Single
        Dim reKurz As Single

        ' Converts displayed odds to the exchange-tick form. For LAY and ->B rows the odds o first
        ' become o/(o-1), so 3.0 becomes 1.5, because the same price seen from the other side of
        ' the bet pays o/(o-1).
        reKurz = reKURZ_CIST
        enDosHodKur = FceDosHodKur(stBAC_LAY3)
        If enDosHodKur = enDosadHodKurTyp.enDosKurzBanHod Or enDosHodKur = enDosadHodKurTyp.enDosKurzLapHod Then
            Try
                reKurz = FceZaok3DM(reKurz / (reKurz - 1))            'LAY a ->B pro HODNOTU KURZ_TICK jsou jiny!!!
            Catch ex As Exception
                reKurz = 0
            End Try
        End If

        'uprava pro PREDPOKLADANY KURZ_CURDAT
        reKoefDanBacLay = FceKoefDanBacLayExch(inIND_SAKA) 'po dosazeni sgKoefDanBacLayExch uz je sgHodKur_TICK ovlivnen danem pro banky Lay Exchange
        ' With a commission k from FceKoefDanBacLayExch, the profit part o-1 is scaled by (1-k)
        ' for lay-style rows and by (1+k) for back-style rows. Example with k = 0.05: back 3.0
        ' becomes 1+2*1.05 = 3.1, while lay 3.0 becomes 1.5 and then 1+0.5*0.95 = 1.475. With k =
        ' 0 the converted odds are returned unchanged.
        If reKoefDanBacLay <> 0 Then
            If enDosHodKur = enDosadHodKurTyp.enDosKurzBanHod Or enDosHodKur = enDosadHodKurTyp.enDosKurzLapHod Then
                reKurz = FceZaok3DM(1 + (reKurz - 1) * (1 - reKoefDanBacLay))
            Else
                '13.5.2019
                reKurz = FceZaok3DM(1 + (reKurz - 1) * (1 + reKoefDanBacLay))
            End If
        End If

        FceKurzSkciToTick = reKurz

    End Function
    '------------------------------------------------
    Public Function FceKurzTickToSkCi(ByVal reKURZ_TICK As Single, ByVal inIND_SAKA As Integer, ByVal stBAC_LAY3 As String) As Single
        '11.10.10 - stBAC_LAY3 je prenasen primo z combo

        Dim enDosHodKur As enDosadHodKurTyp, reKoefDanBacLay As Single
        Dim reKurz As Single

        ' Converts tick odds to the commission-reduced form stored in column 10; lay-style rows
        ' first take o/(o-1), as in FceKurzSkciToTick.
        reKurz = reKURZ_TICK
        enDosHodKur = FceDosHodKur(stBAC_LAY3)
        If enDosHodKur = enDosadHodKurTyp.enDosKurzBanHod Or enDosHodKur = enDosadHodKurTyp.enDosKurzLapHod Then
            Try
                reKurz = FceZaok3DM(reKurz / (reKurz - 1))            'LAY a ->B pro HODNOTU KURZ_TICK jsou jiny!!!
            Catch ex As Exception
                reKurz = 0
            End Try
        End If

        'uprava pro PREDPOKLADANY KURZ_CURDAT
        reKoefDanBacLay = FceKoefDanBacLayExch(inIND_SAKA) 'po dosazeni sgKoefDanBacLayExch uz je sgHodKur_TICK ovlivnen danem pro banky Lay Exchange
        ' Unlike FceKurzSkciToTick, this scales the profit part of every row by (1-k), back rows
        ' included. Example with k = 0.05: back 3.0 becomes 1+2*0.95 = 2.9.
        If reKoefDanBacLay <> 0 Then
            reKurz = FceZaok3DM(1 + (reKurz - 1) * (1 - reKoefDanBacLay))
        End If

        FceKurzTickToSkCi = reKurz

    End Function
    '------------------------------------------------
    Public Function FceTabTipVsazEurSkutToVsazEur(ByVal reVsazEur_SKUT As Single, ByVal stBAC_LAY3 As String, ByVal reHodKur_TICK As Single) As Single
        ' Turns the real EUR money at risk back into the stake kept in column 6. For LAY and ->B
        ' rows the liability is divided by (tick-1), so 20 at 3.0 gives 10, and other rows pass
        ' through unchanged. This reverses the stake*(tick-1) step in SubNapln_arProVkl_ and
        ' FceVyhraProTip.
        Dim enDOSAD_HODKUR As enDosadHodKurTyp

        enDOSAD_HODKUR = FceDosHodKur(stBAC_LAY3)
        If enDOSAD_HODKUR = enDosadHodKurTyp.enDosKurzLapHod Or enDOSAD_HODKUR = enDosadHodKurTyp.enDosKurzBanHod Then
            Try
                FceTabTipVsazEurSkutToVsazEur = reVsazEur_SKUT / (reHodKur_TICK - 1)
            Catch ex As Exception
                FceTabTipVsazEurSkutToVsazEur = 0
            End Try
        Else
            FceTabTipVsazEurSkutToVsazEur = reVsazEur_SKUT
        End If
    End Function
    '--------------------------------------
    Public Function FceBackAsi(ByVal loIND_AsiHan As Long, ByVal loIND_Remi As Long) As Byte
        ' Decides what comes back on an asian-handicap or goal-line row (the first index) when the
        ' neighbouring row (the second index) wins. The codes are: 0 means nothing comes back, 1
        ' means half the stake is refunded, 2 means the whole stake is refunded, and 3 means half
        ' is refunded and half is paid at the column-10 odds. FceVyhraProTip turns these codes
        ' into money.
        Dim boJeLAY As Boolean, boJeBAC As Boolean
        Dim Y As String, enTypKurNUM As ENtk
        Dim shTypKurNUM As Short
        Dim stTYPasi As String, stTypPozRem As String, stTYPpopis As String
        Dim stTypKur As String

        ' Each row's type text is normalised. For LAY and ->B rows the column-9 type is replaced
        ' by its complement and written out by FceTypKurText; other rows use column 1 with BAC and
        ' ->L removed. Spaces are then dropped and the text uppercased. The LAY test on column 2
        ' is case-sensitive.
        stTypKur = wcTabTip(2, loIND_AsiHan)
        boJeLAY = stTypKur = "LAY" Or stTypKur = "->B"
        If boJeLAY Then
            shTypKurNUM = wcTabTip(9, loIND_AsiHan)  'je to typKurNUM.typKurPlny
            enTypKurNUM = FceDejDoplKurz(shTypKurNUM)
            stTYPasi = UCase(Replace(FceTypKurText(enTypKurNUM), " ", ""))
        Else
            stTYPasi = UCase(Replace(Replace(Replace(wcTabTip(1, loIND_AsiHan), "BAC", "", , , CompareMethod.Text), "->L", "", , , CompareMethod.Text), " ", ""))
        End If

        stTypKur = wcTabTip(2, loIND_Remi)
        boJeBAC = stTypKur = "LAY" Or stTypKur = "->B"
        If boJeBAC Then
            shTypKurNUM = wcTabTip(9, loIND_Remi)  'je to typKurNUM.typKurPlny
            enTypKurNUM = FceDejDoplKurz(shTypKurNUM)
            stTypPozRem = UCase(Replace(FceTypKurText(enTypKurNUM), " ", ""))
        Else
            stTypPozRem = UCase(Replace(Replace(Replace(wcTabTip(1, loIND_Remi), "BAC", "", , , CompareMethod.Text), "->L", "", , , CompareMethod.Text), " ", ""))
        End If

        ' Only a first row whose normalised type starts with ASI or GOA can get anything back;
        ' every other pair returns 0.
        FceBackAsi = 0
        stTYPpopis = Left(stTYPasi, 3)
        'napr.:   stTypPoz_aRe    asTYPRem   stTYPasi
        '        HAN3:0_1        HAN3:0&X       18/20
        If stTYPpopis = "ASI" Or stTYPpopis = "GOA" Then
        Else
            Exit Function
        End If

        ' After the first three characters, the asian text is the line followed by "_1" or "_2",
        ' and it is matched against the winning row's handicap or draw tip. Whole lines give 2 on
        ' either side, while quarter lines give 1 or 3, swapped when the asian row is LAY.
        ' Example: "0:0,25_1" against "TIPX" gives 1 for a back row and 3 for a lay row.
        If stTYPpopis = "ASI" Then
            Y = Mid(stTypPozRem, 1, 3)
            If Y <> "HAN" And Y <> "TIP" Then Exit Function  'jen pro HANdicapy a pro TIPX ...tedy pro sazku typu ANO-NE
            stTYPasi = Mid(stTYPasi, 4)
            Select Case stTYPasi
                Case "3:0_1"
                    If stTypPozRem = "HAN3:0&X" Then FceBackAsi = 2
                Case "2:0_1"
                    If stTypPozRem = "HAN2:0&X" Then FceBackAsi = 2
                Case "1:0_1"
                    If stTypPozRem = "HAN1:0&X" Then FceBackAsi = 2
                Case "0:0_1"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then FceBackAsi = 2
                Case "0:1_1"
                    If stTypPozRem = "HAN0:1&X" Then FceBackAsi = 2
                Case "0:2_1"
                    If stTypPozRem = "HAN0:2&X" Then FceBackAsi = 2
                Case "0:3_1"
                    If stTypPozRem = "HAN0:3&X" Then FceBackAsi = 2

                Case "3:0_2"
                    If stTypPozRem = "HAN3:0&X" Then FceBackAsi = 2
                Case "2:0_2"
                    If stTypPozRem = "HAN2:0&X" Then FceBackAsi = 2
                Case "1:0_2"
                    If stTypPozRem = "HAN1:0&X" Then FceBackAsi = 2
                Case "0:0_2"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then FceBackAsi = 2
                Case "0:1_2"
                    If stTypPozRem = "HAN0:1&X" Then FceBackAsi = 2
                Case "0:2_2"
                    If stTypPozRem = "HAN0:2&X" Then FceBackAsi = 2
                Case "0:3_2"
                    If stTypPozRem = "HAN0:3&X" Then FceBackAsi = 2

                Case "0:2,75_1"
                    If stTypPozRem = "HAN0:3&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:2,25_1"
                    If stTypPozRem = "HAN0:2&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:1,75_1"
                    If stTypPozRem = "HAN0:2&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:1,25_1"
                    If stTypPozRem = "HAN0:1&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:0,75_1"
                    If stTypPozRem = "HAN0:1&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:0,25_1"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:0_1"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then FceBackAsi = 2
                Case "0,25:0_1"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then 'jako by TIP=X
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0,75:0_1"
                    If stTypPozRem = "HAN1:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "1,25:0_1"
                    If stTypPozRem = "HAN1:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "1,75:0_1"
                    If stTypPozRem = "HAN2:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "2,25:0_1"
                    If stTypPozRem = "HAN2:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "2,75:0_1"
                    If stTypPozRem = "HAN3:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If

                Case "2,75:0_2"
                    If stTypPozRem = "HAN3:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "2,25:0_2"
                    If stTypPozRem = "HAN2:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "1,75:0_2"
                    If stTypPozRem = "HAN2:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "1,25:0_2"
                    If stTypPozRem = "HAN1:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0,75:0_2"
                    If stTypPozRem = "HAN1:0&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0,25:0_2"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then 'jako by TIP=X
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:0_2"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then FceBackAsi = 2
                Case "0:0,25_2"
                    If stTypPozRem = "TIPX" Or stTypPozRem = "TIPPX" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:0,75_2"
                    If stTypPozRem = "HAN0:1&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:1,25_2"
                    If stTypPozRem = "HAN0:1&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:1,75_2"
                    If stTypPozRem = "HAN0:2&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
                Case "0:2,25_2"
                    If stTypPozRem = "HAN0:2&X" Then
                        FceBackAsi = IIf(boJeLAY, 1, 3)
                    End If
                Case "0:2,75_2"
                    If stTypPozRem = "HAN0:3&X" Then
                        FceBackAsi = IIf(boJeLAY, 3, 1)
                    End If
            End Select
        End If

        ' The winning row must start with "GOALS=". Y takes three characters from the "=", so
        ' "GOALS=2" gives "=2", and the asian text loses its first five characters, leaving for
        ' instance "<2,25". Quarter lines give 1 or 3, swapped for LAY rows, and the whole lines
        ' "<_n" and ">_n" give 2 when Y is "=n". Example: "<2,25" with "=2" gives 3 for a back row
        ' and 1 for a lay row.
        If stTYPpopis = "GOA" Then
            If Mid(stTypPozRem, 1, 6) = "GOALS=" Then
                Y = Mid(stTypPozRem, 6, 3) '=0/=1
                stTYPasi = Mid(stTYPasi, 6)
                Select Case stTYPasi
                    Case "<0,75"
                        If Y = "=1" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">0,75"
                        If Y = "=1" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<1,25"
                        If Y = "=1" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">1,25"
                        If Y = "=1" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<1,75"
                        If Y = "=2" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">1,75"
                        If Y = "=2" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<2,25"
                        If Y = "=2" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">2,25"
                        If Y = "=2" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<2,75"
                        If Y = "=3" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">2,75"
                        If Y = "=3" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<3,25"
                        If Y = "=3" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">3,25"
                        If Y = "=3" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<3,75"
                        If Y = "=4" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">3,75"
                        If Y = "=4" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<4,25"
                        If Y = "=4" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">4,25"
                        If Y = "=4" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<4,75"
                        If Y = "=5" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">4,75"
                        If Y = "=5" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<5,25"
                        If Y = "=5" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">5,25"
                        If Y = "=5" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<5,75"
                        If Y = "=6" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">5,75"
                        If Y = "=6" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<6,25"
                        If Y = "=6" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case ">6,25"
                        If Y = "=6" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case "<6,75"
                        If Y = "=7" Then FceBackAsi = IIf(boJeLAY, 3, 1)
                    Case ">6,75"
                        If Y = "=7" Then FceBackAsi = IIf(boJeLAY, 1, 3)
                    Case "<_1", ">_1"   'remi 50% = punta je vraceno...
                        If Y = "=1" Then FceBackAsi = 2
                    Case "<_2", ">_2"
                        If Y = "=2" Then FceBackAsi = 2
                    Case "<_3", ">_3"
                        If Y = "=3" Then FceBackAsi = 2
                    Case "<_4", ">_4"
                        If Y = "=4" Then FceBackAsi = 2
                    Case "<_5", ">_5"
                        If Y = "=5" Then FceBackAsi = 2
                    Case "<_6", ">_6"
                        If Y = "=6" Then FceBackAsi = 2
                    Case "<_7", ">_7"
                        If Y = "=7" Then FceBackAsi = 2
                    Case "<_8", ">_8"
                        If Y = "=8" Then FceBackAsi = 2
                    Case "<_9", ">_9"
                        If Y = "=9" Then FceBackAsi = 2
                End Select

            End If
        End If    'stTYPpopis = "GOA" 
    End Function
    '--------------------------------------
    Public Function FceSazkaToChar(ByVal loIND0_8 As Long) As String
        Dim boD As Byte

        ' Gives the letter used for a row in tooltips: 0 to 8 become "A" to "I", and anything else
        ' gives "?".
        If loIND0_8 < 0 Or loIND0_8 > 8 Then
            FceSazkaToChar = "?"
            Exit Function
        End If

        boD = CByte(loIND0_8)
        FceSazkaToChar = Chr(Asc("A") + loIND0_8)
    End Function
    '-------------------------------------------
    Private Function FceProVkl_ByMarket(ByVal shTypKur_NUM As Short) As Byte
        ' Sorts a type number into a market group: up to 35 gives 1, 178 and above gives 2, 116 to
        ' 177 gives 3, 36 to 43 gives 4, and 44 to 115 falls through to 0. The order of the tests
        ' matters, since numbers of 178 and above would also pass the 116 test.
        If shTypKur_NUM <= 35 Then
            Return (1)
        End If
        If shTypKur_NUM >= 178 Then   'statisty
            Return (2)
        End If
        If shTypKur_NUM >= 116 Then     'casy
            Return (3)
        End If

        If shTypKur_NUM <= 43 Then    '5/1 je jenom pro provklady (shTypKur_NUM = 38) - vyhodnocovani je pres CO.2.*
            Return (4) 'dle preference
        End If

        Return (0)

    End Function
    '-------------------------------------------
    Private Function FceProhraneVklady(ByVal shIND_AKT As Short) As Single
        ' Sums the money at risk on the other rows 0 to 3 that are in the same market group as the
        ' given row; for groups 0, 1 and 2 the result is always 0. Example: rows 0 and 2, both in
        ' group 3 with 10 and 15 at risk, give 15 for row 0. FceVyhraProTip subtracts this sum
        ' from the profit before charging commission, so the arProVkl_ arrays must be current.
        Dim shA As Short, sgVKL As Single

        sgVKL = 0
        If arProVkl_ByMarket(shIND_AKT) < 3 Then Return (sgVKL)
        For shA = 0 To 3
            If shA = shIND_AKT Then Continue For
            If arProVkl_ByMarket(shA) <> arProVkl_ByMarket(shIND_AKT) Then Continue For
            sgVKL = sgVKL + arProVkl_SgSkutVsazEur(shA)
        Next
        Return (sgVKL)
    End Function
    '--------------------------------------------
    Public Sub SubNapln_arProVkl_()
        ' Refreshes the arProVkl_ arrays from wcTabTip for the first four rows only. Every slot is
        ' reset first, so a slot past shTabTipPocRad, a bookmaker row or a row in group 0 keeps 0
        ' at risk.
        Dim shA As Short, enDosadHoKur As enDosadHodKurTyp
        Dim reVSAZ_EUR As Single

        For shA = 0 To 3
            arProVkl_ByMarket(shA) = 0   '5/1 je jenom pro provklady (shTypKur_NUM = 38) - vyhodnocovani je pres CO.2.*
            arProVkl_ShIndSazKan(shA) = -999
            arProVkl_SgSkutVsazEur(shA) = 0
            If shA >= shTabTipPocRad Then Continue For
            arProVkl_ShIndSazKan(shA) = wcTabTip(0, shA)
            If Not FceSaKaIsExchan(arProVkl_ShIndSazKan(shA)) Then Continue For
            ' The group is taken from arProVkl_ShTypKurNum rather than from the table, so that
            ' array must already describe the same rows.
            arProVkl_ByMarket(shA) = FceProVkl_ByMarket(arProVkl_ShTypKurNum(shA))
            If arProVkl_ByMarket(shA) <= 0 Then Continue For
            reVSAZ_EUR = FceZaok2DM(CSng(wcTabTip(6, shA)))
            enDosadHoKur = FceDosHodKur(wcTabTip(2, shA))
            ' LAY and ->B rows count their liability, so a stake of 10 at tick 3.0 gives 20. If
            ' the column-11 value cannot be converted, the slot keeps 0.
            If enDosadHoKur = enDosadHodKurTyp.enDosKurzLapHod Then
                Try
                    arProVkl_SgSkutVsazEur(shA) = FceZaok2DM(CSng(reVSAZ_EUR * (CDbl(wcTabTip(11, shA)) - 1.0)))
                Catch ex As Exception

                End Try
            ElseIf enDosadHoKur = enDosadHodKurTyp.enDosKurzBanHod Then
                Try
                    arProVkl_SgSkutVsazEur(shA) = FceZaok2DM(CSng(reVSAZ_EUR * (CDbl(wcTabTip(11, shA)) - 1.0)))
                Catch ex As Exception

                End Try
            Else
                arProVkl_SgSkutVsazEur(shA) = reVSAZ_EUR
            End If
        Next
    End Sub

    '--------------------------------------------
    Public Function FceVyhraProTip(ByVal inIND_03 As Integer, ByRef stTOOLTIP As String, ByRef reSKUTvsazEUR As Single) As Single
        ' Returns the EUR total that comes back if row inIND_03 wins, and sets reSKUTvsazEUR to
        ' the money that row puts at risk. Passing "FKU" in stTOOLTIP skips building the text;
        ' otherwise stTOOLTIP is rebuilt from empty with one part per amount. The result also
        ' depends on arTabTipVsazEurSkut, reCOMBIpripVyhrT/O and the arProVkl_ arrays, which the
        ' caller must keep in step with the table.
        Dim enDOSAD_HODKUR As enDosadHodKurTyp
        Dim boFKU As Boolean, reCelkVyhra_EUR As Single, stSAKA_1ZNAK As String
        Dim reKurzBANchru As Single
        Dim reKoefDanBacLay As Single, sgVKLADpopl As Single, reVyhraVYPL As Single, sgPomVsazEur As Single
        Dim lo_COMBI As Long
        Dim sgPripSazkaAsi As Single, byBackAsi As Byte, sglSazkaAsi As Single, shSazkaAsi As Short
        Dim sgVsazEurSkut_Pom As Single

        '11.10.10 - zpocitava posledni cenu predanou od formu (obsahuje i ostatni stavky...)
        boFKU = (stTOOLTIP = "FKU")

        shSazkaAsi = wcTabTip(0, inIND_03)
        enDOSAD_HODKUR = FceDosHodKur(wcTabTip(2, inIND_03))
        reCelkVyhra_EUR = 0
        stTOOLTIP = ""
        stRePom = wcTabTip(6, inIND_03)
        reVyhraVYPL = FceZaok2DM(CSng(stRePom))
        stSAKA_1ZNAK = FceSazkaToChar(inIND_03)
        reSKUTvsazEUR = reVyhraVYPL
        stRePom = wcTabTip(11, inIND_03)
        reKurzBANchru = FceZaok3DM(CSng(stRePom))
        ' A bookmaker row pays its stake times the column-11 odds, with no commission.
        If FceSaKaIsExchan(shSazkaAsi) = False Then
            sgPomVsazEur = FceZaok2DM(reVyhraVYPL * reKurzBANchru)
            reCelkVyhra_EUR = reCelkVyhra_EUR + sgPomVsazEur
            If boFKU = False Then stTOOLTIP = stTOOLTIP & " " & FceStr1charToUp(FceTextJA("VÝHRA")) & "(" & stSAKA_1ZNAK & ")" & Format(sgPomVsazEur, "###0.00") & "€"
            '----------------------Sazky exch. lay/Bac + punt --------------------------------
        Else
            reKoefDanBacLay = FceKoefDanBacLayExch(shSazkaAsi)
            ' On a LAY row the liability stake*(tick-1) is at risk, and a win returns the stake
            ' plus the liability. Commission is charged on the stake less the stakes lost in the
            ' same market. Example: stake 10 at 3.0 with k 0.05 and nothing offset gives liability
            ' 20, a return of 30, a fee of 0.5 and a total of 29.5.
            If enDOSAD_HODKUR = enDosadHodKurTyp.enDosKurzLapHod Then
                reKurzLANhru = CSng(wcTabTip(11, inIND_03))
                reSKUTvsazEUR = FceZaok2DM(reVyhraVYPL * (reKurzLANhru - 1))
                sgPomVsazEur = reVyhraVYPL + reSKUTvsazEUR
                reCelkVyhra_EUR = reCelkVyhra_EUR + sgPomVsazEur
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " " & FceStr1charToUp(FceTextJA("VÝHRA")) & "LAY(" & stSAKA_1ZNAK & ")" & Format(sgPomVsazEur, "###0.00") & "€"
                sgVKLADpopl = FceZaok2DM(reKoefDanBacLay * Math.Max(0, reVyhraVYPL - FceProhraneVklady(inIND_03)))
                reCelkVyhra_EUR = reCelkVyhra_EUR - sgVKLADpopl
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " -" & FceTextJA("Popl") & "Lay(" & stSAKA_1ZNAK & ")" & Format(sgVKLADpopl, "###0.00") & "€"
            ElseIf enDOSAD_HODKUR = enDosadHodKurTyp.enDosKurzBanHod Then
                ' On a ->B row the liability is treated as a stake at o/(o-1). Stake 10 at tick
                ' 3.0 gives a liability of 20 at 1.5, a return of 30, and commission on the profit
                ' of 10.
                reKurzBAChru = CSng(wcTabTip(11, inIND_03))
                reSKUTvsazEUR = FceZaok2DM(reVyhraVYPL * (reKurzBAChru - 1))
                reKurzBANchru = FceZaok3DM(reKurzBANchru / (reKurzBANchru - 1))
                sgPomVsazEur = FceZaok2DM(reSKUTvsazEUR * reKurzBANchru)
                reCelkVyhra_EUR = reCelkVyhra_EUR + sgPomVsazEur
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " " & FceStr1charToUp(FceTextJA("VÝHRA")) & "->BAC(" & stSAKA_1ZNAK & ")" & Format(sgPomVsazEur, "###0.00") & "€"
                sgVKLADpopl = FceZaok2DM(reKoefDanBacLay * Math.Max(0, sgPomVsazEur - reSKUTvsazEUR - FceProhraneVklady(inIND_03)))
                reCelkVyhra_EUR = reCelkVyhra_EUR - sgVKLADpopl
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " -" & FceTextJA("Popl") & "Bac(" & stSAKA_1ZNAK & ")" & Format(sgVKLADpopl, "###0.00") & "€"
            ElseIf enDOSAD_HODKUR = enDosadHodKurTyp.enDosKurzLanHod Then
                ' On a ->L row the return is the stake times the tick, and commission is charged
                ' on the profit above the stake less the offset stakes. Stake 10 at 3.0 with k
                ' 0.05 returns 30 minus a fee of 1.0.
                reKurzLANhru = CSng(wcTabTip(11, inIND_03))
                sgPomVsazEur = FceZaok2DM(reVyhraVYPL * reKurzLANhru)
                reSKUTvsazEUR = reVyhraVYPL
                reCelkVyhra_EUR = reCelkVyhra_EUR + sgPomVsazEur
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " " & FceStr1charToUp(FceTextJA("VÝHRA")) & "->LAY(" & stSAKA_1ZNAK & ")" & Format(sgPomVsazEur, "###0.00") & "€"
                sgVKLADpopl = FceZaok2DM(reKoefDanBacLay * Math.Max(0, sgPomVsazEur - reSKUTvsazEUR - FceProhraneVklady(inIND_03)))
                reCelkVyhra_EUR = reCelkVyhra_EUR - sgVKLADpopl
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " -" & FceTextJA("Popl") & "Lay(" & stSAKA_1ZNAK & ")" & Format(sgVKLADpopl, "###0.00") & "€"
            Else 'enDosKurzBacHod = 0
                ' Plain back rows are computed exactly like ->L rows.
                reKurzBAChru = CSng(wcTabTip(11, inIND_03))
                sgPomVsazEur = FceZaok2DM(reVyhraVYPL * reKurzBAChru)
                reSKUTvsazEUR = reVyhraVYPL
                reCelkVyhra_EUR = reCelkVyhra_EUR + sgPomVsazEur
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " " & FceStr1charToUp(FceTextJA("VÝHRA")) & "BAC(" & stSAKA_1ZNAK & ")" & Format(sgPomVsazEur, "###0.00") & "€"
                sgVKLADpopl = FceZaok2DM(reKoefDanBacLay * Math.Max(0, sgPomVsazEur - reSKUTvsazEUR - FceProhraneVklady(inIND_03)))
                reCelkVyhra_EUR = reCelkVyhra_EUR - sgVKLADpopl
                If boFKU = False Then stTOOLTIP = stTOOLTIP & " -" & FceTextJA("Popl") & "Bac(" & stSAKA_1ZNAK & ")" & Format(sgVKLADpopl, "###0.00") & "€"
            End If
        End If

        'zpracovani banko-banko
        If inIND_03 >= 1 Then
            ' When any row after the first wins, the row before it is checked as an asian row
            ' against it; rows are only ever paired with their direct neighbours.
            byBackAsi = FceBackAsi(inIND_03 - 1, inIND_03)
            ' Code 3 adds half the neighbour's stake at its column-10 odds, and every non-zero
            ' code then adds the refunded part: all of the stake for code 2 and half of it for
            ' codes 1 and 3. Example: a stake of 10 at 1.9 with code 3 adds 9.5 and then 5. The
            ' stakes come from arTabTipVsazEurSkut, not from column 6.
            If byBackAsi = 3 Then 'sem dam i exch
                FceSingleTryParseOK(wcTabTip(10, inIND_03 - 1), sglSazkaAsi, 0)
                sgPripSazkaAsi = arTabTipVsazEurSkut(inIND_03 - 1) * 0.5 * sglSazkaAsi
                If sgPripSazkaAsi <> 0 Then
                    reCelkVyhra_EUR = reCelkVyhra_EUR + sgPripSazkaAsi
                    If boFKU = False Then stTOOLTIP = stTOOLTIP & " +" & "AsHa50%" & FceTextJA("výh.") & "(" & FceSazkaToChar(inIND_03 - 1) & ")" & Format(sgPripSazkaAsi, "###0.00") & "€"
                End If
            End If
            If byBackAsi > 0 Then
                sgPripSazkaAsi = arTabTipVsazEurSkut(inIND_03 - 1) * IIf(byBackAsi = 2, 1, 0.5)
                If sgPripSazkaAsi <> 0 Then
                    reCelkVyhra_EUR = reCelkVyhra_EUR + sgPripSazkaAsi
                    If boFKU = False Then stTOOLTIP = stTOOLTIP & " +" & "AsHa" & IIf(byBackAsi = 2, "100%", "50%") & FceTextJA("VKLAD").ToLower & "(" & FceSazkaToChar(inIND_03 - 1) & ")" & Format(sgPripSazkaAsi, "###0.00") & "€"
                End If

            End If
        End If
        ' Every row except the last is paired in the same way with the row after it; that row's
        ' stake passes through CStr and a Single parse before use.
        If inIND_03 < shTabTipPocRad - 1 Then
            byBackAsi = FceBackAsi(inIND_03 + 1, inIND_03)
            If byBackAsi = 3 Then 'sem dam i exch
                FceSingleTryParseOK(wcTabTip(10, inIND_03 + 1), sglSazkaAsi, 0)
                FceSingleTryParseOK(CStr(arTabTipVsazEurSkut(inIND_03 + 1)), sgVsazEurSkut_Pom, 0)
                sgPripSazkaAsi = sgVsazEurSkut_Pom * 0.5 * sglSazkaAsi
                If sgPripSazkaAsi <> 0 Then
                    reCelkVyhra_EUR = reCelkVyhra_EUR + sgPripSazkaAsi
                    If boFKU = False Then stTOOLTIP = stTOOLTIP & " +" & "AsHa50%" & FceTextJA("výh.") & "(" & FceSazkaToChar(inIND_03 + 1) & ")" & Format(sgPripSazkaAsi, "###0.00") & "€"
                End If
            End If
            If byBackAsi > 0 Then
                sgPripSazkaAsi = arTabTipVsazEurSkut(inIND_03 + 1) * IIf(byBackAsi = 2, 1, 0.5)
                If sgPripSazkaAsi <> 0 Then
                    reCelkVyhra_EUR = reCelkVyhra_EUR + sgPripSazkaAsi
                    If boFKU = False Then stTOOLTIP = stTOOLTIP & " +" & "AsHa" & IIf(byBackAsi = 2, "100%", "50%") & FceTextJA("VKLAD").ToLower & "(" & FceSazkaToChar(inIND_03 + 1) & ")" & Format(sgPripSazkaAsi, "###0.00") & "€"
                End If
            End If
        End If

        ' Combination extras for the first four rows: the winning row adds its T amount, and every
        ' other row adds its O amount.
        For lo_COMBI = 0 To 3
            If lo_COMBI > shTabTipPocRad - 1 Then Continue For
            If lo_COMBI <> inIND_03 Then
                If reCOMBIpripVyhrO(lo_COMBI) <> 0 Then
                    SubCOMBIpripVyh(lo_COMBI, FceStr1charToUp(FceTextJA("výh.")) & "O(" & FceSazkaToChar(lo_COMBI) & ")", reCOMBIpripVyhrO(lo_COMBI), reCelkVyhra_EUR, boFKU, stTOOLTIP)
                End If
            Else
                If reCOMBIpripVyhrT(lo_COMBI) <> 0 Then
                    SubCOMBIpripVyh(lo_COMBI, FceStr1charToUp(FceTextJA("výh.")) & "T(" & FceSazkaToChar(lo_COMBI) & ")", reCOMBIpripVyhrT(lo_COMBI), reCelkVyhra_EUR, boFKU, stTOOLTIP)
                End If
            End If
        Next

        FceVyhraProTip = reCelkVyhra_EUR
    End Function
    '------------------------------------------
    Private Sub SubCOMBIpripVyh(ByVal lo_COMBI As Long, ByVal stIDENTret As String, ByVal reCOMBI_prip As Single, ByRef reCelkVyhra_EUR As Single, ByVal boFKU As Boolean, ByRef st_TOOLTIP As String)

        ' Adds one combination amount to the running total and, unless FKU is set, appends it to
        ' the tooltip.
        reCelkVyhra_EUR = reCelkVyhra_EUR + reCOMBI_prip
        If boFKU = False Then st_TOOLTIP = st_TOOLTIP & " +" & stIDENTret & Format(reCOMBI_prip, "###0.00") & "€"

    End Sub

    '-------------------------------
    Public Function FceVyrovnatTabTip_ToKoefZlod(ByRef reVsaz_SUM As Single, ByVal inTipPOSL_03 As Byte, Optional ByVal inTipVyhratJEN_VKLAD_03 As Integer = -1) As Single
        'TipPOSL_03 egzistuje v poli wcTabTip - nema smysl ho predavat

        Dim inIND As Integer, inPOCkontInt As Integer = 1, rePrumKoefZlod As Single,
            reVsazEurSkutNoviMENS As Single, reSoucetAktualniVyhry As Single, reMensDif As Single,
            reKurzBANnhru As Single, reCo As Single, reCeleckPom As Single,
            reChyba_AbsMax As Single, reVysErr As Single, reNULA2 As Single = 0,
            reVyhraRozdil As Single, reVyhraMin As Single, reVyhraMax As Single, arTabTipVyhra(8) As Single,
            reMaxDif_100Percent As Single

        '++++++++++++++++++++++++++++++++++++++++++++++
        '1) PRVNI ITERACE   (prvni cast)
        reMaxDif_100Percent = 999999
        ' Rescales the stakes of rows 0 to inTipPOSL_03 so every row pays the same when it wins,
        ' keeping their sum at reVsaz_SUM, and returns that payout as a percentage of the stake.
        ' When inTipVyhratJEN_VKLAD_03 is given, that row is steered to return just reVsaz_SUM
        ' while the other rows are equalised. Each pass rewrites column 6 and arTabTipVsazEurSkut,
        ' and the loop ends only through the checks below. The rePrumKoefZlod used here is a local
        ' that hides the module field.
        While inPOCkontInt > 0
            For inIND = 0 To inTipPOSL_03
                If inPOCkontInt = 1 Then
                    ' On the first pass only, the stakes are loaded from column 6, and each row's
                    ' payout and the sum of the payouts are recorded.
                    arTabTipVsazEurSkut(inIND) = CDbl(wcTabTip(6, inIND))

                    arTabTipVyhra(inIND) = FceVyhraProTip(inIND, "FKU", reSkutVsazEurX)
                    reSoucetAktualniVyhry = reSoucetAktualniVyhry + arTabTipVyhra(inIND)
                Else
                    '==========================================================================
                    SubNapln_arProVkl_()
                    ' Sets the target payout for this row. In batch mode it is the mean over all
                    ' rows. With a stake-only row, that row targets reVsaz_SUM, and every other
                    ' row targets the running sum minus reVsaz_SUM, divided by inTipPOSL_03, which
                    ' is the count of the other rows.
                    If inTipVyhratJEN_VKLAD_03 < 0 Then 'batch: reVsaz_SUM = 1, tedy reSoucetAktualniVyhry jsou hranicni vklady...
                        rePrumKoefZlod = reSoucetAktualniVyhry / (inTipPOSL_03 + 1)
                    Else
                        'reVsaz_SUM = vklad v prubehu maximalizace vyhratJEN_VKLAD
                        If inIND = inTipVyhratJEN_VKLAD_03 Then
                            rePrumKoefZlod = reVsaz_SUM
                        Else
                            rePrumKoefZlod = (reSoucetAktualniVyhry - reVsaz_SUM) / inTipPOSL_03
                        End If
                    End If

                    If inIND = inTipVyhratJEN_VKLAD_03 Then
                        reMensDif = arTabTipVsazEurSkut(inIND)
                    Else
                        ' The stake is scaled by the target over the current payout, so a stake of
                        ' 10 paying 25 with a target of 20 becomes 8; the stake-only row keeps its
                        ' stake here.
                        reMensDif = arTabTipVsazEurSkut(inIND) * rePrumKoefZlod / arTabTipVyhra(inIND) '1/  pro vsechny typy sazek          
                    End If   'batch: menim radkovou vsazku tak, aby odpovidala cilovemu koefZlodej 
                    arTabTipVsazEurSkut(inIND) = reMensDif
                    FceSingleTryParseOK(wcTabTip(11, inIND), reKurzBANnhru, 0)
                    wcTabTip(6, inIND) = CStr(FceTabTipVsazEurSkutToVsazEur(arTabTipVsazEurSkut(inIND), wcTabTip(2, inIND), reKurzBANnhru))
                    reVyhraRozdil = FceVyhraProTip(inIND, "FKU", reSkutVsazEurX)
                    ' The running sum is updated at once, so later rows in the same pass already
                    ' aim at the shifted mean.
                    reSoucetAktualniVyhry = reSoucetAktualniVyhry - arTabTipVyhra(inIND) + reVyhraRozdil
                    arTabTipVyhra(inIND) = reVyhraRozdil
                End If
            Next
            '======================================================================

            reVsazEurSkutNoviMENS = 0
            ' In the second half of every pass, the stakes are rescaled to spend exactly
            ' reVsaz_SUM and all payouts are recomputed from scratch.
            reSoucetAktualniVyhry = 0
            ' nyni dopocitani vsazek CELKovy Vklad ve sloupci 4 SOUCET 
            '^^^^ dopocitani vsazek VsazSKUT_EUR ve sloupci 6 (6) SOUCET 
            '      bude na teto zkladne pripraveno plneni zbytku sazkami,
            '
            For inIND = 0 To inTipPOSL_03
                If inIND <> inTipVyhratJEN_VKLAD_03 Then
                    reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS + arTabTipVsazEurSkut(inIND)
                End If
            Next
            If inTipVyhratJEN_VKLAD_03 < 0 Then   'batch: reVsaz_SUM je 100 €
                ' This is the batch scale factor: stakes summing to 90 with reVsaz_SUM of 100 give
                ' 1.111…
                reCo = reVsaz_SUM / reVsazEurSkutNoviMENS 'koeficient zlodeje na 100 von
            End If
            reVsazEurSkutNoviMENS = reVsaz_SUM
            For inIND = 0 To inTipPOSL_03
                If inTipVyhratJEN_VKLAD_03 < 0 Then
                    ' Every row except the last is scaled and rounded, and the last row takes what
                    ' remains, so the stakes add up to reVsaz_SUM exactly; 30, 30 and 30 become
                    ' 33.33, 33.33 and 33.34.
                    If inIND = inTipPOSL_03 Then
                        arTabTipVsazEurSkut(inIND) = CDbl(FceZaok2DM(reVsazEurSkutNoviMENS))
                    Else
                        arTabTipVsazEurSkut(inIND) = CDbl(FceZaok2DM(CSng(arTabTipVsazEurSkut(inIND) * reCo)))
                        reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS - arTabTipVsazEurSkut(inIND)
                    End If
                Else
                    ' This runs once, at row 0. The stake-only row's payout above reVsaz_SUM,
                    ' divided by its column-10 odds, is moved from its stake to the previous row,
                    ' or to row 1 when it is row 0 itself. Its column 6 and payout are then
                    ' refreshed before the other rows are scaled by reCo.
                    If inIND = 0 Then
                        reMensDif = arTabTipVyhra(inTipVyhratJEN_VKLAD_03) - reVsaz_SUM
                        If reMensDif <> 0 Then
                            reCeleckPom = reMensDif / CDbl(wcTabTip(10, inTipVyhratJEN_VKLAD_03))
                            arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03) = arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03) - reCeleckPom
                            If inTipVyhratJEN_VKLAD_03 = 0 Then
                                arTabTipVsazEurSkut(1) = arTabTipVsazEurSkut(1) + reCeleckPom
                            Else
                                arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03 - 1) = arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03 - 1) + reCeleckPom
                            End If
                        End If
                        reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS - arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03)

                        reCo = (reVsaz_SUM - arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03)) / reVsazEurSkutNoviMENS
                        FceSingleTryParseOK(wcTabTip(11, inTipVyhratJEN_VKLAD_03), reKurzBANnhru, 0)
                        wcTabTip(6, inTipVyhratJEN_VKLAD_03) = CStr(FceTabTipVsazEurSkutToVsazEur(arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03), wcTabTip(2, inTipVyhratJEN_VKLAD_03), reKurzBANnhru))
                        arTabTipVyhra(inTipVyhratJEN_VKLAD_03) = FceVyhraProTip(inTipVyhratJEN_VKLAD_03, "FKU", reSkutVsazEurX)
                        reSoucetAktualniVyhry = reSoucetAktualniVyhry + arTabTipVyhra(inTipVyhratJEN_VKLAD_03)
                        If inTipVyhratJEN_VKLAD_03 = 0 Then Continue For
                    End If
                    If inIND = inTipVyhratJEN_VKLAD_03 Then Continue For
                    ' The last row takes the remaining budget, or the row before it does when the
                    ' stake-only row is the last one, so the stakes close on reVsaz_SUM.
                    If inIND = inTipPOSL_03 Then
                        arTabTipVsazEurSkut(inIND) = CDbl(FceZaok2DM(reVsazEurSkutNoviMENS))
                    ElseIf inIND = inTipPOSL_03 - 1 And inTipVyhratJEN_VKLAD_03 = inTipPOSL_03 Then
                        arTabTipVsazEurSkut(inIND) = CDbl(FceZaok2DM(reVsazEurSkutNoviMENS))
                    Else
                        arTabTipVsazEurSkut(inIND) = CDbl(FceZaok2DM(CSng(arTabTipVsazEurSkut(inIND) * reCo)))
                        reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS - arTabTipVsazEurSkut(inIND)
                    End If
                End If
                ' Column 6 is written back in stake form and the payout recomputed, so later calls
                ' to FceVyhraProTip see the new stake.
                FceSingleTryParseOK(wcTabTip(11, inIND), reKurzBANnhru, 0)
                wcTabTip(6, inIND) = CStr(FceTabTipVsazEurSkutToVsazEur(arTabTipVsazEurSkut(inIND), wcTabTip(2, inIND), reKurzBANnhru))
                arTabTipVyhra(inIND) = FceVyhraProTip(inIND, "FKU", reSkutVsazEurX)
                reSoucetAktualniVyhry = reSoucetAktualniVyhry + arTabTipVyhra(inIND)
            Next
            '======================================================================
            inPOCkontInt = inPOCkontInt + 1
            ' Every fifth pass, the spread between the highest and the lowest payout is measured
            ' with the stake-only row left out, though that row's distance from reVsaz_SUM counts
            ' if it is larger. The loop stops when the spread is below 0.01 % of the highest
            ' payout, for example 0.005 against 105.
            If inPOCkontInt Mod 5 = 0 Then
                reVyhraMin = 9999999
                reVyhraMax = 0
                For inIND = 0 To inTipPOSL_03
                    If inIND = inTipVyhratJEN_VKLAD_03 Then Continue For
                    If arTabTipVyhra(inIND) < reVyhraMin Then reVyhraMin = arTabTipVyhra(inIND)
                    If arTabTipVyhra(inIND) > reVyhraMax Then reVyhraMax = arTabTipVyhra(inIND)
                Next
                reChyba_AbsMax = reVyhraMax - reVyhraMin
                If inTipVyhratJEN_VKLAD_03 >= 0 Then
                    reVysErr = Math.Abs(arTabTipVyhra(inTipVyhratJEN_VKLAD_03) - reVsaz_SUM)
                    If reVysErr > reChyba_AbsMax Then reChyba_AbsMax = reVysErr
                End If

                'chyba nyni ve stotinach procent vzhledem k menici se (snizujici se) vyhre
                If reChyba_AbsMax < 0.0001 * reVyhraMax Then Exit While
                ' A spread no smaller than the one at the previous check also ends the loop, so it
                ' stops once rounding keeps it from improving; 500 passes is the hard limit.
                If reChyba_AbsMax >= reMaxDif_100Percent Then Exit While
                reMaxDif_100Percent = reChyba_AbsMax
            End If
            If inPOCkontInt > 500 Then
                Exit While
            End If
        End While
        '========================================================
        'PRIPRAVIT VYHODNOCENI PRO CELECKY PROFIT PRO CASTKU sgVsaz_EUR (kde zbyde neutracena cast z reVsaz_SUM)
        reSoucetAktualniVyhry = 0
        reVsazEurSkutNoviMENS = 0

        ' Writes the final stakes into column 6 and forms the stake-weighted mean payout. In batch
        ' mode each payout is weighted by its share of reVsaz_SUM; with a stake-only row, the
        ' other rows are weighted by their share of what is left after that row's stake.
        For inIND = 0 To inTipPOSL_03
            FceSingleTryParseOK(wcTabTip(11, inIND), reKurzBANnhru, 0)
            wcTabTip(6, inIND) = CStr(FceTabTipVsazEurSkutToVsazEur(arTabTipVsazEurSkut(inIND), wcTabTip(2, inIND), reKurzBANnhru))
            If inTipVyhratJEN_VKLAD_03 < 0 Then
                reSoucetAktualniVyhry = reSoucetAktualniVyhry + (arTabTipVyhra(inIND) * arTabTipVsazEurSkut(inIND)) / reVsaz_SUM
            ElseIf inIND <> inTipVyhratJEN_VKLAD_03 Then
                reSoucetAktualniVyhry = reSoucetAktualniVyhry + (arTabTipVyhra(inIND) * arTabTipVsazEurSkut(inIND)) / (reVsaz_SUM - arTabTipVsazEurSkut(inTipVyhratJEN_VKLAD_03))
                reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS + arTabTipVsazEurSkut(inIND)
            Else
                reVsazEurSkutNoviMENS = reVsazEurSkutNoviMENS + arTabTipVsazEurSkut(inIND)
            End If
        Next
        '=================================================
        '
        'koef zlodeje x %
        If inTipVyhratJEN_VKLAD_03 < 0 Then
            ' Expresses the result as a percentage of the total stake: stakes of 100 that each pay
            ' 104 give 104. From 99.95 up the value is formatted with three integer digits and
            ' below that with two, and both cases round to one decimal, so 104.27 becomes 104.3.
            reNULA2 = 100 * reSoucetAktualniVyhry / reVsaz_SUM
        Else
            reNULA2 = 100 * (reSoucetAktualniVyhry) / reVsazEurSkutNoviMENS
        End If
        FceVyrovnatTabTip_ToKoefZlod = 0
        If reNULA2 >= 99.95 Then
            FceVyrovnatTabTip_ToKoefZlod = CSng(Format(reNULA2, "000.0"))
        Else
            FceVyrovnatTabTip_ToKoefZlod = CSng(Format(reNULA2, "00.0"))
        End If

    End Function

    '------------------------------------
    Public Function FceExpoWcTabTip(ByVal shInd0toMAX As Short) As String
        ' Exports rows 0 to shInd0toMAX as text, with each row's 17 cells joined by ";" and ended
        ' by a trailing ";" and CRLF. Every cell is written as stored, including columns 7 and 8.
        Dim wcTab08 As wc_PoleSR, shA As Short, stVE As String = "" 'stVetaHAN

        wcTab08 = wcTabTip
        For shA = 0 To shInd0toMAX
            stVE = stVE & wcTab08(0, shA) & ";" & wcTab08(1, shA) _
                   & ";" & wcTab08(2, shA) & ";" & _
                   wcTab08(3, shA) & ";" & wcTab08(4, shA) _
                   & ";" & wcTab08(5, shA) & ";" & _
                   wcTab08(6, shA) & ";" & wcTab08(7, shA) _
                   & ";" & wcTab08(8, shA) & ";" & _
                   wcTab08(9, shA) & ";" & wcTab08(10, shA) _
                   & ";" & wcTab08(11, shA) & ";" & _
                   wcTab08(12, shA) & ";" & wcTab08(13, shA) _
                   & ";" & wcTab08(14, shA) & ";" & _
                   wcTab08(15, shA) & ";" & wcTab08(16, shA) _
                   & ";" & vbCrLf
        Next
        wcTab08 = Nothing
        Return (stVE)
    End Function

End Module
