Imports ZalteVik.modBookExchCurr
Imports ZalteVik.modClipDownImpo
Imports ZalteVik.modDataRutiny
Imports ZalteVik.modJazykyReg
Imports ZalteVik.modKurzyRutiny
Imports ZalteVik.modTabTip

Partial Public Class frmMDIsureBets
    Inherits Form

    ''' <summary>
    ''' Turns row inIND_03 of arImpTexty into one bet of the tip table: columns 0 to 8 hold channel
    ''' text, stake, a negative fraction, odds override, imported odds type, three ID fields and the
    ''' odds, and the parsed values end up in a single SubTabTipPripojTip call.
    ''' </summary>
    Private Sub SubFillGrBoFrmSureBets(GROUP_BOX As GroupBox,
                                 inIND_03 As Integer)

        Dim JizNasybanyExc As Byte
        Dim IndKANtxt As Integer
        Dim shKOD_SAZKAR_NUM As Integer
        Dim reVKLAD As Single
        Dim reZLOMEK_NEG As Single
        Dim reKURZ As Single
        Dim SpKan As String
        Dim TYP_KUR As String
        Dim TypKurText As String
        Dim PolKanBot As String
        Dim PolKanPozn As String
        Dim SpKurzOver As String
        Dim TypKurImp As String
        Dim ID_UDA1_EVE As String
        Dim ID_UDA2_REM As String
        Dim ID_UDA3 As String

        ' Text columns are copied as they are, while the numeric columns 1, 2 and 6 go through
        ' FceSingleTryParseOK so that a non-numeric cell does not raise here.
        SpKan = arImpTexty(inIND_03, 0)
        FceSingleTryParseOK(arImpTexty(inIND_03, 1), reVKLAD, 0)
        FceSingleTryParseOK(arImpTexty(inIND_03, 2), reZLOMEK_NEG, 0)
        SpKurzOver = arImpTexty(inIND_03, 3)
        TypKurImp = arImpTexty(inIND_03, 4)
        ID_UDA3 = arImpTexty(inIND_03, 5)
        FceSingleTryParseOK(arImpTexty(inIND_03, 6), reKURZ, 0)
        ID_UDA1_EVE = arImpTexty(inIND_03, 7)
        ID_UDA2_REM = arImpTexty(inIND_03, 8)

        ' A row counts as empty only when all three tests hold: no channel text, a stake of at
        ' most 1 and a fraction of at most 0. For example, an empty channel with stake 1 and
        ' fraction 0 is skipped, but the same row with stake 5 is kept.
        If (SpKan = "") And (reVKLAD <= 1.0 And reZLOMEK_NEG <= 0.0) Then
            Exit Sub ' je to prazdny zaznam naplnenych geometrickych utvaru

        End If

        TYP_KUR = "" 'vezmu jen cast vlevo "..." ma byt RRRR->BB
        PolKanBot = ""
        ' SubDejParAktuCmb derives TYP_KUR, the numeric code and PolKanBot from the channel text;
        ' every later step reads those results, so this call must come first.
        Call SubDejParAktuCmb(SpKan, TYP_KUR, shKOD_SAZKAR_NUM, PolKanBot)

        TypKurText = FceTypKurText(shKOD_SAZKAR_NUM) ' aplikuji zkratku
        PolKanPozn = ""

        ' A leading "-" in PolKanBot sends the lookup to the exchange list, and any other first
        ' character sends it to the bookmaker list; each list has its own default index.
        If Mid(PolKanBot, 1, 1) = "-" Then
            IndKANtxt = FceIndExchan(PolKanBot, PolKanPozn)

            ' -999 or lower is the not-found result of the lookup, and it is replaced with
            ' inExchDef so the appended row always carries a usable channel index.
            If IndKANtxt <= -999 Then
                IndKANtxt = inExchDef

            End If
        Else
            IndKANtxt = FceIndBookma(PolKanBot, PolKanPozn)

            ' Same not-found rule as the exchange branch, here falling back to inBookDef.
            If IndKANtxt <= -999 Then
                IndKANtxt = inBookDef

            End If
        End If
        ' This call is the only place the parsed row is written into the tip table, so nothing is
        ' added for rows skipped by the empty-record test above.
        Call SubTabTipPripojTip(IndKANtxt,
                                TypKurText,
                                TYP_KUR,
                                reVKLAD,
                                reZLOMEK_NEG,
                                SpKurzOver,
                                reKURZ,
                                ID_UDA1_EVE,
                                ID_UDA2_REM,
                                ID_UDA3,
                                JizNasybanyExc)

    End Sub

    ''' <summary>
    ''' Splits reSUM_EUR across the active columns of wcTabTip in proportion to 1 / column 10,
    ''' rescales the split so it sums exactly to the total, and then fills the per-currency stake in
    ''' column 5 from the EUR stake in column 6.
    ''' </summary>
    Private Sub SubDefaultEurSumToMe(reSUM_EUR As Single, boZMENA_FRM As Boolean)
        ' defaultni castka k posazeni do Me (okna )
        Dim shIND_KAN As Integer
        Dim sh_index_03 As Integer
        Dim reSuma_VsazEur_Skutecna As Single
        Dim reNasobKorVsaz As Single
        Dim reVklad_Strateg_EUR As Single
        Dim reKurz As Single
        Dim reVklad_ME As Single
        Dim TYP_MENY As String
        Dim reKoefZlod As Single

        ' reVklad_Strateg_EUR is the target sum for the rescale further down, so it must follow
        ' any cap applied to reSUM_EUR.
        reVklad_Strateg_EUR = reSUM_EUR

        ' The cap applies only to an unregistered user and only when boZMENA_FRM is True. Both the
        ' passed total and the target sum are clamped to reNeregMax60Eur, so the whole split stays
        ' within the limit.
        If (boRegistUziv = False) And boZMENA_FRM Then
            If reSUM_EUR > reNeregMax60Eur Then

                MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " &
                       FceTextJA("povolen JEN CELKOVÝ VKLAD do MAX.") & " " & reNeregMax60Eur & " EUR !!!",
                   vbExclamation)

                reSUM_EUR = reNeregMax60Eur
                reVklad_Strateg_EUR = reNeregMax60Eur

            End If

        End If

        ' Existing stakes are cleared before the new split is written.
        Call SubNulVsazMe_VsazMeVtoOld_0123()

        With wcTabTip
            sh_index_03 = -1
            For shIND_KAN = 0 To 3

                ' Column 6 and the EUR array are reset for all four columns, so a column beyond
                ' shTabTipPocRad is left at 0 rather than keeping a stake from an earlier state.
                .Cells(6, shIND_KAN) = CStr(0) ' nulovat nutno vzdy
                arTabTipVsazEurSkut(shIND_KAN) = 0.0#

                ' Only the first shTabTipPocRad columns are active. Each active column gets total
                ' / column 10; for example, 100 EUR with column 10 at 2.5 gives 40 EUR.
                If shIND_KAN <= shTabTipPocRad - 1 Then
                    arTabTipVsazEurSkut(shIND_KAN) = CDbl(reVklad_Strateg_EUR) / CDbl(.Cells(10, shIND_KAN))

                    .Cells(6, shIND_KAN) =
                        CStr(FceTabTipVsazEurSkutToVsazEur(arTabTipVsazEurSkut(shIND_KAN),
                                                           .Cells(2, shIND_KAN),
                                                           .Cells(11, shIND_KAN)))
                    ' After the loop sh_index_03 equals the highest active index, for example 2
                    ' with three bets. With no active columns it stays -1, which CByte cannot
                    ' convert.
                    sh_index_03 += 1

                End If

            Next

            ' Row 1 of wcTabCmbSaKaPar is copied for all four columns before SubNapln_arProVkl_
            ' runs, so that call sees the current odds types.
            arProVkl_ShTypKurNum(0) = wcTabCmbSaKaPar(1, 0)
            arProVkl_ShTypKurNum(1) = wcTabCmbSaKaPar(1, 1)
            arProVkl_ShTypKurNum(2) = wcTabCmbSaKaPar(1, 2)
            arProVkl_ShTypKurNum(3) = wcTabCmbSaKaPar(1, 3)

            ' naplneni globalniho pole typu kurzu v kombo radku
            Call SubNapln_arProVkl_()

            ' Receives the total, the highest active index and inTipVyhratJenVklad_03. The rescale
            ' below sums arTabTipVsazEurSkut as it stands after this call.
            reKoefZlod = FceVyrovnatTabTip_ToKoefZlod(reSUM_EUR,
                                                      CByte(sh_index_03),
                                                      inTipVyhratJenVklad_03)

            ' The sum covers only active columns because each loop exits at shTabTipPocRad.
            reSuma_VsazEur_Skutecna = 0.0#
            For shIND_KAN = 0 To 3
                If shIND_KAN >= shTabTipPocRad Then
                    Exit For

                End If
                reSuma_VsazEur_Skutecna = CSng(reSuma_VsazEur_Skutecna + arTabTipVsazEurSkut(shIND_KAN))

            Next
            ' Multiplier that makes the EUR stakes add up to the target. For example, stakes 40
            ' and 55.56 sum to 95.56, so a target of 100 gives about 1.0465, and the stakes become
            ' 41.86 and 58.14.
            reNasobKorVsaz = reVklad_Strateg_EUR / reSuma_VsazEur_Skutecna

            For shIND_KAN = 0 To 3
                If shIND_KAN >= shTabTipPocRad Then
                    Exit For

                End If

                ' Column 6 and the EUR array get the same multiplier, so the displayed stake and
                ' the internal value stay in proportion.
                .Cells(6, shIND_KAN) = CDbl(.Cells(6, shIND_KAN)) * CDbl(reNasobKorVsaz)
                arTabTipVsazEurSkut(shIND_KAN) *= reNasobKorVsaz

            Next

            ' Column 7 is zeroed for every column here; SubKorigujVsazMeToEur fills it again for
            ' active columns.
            For shIND_KAN = 0 To 3
                If shIND_KAN <= shTabTipPocRad - 1 Then

                    .Cells(7, shIND_KAN) = CStr(0)
                    TYP_MENY = .Cells(3, shIND_KAN)

                    ' A currency of "EUR", or one containing "?", needs no conversion, so column 5
                    ' receives the EUR stake unchanged.
                    If (TYP_MENY = "EUR") Or (InStr(TYP_MENY, "?") > 0) Then
                        .Cells(5, shIND_KAN) = .Cells(6, shIND_KAN)
                    Else
                        reVklad_ME = .Cells(6, shIND_KAN)
                        reKurz = .Cells(4, shIND_KAN)

                        ' EUR stake times the rate in column 4, formatted to two decimals. For
                        ' example, 40 EUR at a rate of 25 gives "1000.00". SubKorigujVsazMeToEur
                        ' divides by the same rate to get back to EUR.
                        .Cells(5, shIND_KAN) =
                            Format(reVklad_ME * reKurz, "###0.00")

                    End If
                Else
                    ' Inactive columns get 0 in columns 5, 6 and 7, so the display shows nothing
                    ' left over for them.
                    .Cells(7, shIND_KAN) = CStr(0)
                    .Cells(6, shIND_KAN) = CStr(0)
                    .Cells(5, shIND_KAN) = CStr(0)

                End If

            Next

        End With

    End Sub

    ''' <summary>
    ''' A button click always passes True, so the cap for unregistered users is checked on this
    ''' path.
    ''' </summary>
    Private Sub cmdDefault_Click(sender As Object, e As EventArgs) Handles cmdDefault.Click

        Call SubDefaultClick(True)

    End Sub

    ''' <summary>
    ''' The order matters: the default split fills column 5, the correction then derives columns 6,
    ''' 8, 10 and 7 from it, and only then are the results displayed.
    ''' </summary>
    Private Sub SubDefaultClick(boZMENA_FRM As Boolean)
        boZmenaFrm = boZMENA_FRM

        Call SubAktuZobrTlac()
        Call SubDefaultEurSumToMe(reDefaultCelkVklad, boZMENA_FRM)
        Call SubKorigujVsazMeToEur(True)
        Call SubZobAktSta()

    End Sub

    ''' <summary>
    ''' Works in the reverse direction from the default split. It starts from the per-currency stake
    ''' in column 5, derives the EUR stake in column 6, recomputes column 10 from column 11 if
    ''' asked, then the winnings in column 8 and the EUR array, and finally the ratio in column 7
    ''' for each active bet.
    ''' </summary>
    Private Sub SubKorigujVsazMeToEur(boDOPOC_SkCi As Boolean)

        Dim sh_BookInt As Integer
        Dim sh_indAkt As Integer
        Dim shIndTK As Integer
        Dim reSklici_StraZacl_INI As Single
        Dim reSklici_Akt_DVE As Single
        Dim reVsazVsaz_Akt_DVE As Single
        Dim TYP_MENY As String
        Dim sh_indAkt_03 As Integer
        Dim reCelkSAZ_EUR_TipBezArb As Single
        Dim TypVyhra As String
        Dim reCelk_VYHR_EUR_COM As Single

        'ARB
        ' vychozi jsou sklici, tzn. prevod na vklad a kontrola max vkladu
        ' obratne pak prevod z vkladu na sklicich

        With wcTabTip
            ' posledni vstup
            sh_indAkt_03 = shTabTipPocRad - 1
            ' The last active column is handled once on its own here, and the loop below handles
            ' it a second time together with the other columns.
            sh_BookInt = CInt(.Cells(0, sh_indAkt_03))

            TYP_MENY = .Cells(3, sh_indAkt_03)
            ' pro sice vsazi vzdy do me
            FceSingleTryParseOK(.Cells(5, sh_indAkt_03), reVsazVsaz_Akt_DVE, 0)
            ' Writing the parsed value back as "###0.00" normalises column 5 before it is read
            ' again. Text that fails to parse is written back as the parse result.
            .Cells(5, sh_indAkt_03) = Format(reVsazVsaz_Akt_DVE, "###0.00")

            ' The same no-conversion rule as in the default split: the EUR stake equals the stake
            ' in the bet currency.
            If (TYP_MENY = "EUR") Or (InStr(TYP_MENY, "?") > 0) Then
                .Cells(6, sh_indAkt_03) =
                    .Cells(5, sh_indAkt_03)

            Else
                ' Dividing the bet-currency stake by the rate in column 4 reverses the
                ' multiplication used in the default split; for example, 1000 at a rate of 25
                ' gives 40 EUR.
                FceSingleTryParseOK(.Cells(4, sh_indAkt_03), reSklici_Akt_DVE, 0) 'cast input textu prevod na num 
                FceSingleTryParseOK(.Cells(5, sh_indAkt_03), reVsazVsaz_Akt_DVE, 0) 'cast input textu prevod na num 

                Try

                    If reSklici_Akt_DVE = 0 Then Throw New DivideByZeroException()
                    .Cells(6, sh_indAkt_03) =
                        reVsazVsaz_Akt_DVE / reSklici_Akt_DVE

                Catch ex As Exception
                    ' If the division assignment throws, column 6 is set to 0 instead of keeping
                    ' its old value.
                    .Cells(6, sh_indAkt_03) = CStr(0)

                End Try

            End If

            ' osetreni nastaveni default hodnoty sklici nutno po prekopirovani do globalu
            If boDOPOC_SkCi Then
                ' Column 10 is rebuilt from the odds in column 11, the channel number in column 0
                ' and column 2 through FceKurzTickToSkCi, but only when boDOPOC_SkCi is True.
                FceSingleTryParseOK(.Cells(11, sh_indAkt_03), reSklici_StraZacl_INI, 0) 'cast input textu prevod na num 
                .Cells(10, sh_indAkt_03) =
                    FceKurzTickToSkCi(CDbl(reSklici_StraZacl_INI), sh_BookInt, .Cells(2, sh_indAkt_03))

            End If

            'vyhra pro tip indTK 
            TypVyhra = ""
            ' FceVyhraProTip supplies the winnings for column 8 and also sets reSkutVsazEurX,
            ' which becomes this bet's EUR stake in the array.
            .Cells(8, sh_indAkt_03) = FceVyhraProTip(sh_indAkt_03, TypVyhra, reSkutVsazEurX)
            arTabTipVsazEurSkut(sh_indAkt_03) = reSkutVsazEurX

            ' Applies the same steps to every active column. Inactive columns have columns 6, 7
            ' and 8 and their EUR entry zeroed, so the totals ignore them.
            For shIndTK = 0 To 3
                If shIndTK <= shTabTipPocRad - 1 Then

                    sh_BookInt = CInt(.Cells(0, shIndTK))

                    TYP_MENY = .Cells(3, shIndTK)
                    ' pro sice vsazi vzdy do me
                    FceSingleTryParseOK(.Cells(5, shIndTK), reVsazVsaz_Akt_DVE, 0) 'cast input textu prevod na num 
                    .Cells(5, shIndTK) = Format(reVsazVsaz_Akt_DVE, "###0.00")

                    If (TYP_MENY = "EUR") Or (InStr(TYP_MENY, "?") > 0) Then
                        .Cells(6, shIndTK) =
                            .Cells(5, shIndTK)
                    Else
                        FceSingleTryParseOK(.Cells(4, shIndTK), reSklici_Akt_DVE, 0) 'cast input textu prevod na num 
                        FceSingleTryParseOK(.Cells(5, shIndTK), reVsazVsaz_Akt_DVE, 0) 'cast input textu prevod na num 

                        Try

                            If reSklici_Akt_DVE = 0 Then Throw New DivideByZeroException()
                            .Cells(6, shIndTK) =
                                reVsazVsaz_Akt_DVE / reSklici_Akt_DVE

                        Catch ex As Exception
                            .Cells(6, shIndTK) = CStr(0)

                        End Try

                    End If

                    ' osetreni nastaveni default hodnoty sklici nutno po prekopirovani do globalu
                    If boDOPOC_SkCi Then
                        FceSingleTryParseOK(.Cells(11, shIndTK), reSklici_StraZacl_INI, 0) 'cast input textu prevod na num 
                        .Cells(10, shIndTK) =
                            FceKurzTickToSkCi(CDbl(reSklici_StraZacl_INI), sh_BookInt, .Cells(2, shIndTK))

                    End If

                Else
                    .Cells(6, shIndTK) = CStr(0)
                    .Cells(7, shIndTK) = CStr(0)
                    .Cells(8, shIndTK) = CStr(0)
                    arTabTipVsazEurSkut(shIndTK) = 0.0#

                End If

            Next

            ' The exchange commission of a bet counts the stakes lost in its market (arProVkl_), so
            ' they are refreshed from the stakes just set, as in the default split, before the wins.
            arProVkl_ShTypKurNum(0) = wcTabCmbSaKaPar(1, 0)
            arProVkl_ShTypKurNum(1) = wcTabCmbSaKaPar(1, 1)
            arProVkl_ShTypKurNum(2) = wcTabCmbSaKaPar(1, 2)
            arProVkl_ShTypKurNum(3) = wcTabCmbSaKaPar(1, 3)
            Call SubNapln_arProVkl_()
            For shIndTK = 0 To shTabTipPocRad - 1
                'vyhra pro tip indTK 
                .Cells(8, shIndTK) = FceVyhraProTip(shIndTK, TypVyhra, reSkutVsazEurX)
                ' Storing reSkutVsazEurX keeps the EUR array in line with the stake
                ' FceVyhraProTip worked from.
                arTabTipVsazEurSkut(shIndTK) = reSkutVsazEurX
            Next

            'prepocteni celkovych sazek
            Call SubVypocetCelkVyhraVsaz()

            For shIndTK = 0 To 3
                'vypocteni implied value pro tipy
                If shIndTK >= shTabTipPocRad Then
                    Exit For

                End If

                ' The denominator is the total stake plus every active combination stake in
                ' reCOMBIpripVsazV. It does not depend on shIndTK, so every bet is divided by the
                ' same sum.
                reCelkSAZ_EUR_TipBezArb = reCelkVsazEurCom ' begin sazky + implied value kombinaci

                For sh_indAkt = 0 To 3
                    If sh_indAkt >= shTabTipPocRad Then
                        Exit For

                    End If

                    reCelkSAZ_EUR_TipBezArb += reCOMBIpripVsazV(sh_indAkt)

                Next

                ' Column 7 is winnings over total stake. For example, winnings of 104 on a stake
                ' of 100 gives 1.04, which SubZobAktStaGroupBox shows as "104.00".
                FceSingleTryParseOK(.Cells(8, shIndTK), reCelk_VYHR_EUR_COM, 0) 'cast input textu prevod na num 

                Try

                    If reCelkSAZ_EUR_TipBezArb = 0 Then Throw New DivideByZeroException()
                    .Cells(7, shIndTK) =
                        reCelk_VYHR_EUR_COM / reCelkSAZ_EUR_TipBezArb

                Catch ex As Exception
                    ' If the division assignment throws, the ratio is set to 0.
                    .Cells(7, shIndTK) = CStr(0)

                End Try

            Next

        End With

    End Sub

    ''' <summary>
    ''' Shows the results of the current state. It rebuilds the summary caption, refreshes one group
    ''' box per active bet, and then writes the totals. It does nothing until boFormNaplnen is True.
    ''' </summary>
    Private Sub SubZobAktSta()
        ' zobrazi vysledky podle stavu ze stavove promene

        Dim VYSLEDKY_BOX As String
        Dim GrBo_BOOL As Boolean
        Dim index As Integer

        ' SubZobAktStaGroupBox sets boFormNaplnen to False while it writes the VTO fields, so a
        ' call made during that time returns here at once.
        If ((boFormNaplnen = False)) Then
            Exit Sub

        End If

        VYSLEDKY_BOX = " " & FceTextJA("CELKEM") & " : " & FceTextJA("Sázky") & " "

        grbCelkem.Visible = True
        PanelHlav.Visible = True
        butNactiT1X2.Visible = True
        grbKorVsaz.Visible = True
        lblVstup.Visible = True
        txtVstup.Visible = True

        ' The totals are recomputed before the group boxes are drawn, and again after them further
        ' down.
        Call SubVypocetCelkVyhraVsaz()

        With wcTabTip
            For index = 0 To 3

                ' Only the group box at index shTabTipPocRad is hidden, and the loop then stops,
                ' so later boxes are not touched in this pass.
                If index >= shTabTipPocRad Then
                    Select Case index
                        Case 0
                            Call SubVisibGroupBoxu(grbSazka0, False)
                        Case 1
                            Call SubVisibGroupBoxu(grbSazka1, False)
                        Case 2
                            Call SubVisibGroupBoxu(grbSazka2, False)
                        Case 3
                            Call SubVisibGroupBoxu(grbSazka3, False)
                    End Select
                    Exit For

                End If

                ' Caption parts are joined with "+", with no "+" before the first bet.
                VYSLEDKY_BOX = VYSLEDKY_BOX &
                                      IIf(index > 0, "+", "") &
                                      FceSazkaToChar(index)

                ' This is always True at this point, because inactive indexes have already left
                ' the loop.
                GrBo_BOOL = (index < shTabTipPocRad)

                Select Case index
                    Case 0
                        Call SubZobAktStaGroupBox(grbSazka0,
                           index,
                           GrBo_BOOL, ' GRBO_BOOL jednoho tipu - bud vsechny viditelne nebo vsechny neviditelne
                            lblSAKAtypKur0, 'Label
                            txtHodKur0, 'text
                            lblKurzPom0, 'label
                            txtVsazMe0, 'text
                            lblVsazMe0, 'label
                            lblVsazEur0, 'label
                            lblCastka_Kod_Me0, 'label
                            chkMeUpDo0, 'CHECK
                            lblTypKurzuInfo0, 'label
                             txtKoeZloSaKa0, 'textbox
                             lblVyhrEur0, 'label
                             txtVyhrEur0, 'textbox
                             txtVyhraDet0, 'textbox
                             txtVsazVto0, 'textbox zobrazeni VTO vsazeno - docasne
                             lblKod_MeVto0, 'label
                             txtVyhT_Vto0, 'tetbox vyhra o VTO tip
                             txtVyhO_Vto0, 'tetbox vyhra o VTO tip
                             lblVyhraVtoT0, 'label
                             lblVyhraVtoO0) 'label
                    Case 1
                        Call SubZobAktStaGroupBox(grbSazka1,
                           index,
                           GrBo_BOOL, ' GRBO_BOOL jednoho tipu - bud vsechny viditelne nebo vsechny neviditelne
                            lblSAKAtypKur1,
                            txtHodKur1, 'text
                            lblKurzPom1, 'label
                            txtVsazMe1, 'text
                            lblVsazMe1, 'label
                            lblVsazEur1, 'label
                            lblCastka_Kod_Me1, 'label
                            chkMeUpDo1, 'CHECK
                            lblTypKurzuInfo1, 'label
                             txtKoeZloSaKa1, 'textbox
                             lblVyhrEur1, 'label
                             txtVyhrEur1, 'textbox
                             txtVyhraDet1, 'textbox
                             txtVsazVto1, 'textbox zobrazeni VTO vsazeno - docasne
                             lblKod_MeVto1, 'label
                             txtVyhT_Vto1, 'tetbox vyhra o VTO tip
                             txtVyhO_Vto1, 'tetbox vyhra o VTO tip
                             lblVyhraVtoT1, 'label
                             lblVyhraVtoO1) 'label
                    Case 2
                        Call SubZobAktStaGroupBox(grbSazka2,
                           index,
                           GrBo_BOOL, ' GRBO_BOOL jednoho tipu - bud vsechny viditelne nebo vsechny neviditelne
                            lblSAKAtypKur2,
                            txtHodKur2, 'text
                            lblKurzPom2, 'label
                            txtVsazMe2, 'text
                            lblVsazMe2, 'label
                            lblVsazEur2, 'label
                            lblCastka_Kod_Me2, 'label
                            chkMeUpDo2, 'CHECK
                            lblTypKurzuInfo2, 'label
                             txtKoeZloSaKa2, 'textbox
                             lblVyhrEur2, 'label
                             txtVyhrEur2, 'textbox
                             txtVyhraDet2, 'textbox
                             txtVsazVto2, 'textbox zobrazeni VTO vsazeno - docasne
                             lblKod_MeVto2, 'label
                             txtVyhT_Vto2, 'tetbox vyhra o VTO tip
                             txtVyhO_Vto2, 'tetbox vyhra o VTO tip
                             lblVyhraVtoT2, 'label
                             lblVyhraVtoO2) 'label
                    Case 3
                        Call SubZobAktStaGroupBox(grbSazka3,
                           index,
                           GrBo_BOOL, ' GRBO_BOOL jednoho tipu - bud vsechny viditelne nebo vsechny neviditelne
                            lblSAKAtypKur3,
                            txtHodKur3, 'text
                            lblKurzPom3, 'label
                            txtVsazMe3, 'text
                            lblVsazMe3, 'label
                            lblVsazEur3, 'label
                            lblCastka_Kod_Me3, 'label
                            chkMeUpDo3, 'CHECK
                            lblTypKurzuInfo3, 'label
                             txtKoeZloSaKa3, 'textbox
                             lblVyhrEur3, 'label
                             txtVyhrEur3, 'textbox
                             txtVyhraDet3, 'textbox
                             txtVsazVto3, 'textbox zobrazeni VTO vsazeno - docasne
                             lblKod_MeVto3, 'label
                             txtVyhT_Vto3, 'tetbox vyhra o VTO tip
                             txtVyhO_Vto3, 'tetbox vyhra o VTO tip
                             lblVyhraVtoT3, 'label
                             lblVyhraVtoO3) 'label
                End Select

            Next

            ' The second recompute runs after every group box has been refreshed, so the totals
            ' below come from that later state.
            Call SubVypocetCelkVyhraVsaz()

            ' Both totals add the combined figures to the VTO figures.
            txtCelkVsazEurCom.Text =
                Format(reCelkVsazEurCom + reCelkVsazEurVTO, "####0.00")

            ' The stored coefficient is a fraction that is shown as a percentage; for example,
            ' 0.9756 becomes "97.56".
            txtCelkKoefZlodCom.Text =
                Format(100.0F * reCelkKoefZlodCom, "##0.00")

            txtCelkVyhraEurCom.Text =
                Format(reCelkVyhraEurCom + reCelkVyhraEurVTO, "####0.00")

        End With

        ' The trailing space pads the caption that was built in the loop.
        grbCelkem.Text = VYSLEDKY_BOX & " "

    End Sub

    ''' <summary>
    ''' Fills the controls of one bet from column inIND_03 of wcTabTip: odds, stakes in the bet
    ''' currency and in EUR, the ratio, winnings and VTO results. Extra fields are shown only for
    ''' exchange channels or when the channel label marks a "-&gt;B" or LAY bet.
    ''' </summary>
    Private Sub SubZobAktStaGroupBox(
                         grb_SAZKA As GroupBox,
                         inIND_03 As Integer,
                         boVISIB As Boolean,
                         lblSAKA_TypKur_HOD As Label,
                         txtHOD_KUR As TextBox,
                         lblKURZ_POM As Label,
                         txtVSAZ_ME As TextBox,
                         lblVSAZ_ME As Label,
                         lblVSAZ_EUR As Label,
                         lblCASTKA_KOD_ME As Label,
                         chkME_UpDo As CheckBox,
                         lblTypKurzu_INFO As Label,
                         txtKoeZlo_SAKA As TextBox,
                         lblVYHR_EUR As Label,
                         txtVYHR_EUR As TextBox,
                         txtVYHRA_DET As TextBox,
                         txtVSAZ_VTO As TextBox,
                         lblKod_MeVTO As Label,
                         txtVyhT_VTO As TextBox,
                         txtVyhO_VTO As TextBox,
                         lblVYHRA_VtoT As Label,
                         lblVYHRA_VtoO As Label)

        Dim enDosHodKur As enDosadHodKurTyp
        Dim typKurzu As ENtk
        Dim typKurzuShow As ENtk
        Dim sh_BookInt As Integer
        Dim reVSAZ_Stra_Neumi As Single
        Dim reKoefZlod As Single
        Dim reKurzZesk As Single
        Dim TextDet As String = ""
        Dim boJeToB As Boolean
        Dim boJeLay As Boolean
        Dim shErrVTO_Num As enErrVTO
        Dim sh_ShTypKurNum As Integer
        Dim s_ShTypFormat As String

        With wcTabTip
            sh_BookInt = CInt(.Cells(0, inIND_03))

            ' Visibility is set even when boVISIB is False, and in that case the rest of the
            ' method is skipped.
            grb_SAZKA.Visible = boVISIB
            txtHOD_KUR.Visible = boVISIB
            txtVSAZ_ME.Visible = boVISIB
            lblCASTKA_KOD_ME.Visible = boVISIB
            chkME_UpDo.Visible = boVISIB
            txtVSAZ_VTO.Visible = boVISIB
            lblTypKurzu_INFO.Visible = boVISIB
            lblSAKA_TypKur_HOD.Visible = boVISIB

            If boVISIB Then
                ' Blue marks a column flagged in arJeTo1_Book03.
                grb_SAZKA.ForeColor = IIf(arJeTo1_Book03(inIND_03), Color.Blue, Color.Black)
                grb_SAZKA.Text = " " & FceTextJA("Sázka") & " """ & FceSazkaToChar(inIND_03) & """ "

                ' The odds type is added to the caption only when column 9 parses. "&" is doubled
                ' because WinForms would otherwise read it as a mnemonic prefix.
                If FceShortTryParseOK(.Cells(9, inIND_03), typKurzu, 0) Then
                    typKurzuShow = FcePreferredSHOW(typKurzu)
                    grb_SAZKA.Text = grb_SAZKA.Text & " - " & Replace(FceTypKurText(typKurzuShow), "&", "&&") & " "

                End If

                lblCASTKA_KOD_ME.Text = FceTextJA("Částka") & "[" & FceStr1charToUp(.Cells(3, inIND_03)) & "]"

                enDosHodKur = FceDosHodKur(.Cells(2, inIND_03))

                ' The text box always shows the odds from column 11. Exchange channels also show
                ' the column 10 value, in fuchsia.
                reKurzZesk = CSng(.Cells(11, inIND_03))
                txtHOD_KUR.Text = FceNumToStr4N(reKurzZesk)

                If Not FceSaKaIsExchan(sh_BookInt) Then
                    lblKURZ_POM.ForeColor = Color.Black
                    lblKURZ_POM.Text = ""
                Else
                    lblKURZ_POM.ForeColor = Color.Fuchsia
                    reKurzZesk = CSng(.Cells(10, inIND_03))
                    lblKURZ_POM.Text = FceTextJA("čis") & " " & FceNumToStr4N(reKurzZesk)

                End If

                ' Both tests look at the label text without regard to case. LAY counts only when
                ' it starts after position 6, so an early "LAY" in the text does not set the flag.
                boJeToB = InStr(1, lblSAKA_TypKur_HOD.Text, "->B", CompareMethod.Text) > 0
                boJeLay = InStr(1, lblSAKA_TypKur_HOD.Text, "LAY", CompareMethod.Text) > 6

                lblTypKurzu_INFO.ForeColor = Color.Black
                lblTypKurzu_INFO.Text = ""

                If boJeToB Or boJeLay Then
                    sh_ShTypKurNum = CInt(.Cells(9, inIND_03))

                    ' The extra info appears only for an odds type number above 0 in column 9.
                    If sh_ShTypKurNum > 0 Then
                        lblTypKurzu_INFO.ForeColor = Color.Fuchsia
                        reKurzZesk = CSng(.Cells(11, inIND_03))
                        ' Odds o become o / (o − 1); for example, 3.0 gives 1.5, shown next to the
                        ' short channel name.
                        reKurzZesk /= reKurzZesk - 1
                        TextDet = FceTypKurText(FcePreferredSHOW(sh_ShTypKurNum))
                        TextDet = FceSazKanNazZkr5(sh_BookInt) & " " & TextDet & " (" & FceNumToStr3N(reKurzZesk) & ")"
                        lblTypKurzu_INFO.Text = TextDet

                    End If
                End If

                reVSAZ_Stra_Neumi = CSng(.Cells(5, inIND_03))
                txtVSAZ_ME.Text = Format(reVSAZ_Stra_Neumi, "###0.00")

                lblVSAZ_ME.ForeColor = Color.Black
                lblVSAZ_EUR.ForeColor = Color.Black

                If boJeToB Or boJeLay Then
                    lblVSAZ_ME.ForeColor = Color.Fuchsia
                    lblVSAZ_EUR.ForeColor = Color.Fuchsia
                    reKurzZesk = CSng(.Cells(11, inIND_03))
                    reVSAZ_Stra_Neumi = CSng(.Cells(5, inIND_03))
                    ' For "->B" or LAY bets the stake is multiplied by (odds − 1); for example, 20
                    ' at odds 3.0 gives 40.00, and both labels turn fuchsia.
                    reVSAZ_Stra_Neumi *= reKurzZesk - 1
                    lblVSAZ_ME.Text = Format(reVSAZ_Stra_Neumi, "###0.00")

                    ' For a EUR bet the converted figure already carries " Eur" and the second
                    ' label is cleared. For other currencies the second label shows the EUR stake
                    ' from the array.
                    If UCase(.Cells(3, inIND_03)) = "EUR" Then
                        lblVSAZ_ME.Text = lblVSAZ_ME.Text & " Eur"
                        lblVSAZ_EUR.Text = ""
                    Else
                        reVSAZ_Stra_Neumi = arTabTipVsazEurSkut(inIND_03)
                        lblVSAZ_EUR.Text = Format(reVSAZ_Stra_Neumi, "###0.00") & " Eur"

                    End If
                ElseIf UCase(.Cells(3, inIND_03)) = "EUR" Then
                    lblVSAZ_ME.Text = ""
                    lblVSAZ_EUR.Text = ""
                Else
                    reVSAZ_Stra_Neumi = arTabTipVsazEurSkut(inIND_03)
                    lblVSAZ_ME.Text = Format(reVSAZ_Stra_Neumi, "###0.00") & " Eur"
                    lblVSAZ_EUR.Text = ""

                End If

                ' Column 7 holds a ratio, so 1.04 is displayed as "104.00".
                reKoefZlod = 100.0# * CDbl(.Cells(7, inIND_03))
                txtKoeZlo_SAKA.Text = Format(reKoefZlod, "#0.00")

                ' TextDet is overwritten with the winnings detail text, and the numeric winnings
                ' reuse the same Single variable.
                reVSAZ_Stra_Neumi = FceVyhraProTip(inIND_03, TextDet, reSkutVsazEurX)
                txtVYHRA_DET.Text = TextDet
                txtVYHR_EUR.Text = Format(reVSAZ_Stra_Neumi, "###0.00")

                ' While this flag is False, SubZobAktSta returns at once; it is set back to True
                ' after the VTO fields are written.
                boFormNaplnen = False

                s_ShTypFormat = "####0.00"
                ' One decimal is used instead of two when the VTO currency in column 15 is not
                ' found in "EUR|USD|GBP" and the rate in arKurzEURtoCUR(3) is above 10.
                If (InStr("EUR|USD|GBP", UCase(.Cells(15, inIND_03))) = 0) And (arKurzEURtoCUR(3) > 10.0#) Then
                    s_ShTypFormat = "#####0.0"

                End If

                reVSAZ_Stra_Neumi = CSng(.Cells(12, inIND_03))
                txtVSAZ_VTO.Text = Format(reVSAZ_Stra_Neumi, s_ShTypFormat)
                txtVyhT_VTO.Text = .Cells(13, inIND_03)
                txtVyhO_VTO.Text = .Cells(14, inIND_03)
                lblVsazenoVto0.Text = FceTextJA("Vsazeno")
                lblKod_MeVTO.Text = "[" & FceStr1charToUp(.Cells(15, inIND_03)) & "]"

                boFormNaplnen = True

                ' Each VTO part is processed first. Only if there is no error is its result shown
                ' in black; otherwise the error text appears in dark red.
                Call SubZpracujVyhT_VTO(inIND_03, shErrVTO_Num)
                If shErrVTO_Num = enErrVTO.enErrVTOnone Then
                    lblVYHRA_VtoT.Text = FceZobrVyhraVTO_T(inIND_03)
                    lblVYHRA_VtoT.ForeColor = Color.Black
                Else
                    lblVYHRA_VtoT.Text = FceTextErrVTO(shErrVTO_Num)
                    lblVYHRA_VtoT.ForeColor = Color.DarkRed

                End If

                Call SubZpracujVyhO_VTO(inIND_03, shErrVTO_Num)
                If shErrVTO_Num = enErrVTO.enErrVTOnone Then
                    lblVYHRA_VtoO.Text = FceZobrVyhraVTO_O(inIND_03)
                    lblVYHRA_VtoO.ForeColor = Color.Black
                Else
                    lblVYHRA_VtoO.Text = FceTextErrVTO(shErrVTO_Num)
                    lblVYHRA_VtoO.ForeColor = Color.DarkRed

                End If

            End If

        End With
    End Sub

    ''' <summary>
    ''' Formats a combined winnings value. Strings shorter than 6 characters get " EUR" and longer
    ''' ones get "€"; for example, 12.5 becomes "12.5 EUR" and 1234.56 becomes "1234.56€".
    ''' </summary>
    Private Function FceZobrVyhraVTO_T(inIND_03 As Integer) As String

        Dim reCELKvyhraTipAR As String = CStr(reCOMBIpripVyhrT(inIND_03))
        FceZobrVyhraVTO_T = reCELKvyhraTipAR & IIf(reCELKvyhraTipAR.Length < 6, " EUR", "€")

    End Function

    ''' <summary>
    ''' Same length rule as FceZobrVyhraVTO_T, applied to reCOMBIpripVyhrO.
    ''' </summary>
    Private Function FceZobrVyhraVTO_O(inIND_03 As Integer) As String

        Dim reCELKvyhraTipAR As String = CStr(reCOMBIpripVyhrO(inIND_03))
        FceZobrVyhraVTO_O = reCELKvyhraTipAR & IIf(reCELKvyhraTipAR.Length < 6, " EUR", "€")

    End Function

End Class
