Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the odds lists for the four bet slots. Each slot's group box is shown only when the
    ''' slot index is below shTabTipPocRad. A negative inKOMPLET_JenShInd03 refreshes every shown
    ''' slot, and 0–3 refreshes just that one. For each refreshed slot, offer rows are collected in
    ''' a new arWcTabCmbSaKa table, then read back into one "|-|"-separated string that fills the
    ''' slot's combo box. The offer count is written to column 6 of wcTabCmb_SaKaPAR.
    ''' </summary>
    Private Sub SubRefreshFrmSureBets(ByVal inKOMPLET_JenShInd03 As Integer _
        , ByVal wcTabCmb_SaKaPAR As wc_PoleSR)

        'aktualizuje formulář SureBets

        Dim inI_Sha As Short
        Dim shIRadTS As Short
        Dim arTypKur_ENLN_shaORG() As ENtk
        Dim enTypKurHod As ENtk
        Dim enTypKur_DOTAZ_BaseOrg As ENtk
        Dim enTypKur_DOTAZ_ShowOrg As ENtk
        Dim stTKshow As String


        ' All slot data below is read from wcTabTip using the slot index as the second argument.
        ' Row 9 is read for all four slots, so one slot's list depends on the other slots' types.
        With wcTabTip
            For inI_Sha = 0 To 3
                ' Starts False for each slot, so at most one -997 marker row is added per slot
                ' (see the bookmaker block below).
                Dim boZmenaTypKurShowBASE As Boolean = False

                ' Sets group box visibility before the refresh, e.g. with shTabTipPocRad = 2 only
                ' grbSazka0 and grbSazka1 are shown.
                Select Case inI_Sha
                    Case 0
                        SubVisibGroupBoxu(grbSazka0, shTabTipPocRad >= 1)
                    Case 1
                        SubVisibGroupBoxu(grbSazka1, shTabTipPocRad >= 2)
                    Case 2
                        SubVisibGroupBoxu(grbSazka2, shTabTipPocRad >= 3)
                    Case 3
                        SubVisibGroupBoxu(grbSazka3, shTabTipPocRad >= 4)
                End Select

                ' A fresh array for each slot, so types found for an earlier slot never carry
                ' over.
                ReDim arTypKur_ENLN_shaORG(0 To 3)

                ' Slots at or past the used count are skipped but still get their visibility set
                ' after this block.
                If inI_Sha <= shTabTipPocRad - 1 Then

                    If (inKOMPLET_JenShInd03 < 0 OrElse inI_Sha = inKOMPLET_JenShInd03) Then

                        ' Clears the offer counter and the caller's count cell before any rows are
                        ' added; the counter decides sorting and indentation further down.
                        arPocKurzuToCmb(inI_Sha) = 0
                        wcTabCmb_SaKaPAR(6, inI_Sha) = 0

                        shAktVetaKurzNul = shAktVetaPoc998
                        stRetIndSaKa_enTKshow_IndRad = "|"
                        ' A new table replaces the slot's old one, so rows from the previous
                        ' refresh are dropped rather than merged.
                        arWcTabCmbSaKa(inI_Sha) = New wc_PoleSR()
                        arWcTabCmbSaKa(inI_Sha).InitSR(6, 5, 5)

                        ' The base type for the slot's request comes from its text columns 1 and
                        ' 2; it is passed to every bookmaker and exchange lookup below.
                        enTypKur_DOTAZ_BaseOrg = FceTypKurBase(FceTypKurFrom_TKtexBacLay3(.T(1, inI_Sha), .T(2, inI_Sha)))

                        ' Collects the show type of every slot, since SubKombTypSaz needs all
                        ' four. A show type below 3 is stored as -1, as is a slot past the last
                        ' row, whose empty column 9 counts as 0.
                        For shIRadTS = 0 To 3
                            arTypKur_ENLN_shaORG(shIRadTS) = FceTypKurShow(CType(Val(.T(9, shIRadTS)), ENtk))
                            If (arTypKur_ENLN_shaORG(shIRadTS) < 3) Then
                                arTypKur_ENLN_shaORG(shIRadTS) = CType(-1, ENtk)
                            End If
                            ' For the slot being refreshed, a value below 3 (now -1) only stops in
                            ' the debugger when boVyvojProstr is set. Otherwise the show type is
                            ' kept in arTypKurZakl.
                            If (shIRadTS = inI_Sha) Then
                                If (arTypKur_ENLN_shaORG(shIRadTS) < 3) Then
                                    If boVyvojProstr Then System.Diagnostics.Debugger.Break()
                                Else
                                    arTypKurZakl(inI_Sha) = arTypKur_ENLN_shaORG(shIRadTS)
                                End If
                            End If
                        Next shIRadTS

                        ' Builds the pipe-delimited type list. For example, show type 5 gives
                        ' "|5|". If the preferred show type differs, say 7, it is put in front:
                        ' "|7|5|".
                        stTKshow = "|" & arTypKur_ENLN_shaORG(inI_Sha) & "|"
                        If (FcePreferredSHOW(arTypKur_ENLN_shaORG(inI_Sha)) <> arTypKur_ENLN_shaORG(inI_Sha)) Then
                            stTKshow = "|" & FcePreferredSHOW(arTypKur_ENLN_shaORG(inI_Sha)) & stTKshow
                        End If

                        ' Combines the four slots' types with the list in stTKshow before the
                        ' slot's rows are built.
                        Call SubKombTypSaz(enSubKombTypSaz_Rezim.enSKTS_BEZzapisuJenKomb _
                                    , -1, False, True, True, True _
                                    , enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL _
                                    , inI_Sha _
                                    , arTypKur_ENLN_shaORG(0) _
                                    , arTypKur_ENLN_shaORG(1) _
                                    , arTypKur_ENLN_shaORG(2) _
                                    , arTypKur_ENLN_shaORG(3) _
                                    , stTKshow)

                        Dim inI As Short
                        Dim inPoz As Short
                        Const CONpocOpak As Short = 0
                        Dim stTypKur As String
                        Dim boNEmuzeAktBOOKmakeBase As Boolean
                        Dim inBookPriDvouKurzech As Short
                        Dim stZaklOdkaz As String
                        Dim stTLACtip_sAUT As String
                        Dim shTypKurHod As Short

                        Dim boTKbaseNaKURZ As Boolean


                        ' inI is the 1-based start position of the next token in stTypKur;
                        ' CONpocOpak is 0, so parsing starts at 1.
                        inI = CONpocOpak + 1

                        ' Expands the list with the types matching the show types. Negative
                        ' entries are moved to the end, and the first character is dropped so the
                        ' string starts with a token.
                        stTypKur = FceDoplnTypyKurOdpovidajiciShow _
                                ( _
                                    stTKshow _
                                    , enTypKur_DOTAZ_BaseOrg _
                                )

                        stTypKur = FceSortZaporneNaKonec(stTypKur)

                        stTypKur = Mid(stTypKur, 2)

                        ' Walks the tokens one at a time. For example, "5|-3|" yields 5 (inI=1,
                        ' inPoz=2), then -3 (inI=3, inPoz=5). Next inI becomes 6, which is at
                        ' least Len 5, so the loop ends.
                        Do
                            ' InStr returns 0 when no further "|" remains, which ends the loop
                            ' even if text is left without a closing pipe.
                            inPoz = CShort(InStr(inI, stTypKur, "|"))
                            If (inPoz <= 0) Then Exit Do
                            boNEmuzeAktBOOKmakeBase = False

                            shTypKurHod = CShort(Mid(stTypKur, inI, inPoz - inI))

                            ' A negative token keeps its type, made positive, for the bookmaker
                            ' and exchange items. It also blocks the bookmaker base-type rows
                            ' added further down for this token.
                            If (shTypKurHod < 0) Then
                                shTypKurHod = -shTypKurHod
                                boNEmuzeAktBOOKmakeBase = True
                            End If

                            ' Column 0 gives the slot's bookmaker index. It is accepted if it lies
                            ' in inIndBookmaMin..inIndBookmaMax, or if its negation lies in
                            ' inIndNnBookMin..inIndNnBookMax.
                            inBookPriDvouKurzech = CType(.T(0, inI_Sha), Short)

                            boTKbaseNaKURZ = FceSaKaIsExchan(inBookPriDvouKurzech)

                            stZaklOdkaz = .T(2, inI_Sha)


                            ' When neither range holds, inBookDef is used, unless the slot's last
                            ' bookmaker in arPoslBook passes the same range test.
                            If ((inBookPriDvouKurzech < inIndBookmaMin Or inBookPriDvouKurzech > inIndBookmaMax) _
                                        And (-inBookPriDvouKurzech < inIndNnBookMin Or -inBookPriDvouKurzech > inIndNnBookMax)) _
                                    Then
                                inBookPriDvouKurzech = inBookDef
                                If arPoslBook(inI_Sha) >= inIndBookmaMin And arPoslBook(inI_Sha) <= inIndBookmaMax Or -arPoslBook(inI_Sha) >= inIndNnBookMin And -arPoslBook(inI_Sha) <= inIndNnBookMax Then
                                    inBookPriDvouKurzech = arPoslBook(inI_Sha)
                                End If
                            End If

                            ' Adds an item only when the magnitude of the index is below 990.
                            If Math.Abs(inBookPriDvouKurzech) < 990 Then
                                Call SubCmdAddItemsBetOpt( _
                                    inI_Sha, inBookPriDvouKurzech, shTypKurHod)
                            End If

                            ' Column 0 is read again and checked against the exchange ranges:
                            ' 0..inIndExchanMax, or a negation inside
                            ' inIndNnExchMin..inIndNnExchMax. A value failing both falls back to
                            ' inExchDef or arPoslExch.
                            inBookPriDvouKurzech = CType(wcTabTip(0, inI_Sha), Short)

                            If ((inBookPriDvouKurzech < 0 Or inBookPriDvouKurzech > inIndExchanMax) _
                                    And (-inBookPriDvouKurzech < inIndNnExchMin Or -inBookPriDvouKurzech > inIndNnExchMax)) _
                                    Then
                                inBookPriDvouKurzech = inExchDef
                                If arPoslExch(inI_Sha) >= 0 And arPoslExch(inI_Sha) <= inIndExchanMax Or -arPoslExch(inI_Sha) >= inIndNnExchMin And -arPoslExch(inI_Sha) <= inIndNnExchMax Then
                                    inBookPriDvouKurzech = arPoslExch(inI_Sha)
                                End If
                            End If

                            If Math.Abs(inBookPriDvouKurzech) < 990 Then
                                Call SubCmdAddItemsBetOpt( _
                                    inI_Sha, inBookPriDvouKurzech, shTypKurHod)
                            End If


                            ' Adds a separator row after every token except the last. The first
                            ' token is followed by -998 and later tokens by -999; these show as
                            ' rows of "=" or "-" in the list.
                            If (inPoz < Len(stTypKur)) Then
                                If (inI = CONpocOpak + 1) Then
                                    Call SubCmdAddItemsBetOpt( _
                                        inI_Sha, -998, 0)

                                Else
                                    Call SubCmdAddItemsBetOpt( _
                                        inI_Sha, -999, 0)
                                End If
                            End If

                            ' Bookmaker rows for the token's type are added only when
                            ' boUSEarKurBookmaSURE is set and the token was not negative.
                            If (boUSEarKurBookmaSURE And Not boNEmuzeAktBOOKmakeBase) Then
                                Dim inREGRESS_cnt As Int64
                                ' The row count taken before the call shows whether
                                ' SubCmdAddItemsBookExch added anything.
                                inREGRESS_cnt = arWcTabCmbSaKa(inI_Sha).CountSR()

                                Call SubCmdAddItemsBookExch( _
                                                inI_Sha _
                                                , CType(shTypKurHod, ENtk) _
                                                , enTypKur_DOTAZ_BaseOrg)

                                ' The first time such a call adds rows in this slot, a -997 marker
                                ' row follows them and the flag is set. Later additions get no
                                ' marker.
                                If Not boZmenaTypKurShowBASE _
                                            AndAlso arWcTabCmbSaKa(inI_Sha).CountSR > inREGRESS_cnt _
                                        Then

                                    Call SubCmdAddItemsBetOpt( _
                                        inI_Sha _
                                        , -997 _
                                        , 0)

                                    boZmenaTypKurShowBASE = True


                                End If
                            End If

                            ' Skips past the "|" just found.
                            inI = inPoz + 1

                            ' Stops once the next start reaches the end of the string, so a final
                            ' pipe with nothing after it ends the loop.
                            If (inI >= Len(stTypKur)) Then Exit Do

                        Loop


                        Dim stTLACtipBAS As String = ""
                        Dim stTLACtip_noBK As String = ""
                        Dim inINFO_cnt As Int64

                        Dim stINFO_retezec As String

                        ' Sorting runs only when offers were counted and there are at least two
                        ' rows. A single row or an empty table stays as it is.
                        If arPocKurzuToCmb(inI_Sha) > 0 Then
                            With arWcTabCmbSaKa(inI_Sha)
                                If (.CountSR > 1) Then
                                    Call .SortVicSlSR(-4, 256)
                                End If
                            End With
                        Else
                            stTLACtipBAS = ""
                            stTLACtip_noBK = ""
                            stTLACtip_sAUT = ""
                            stINFO_retezec = ""
                        End If


                        ' Converts the table rows into the combo text, with markers turned into
                        ' separator lines.
                        With arWcTabCmbSaKa(inI_Sha)
                            Dim inJ_SaKa As Int64

                            stINFO_retezec = ""
                            inINFO_cnt = arWcTabCmbSaKa(inI_Sha).CountSR()

                            If inINFO_cnt > 0 Then
                                ' Walks the rows from last to first and puts each piece in front
                                ' of the text built so far, so the result keeps table order. Going
                                ' backwards also lets RemoveSR drop row j without shifting rows
                                ' not yet read.
                                For inJ_SaKa = inINFO_cnt - 1 To 0 Step -1

                                    Dim inCISLO As Short

                                    ' Column 0 holds either a bookmaker or exchange number, or one
                                    ' of the markers -997, -998 or -999. Column 2 holds the row's
                                    ' reference text.
                                    inCISLO = CShort(arWcTabCmbSaKa(inI_Sha)(0, inJ_SaKa))
                                    stZaklOdkaz = arWcTabCmbSaKa(inI_Sha)(2, inJ_SaKa)

                                    stTLACtipBAS = arWcTabCmbSaKa(inI_Sha)(3, inJ_SaKa)

                                    ' Markers become fixed lines: 16 "+" for -997, 16 "=" for -998
                                    ' and 28 "-" for -999. Each is followed by "|-|" like any
                                    ' other item.
                                    If inCISLO = -997 Then
                                        stINFO_retezec = FceString(16, "+"c) & "|-|" & stINFO_retezec
                                    ElseIf inCISLO = -998 Then
                                        stINFO_retezec = FceString(16, "="c) & "|-|" & stINFO_retezec
                                    ElseIf inCISLO = -999 Then
                                        stINFO_retezec = FceString(28, "-"c) & "|-|" & stINFO_retezec
                                    Else
                                        Dim inNum As Short

                                        Dim retezec As String
                                        retezec = arWcTabCmbSaKa(inI_Sha)(3, inJ_SaKa)
                                        Dim boZMENcislo As Boolean

                                        ' Column 3 holds the row's type number as text, parsed
                                        ' into inNum.
                                        FceShortTryParseOK(retezec, inNum, CONpocOpak)

                                        stTLACtipBAS = arWcTabCmbSaKa(inI_Sha)(4, inJ_SaKa)

                                        ' Column 4 decides the layout. A value with "." or ","
                                        ' (e.g. "1.85") is a price and goes to the price branch. A
                                        ' value without them (e.g. "12") only shows name and type
                                        ' text.
                                        If (InStr(stTLACtipBAS, ".") <> 0 _
                                                        OrElse InStr(stTLACtipBAS, ",") <> 0) Then
                                            boZMENcislo = False
                                        Else
                                            boZMENcislo = True
                                        End If

                                        If boZMENcislo Then
                                            Dim stZaklShodSazka As String

                                            ' Type text, followed by a space and the reference
                                            ' text only when that text is not empty.
                                            stZaklShodSazka = FceTypKurText(CType(inNum, ENtk)) _
                                                        & CStr(IIf(stZaklOdkaz = "" _
                                                                , "" _
                                                                , " " & stZaklOdkaz))

                                            ' Items are indented by three spaces whenever the slot
                                            ' counted any offers; with a count of 0 they start
                                            ' flush.
                                            stINFO_retezec = CStr(IIf(arPocKurzuToCmb(inI_Sha) = CONpocOpak _
                                                            , "" _
                                                            , "   ")) _
                                                & FceSazKanNazZkr5(inCISLO) _
                                                & " " & stZaklShodSazka _
                                                & "|-|" & stINFO_retezec

                                        Else
                                            Dim stTKnumDALSIvPRAV As String = ""
                                            Dim stTLACtip_sAUTnew As String

                                            Dim reKURZnabidka As Single
                                            Dim reKURZdalsi As Single
                                            Dim reKURZbase As Single
                                            Dim reKURZinfo As Single
                                            Dim reMaxExchangeDopSTAV As Single
                                            Dim boPresahKrajMezeZaviasana As Boolean
                                            Dim arTypKurRES_shaDOT As ENtk

                                            enTypKurHod = CType(arWcTabCmbSaKa(inI_Sha)(1, inJ_SaKa), ENtk)

                                            FceSingleTryParseOK _
                                                                (arWcTabCmbSaKa(inI_Sha)(4, inJ_SaKa), reKURZnabidka, CONpocOpak)

                                            ' Price text for exchange rows. When the seventh
                                            ' character of the 7-wide text is "0", it becomes a
                                            ' space, so a trailing zero is hidden while the width
                                            ' stays seven.
                                            stTKnumDALSIvPRAV = LPad(arWcTabCmbSaKa(inI_Sha)(4, inJ_SaKa), 7)
                                            If Mid(stTKnumDALSIvPRAV, 7, 1) = "0" Then
                                                stTKnumDALSIvPRAV = Mid(stTKnumDALSIvPRAV, 1, 6) & " "
                                            End If

                                            stTKnumDALSIvPRAV = stTKnumDALSIvPRAV & " " & FceSazKanNazZkr5(inCISLO)

                                            FceSingleTryParseOK _
                                                                (arWcTabCmbSaKa(inI_Sha)(5, inJ_SaKa), reKURZdalsi, CONpocOpak)


                                            ' Bookmaker rows: looks up the best price for the show
                                            ' type first. If that yields no type (result 0 or
                                            ' less), it repeats the lookup with the base type of
                                            ' inNum.
                                            If Not FceSaKaIsExchan(inCISLO) Then

                                                enTypKur_DOTAZ_ShowOrg = FceTypKurShow(CType(inNum, ENtk))

                                                Dim boKTby1kurOK As Boolean
                                                boKTby1kurOK = False

                                                Call SubMaxKurzBookSHOWBASE_ToTypKurKURZ _
                                                                    (True _
                                                                    , inCISLO, True _
                                                                    , enTypKur_DOTAZ_ShowOrg _
                                                                    , arTypKurRES_shaDOT, reKURZinfo _
                                                                    , reKURZbase, boKTby1kurOK)

                                                If arTypKurRES_shaDOT <= 0 Then
                                                    enTypKurHod = FceTypKurBase(CType(inNum, ENtk))
                                                    Call SubMaxKurzBookSHOWBASE_ToTypKurKURZ _
                                                                        (True, inCISLO, False _
                                                                        , enTypKurHod _
                                                                        , arTypKurRES_shaDOT, reKURZinfo _
                                                                        , reKURZbase, boKTby1kurOK)
                                                End If

                                                ' Format gives three decimals, e.g. 1.85 becomes
                                                ' "1.850". The same trailing-zero rule as above then
                                                ' applies to the 7-wide text.
                                                stTLACtip_sAUTnew =
                                                            LPad(Format(reKURZbase, "##0.000"), 7)

                                                If Mid(stTLACtip_sAUTnew, 7, 1) = "0" Then
                                                    stTLACtip_sAUTnew = Mid(stTLACtip_sAUTnew, 1, 6) & " "
                                                End If

                                                ' Text is price, name and resulting type. Only when
                                                ' the reference text is non-empty are it and a
                                                ' non-zero reKURZinfo appended; otherwise reKURZinfo
                                                ' is never shown.
                                                stTLACtip_sAUTnew = stTLACtip_sAUTnew _
                                                    & " " & FceSazKanNazZkr5(inCISLO) _
                                                    & " " & FceTypKurText(arTypKurRES_shaDOT) _
                                                    & CStr(IIf(stZaklOdkaz = "", "" _
                                                        , " " & stZaklOdkaz _
                                                            & CStr(IIf(reKURZinfo = 0, "", " " & FceNumToStr4N(reKURZinfo)))))

                                                ' " ???" marks rows where the lookup set
                                                ' boKTby1kurOK.
                                                If boKTby1kurOK Then
                                                    stTLACtip_sAUTnew = stTLACtip_sAUTnew & " ???"
                                                End If

                                                reMaxExchangeDopSTAV = 0
                                            Else

                                                stTLACtipBAS = arWcTabCmbSaKa(inI_Sha)(5, inJ_SaKa)

                                                ' Exchange rows: show and base types are both
                                                ' derived from inNum together with the row's
                                                ' reference text, not from inNum alone.
                                                enTypKur_DOTAZ_ShowOrg = FceTypKurShow(FceTypKurFrom_TKnumBacLay3 _
                                                                                (CType(inNum, ENtk) _
                                                                                    , stZaklOdkaz))

                                                enTypKurHod = FceTypKurBase(FceTypKurFrom_TKnumBacLay3 _
                                                                                    (CType(inNum, ENtk) _
                                                                                    , stZaklOdkaz))

                                                ' Same two-step lookup as for bookmakers: show type
                                                ' first, then base type when the first result is 0
                                                ' or less.
                                                Call SubMaxKurzExchSHOWBASE_ToTypKurKURZ(True, inCISLO _
                                                                    , True, enTypKur_DOTAZ_ShowOrg, enTypKurHod, stZaklOdkaz _
                                                                    , arTypKurRES_shaDOT, reKURZinfo _
                                                                    , reKURZbase, reMaxExchangeDopSTAV, boPresahKrajMezeZaviasana)

                                                If (arTypKurRES_shaDOT <= 0) Then
                                                    Call SubMaxKurzExchSHOWBASE_ToTypKurKURZ(True, inCISLO _
                                                                , False, enTypKurHod, enTypKurHod _
                                                                , stZaklOdkaz, arTypKurRES_shaDOT, reKURZinfo _
                                                                , reKURZbase, reMaxExchangeDopSTAV, boPresahKrajMezeZaviasana)

                                                End If

                                                ' Drops the row from the table and from the list
                                                ' when the type text contains "?" or reKURZinfo is
                                                ' below the row's own price. For example, price 2.10
                                                ' with reKURZinfo 2.05 is dropped.
                                                If InStr(FceTypKurText(arTypKurRES_shaDOT), "?") > 0 _
                                                                Or reKURZinfo < reKURZnabidka Then

                                                    stTLACtip_sAUTnew = ""
                                                    arWcTabCmbSaKa(inI_Sha).RemoveSR(inJ_SaKa, True)
                                                Else
                                                    ' Kept exchange rows show price, name, type and
                                                    ' reference. reMaxExchangeDopSTAV is added only when
                                                    ' it differs from reKURZbase, and " ???" when
                                                    ' boPresahKrajMezeZaviasana is set.
                                                    stTLACtip_sAUTnew =
                                                            stTKnumDALSIvPRAV _
                                                            & " " & FceTypKurText(arTypKurRES_shaDOT) _
                                                            & " " & stZaklOdkaz _
                                                            & IIf(reMaxExchangeDopSTAV = reKURZbase, "" _
                                                                , " " & FceNumToStr4N(reMaxExchangeDopSTAV)) _
                                                            & IIf(boPresahKrajMezeZaviasana, " ???", "")
                                                End If
                                            End If
                                            ' A dropped row leaves stTLACtip_sAUTnew empty, so
                                            ' neither text nor a "|-|" separator is added for it.
                                            stINFO_retezec = stTLACtip_sAUTnew _
                                                    & IIf(stTLACtip_sAUTnew = "", "", "|-|") & stINFO_retezec
                                        End If

                                    End If

                                Next inJ_SaKa
                            End If

                            ' Publishes this slot's offer count to column 6 of the caller's table.
                            wcTabCmb_SaKaPAR(6, inI_Sha) = CInt(arPocKurzuToCmb(inI_Sha))

                            ' Each slot has its own combo box and label; the built string fills
                            ' the combo, then the label and combo visibility is applied.
                            Select Case inI_Sha

                                Case 0
                                    SubNaplnCmbSAKAtypKurHod(cmbSAKAtypKur0, stINFO_retezec)

                                    Call SubLblCmbSAKAtypKurVisible(0 _
                                           , wcTabCmbSaKaPar _
                                           , lblSAKAtypKur0 _
                                           , cmbSAKAtypKur0 _
                                           )

                                Case 1
                                    Call SubNaplnCmbSAKAtypKurHod(cmbSAKAtypKur1, stINFO_retezec)

                                    Call SubLblCmbSAKAtypKurVisible(1 _
                                           , wcTabCmbSaKaPar _
                                           , lblSAKAtypKur1 _
                                           , cmbSAKAtypKur1 _
                                           )
                                Case 2
                                    Call SubNaplnCmbSAKAtypKurHod(cmbSAKAtypKur2, stINFO_retezec)

                                    Call SubLblCmbSAKAtypKurVisible(2 _
                                           , wcTabCmbSaKaPar _
                                           , lblSAKAtypKur2 _
                                           , cmbSAKAtypKur2 _
                                           )
                                Case 3
                                    Call SubNaplnCmbSAKAtypKurHod(cmbSAKAtypKur3, stINFO_retezec)

                                    Call SubLblCmbSAKAtypKurVisible(3 _
                                           , wcTabCmbSaKaPar _
                                           , lblSAKAtypKur3 _
                                           , cmbSAKAtypKur3 _
                                           )
                            End Select

                        End With


                        ' Column 12 of the slot is parsed into reCOMBIpripVsazV for this slot.
                        FceSingleTryParseOK _
                                                    (.T(12, inI_Sha), reCOMBIpripVsazV(inI_Sha), 0)


                    End If

                End If

                'formgrp2

                Select Case inI_Sha
                    ' Visibility is applied again after the refresh, setting the group box and
                    ' every direct child control to the same state.
                    Case 0
                        SubVisibGroupBoxu(grbSazka0, shTabTipPocRad >= 1)
                    Case 1
                        SubVisibGroupBoxu(grbSazka1, shTabTipPocRad >= 2)
                    Case 2
                        SubVisibGroupBoxu(grbSazka2, shTabTipPocRad >= 3)
                    Case 3
                        SubVisibGroupBoxu(grbSazka3, shTabTipPocRad >= 4)
                End Select

            Next inI_Sha
        End With


    End Sub

    ''' <summary>
    ''' Splits stNAPLN_CMB on "|-|" and adds each trimmed piece as an item. For example, "A|-|B|-|"
    ''' gives "A" and "B". Text after the last separator is never added. The old items are cleared
    ''' first, and no item is left selected.
    ''' </summary>
    Private Sub SubNaplnCmbSAKAtypKurHod(ByRef cmbSAKA_TypKur As System.Windows.Forms.ComboBox, ByVal stNAPLN_CMB As String)

        Dim inI_frmG2 As Integer
        Dim inPozSTART As Integer
        Dim stTKcmbHOD As String

        With cmbSAKA_TypKur
            .Items.Clear()

            Do

                ' InStr gives the 1-based start of the separator, so the piece is the text before
                ' it and the rest begins three characters later.
                inI_frmG2 = CInt(InStr(stNAPLN_CMB, "|-|"))
                If inI_frmG2 <= 0 Then Exit Do

                stTKcmbHOD = Trim(Mid(stNAPLN_CMB, 1, inI_frmG2 - 1))

                stNAPLN_CMB = Mid(stNAPLN_CMB, inI_frmG2 + 3)


                .Items.Add(stTKcmbHOD)
            Loop

            .SelectedIndex = -1
        End With


    End Sub

    ''' <summary>
    ''' Shows or hides the group box and each control directly inside it. The loop covers only
    ''' direct children, not controls nested deeper.
    ''' </summary>
    Private Sub SubVisibGroupBoxu(ByVal GROUP_BOX As System.Windows.Forms.GroupBox _
            , ByVal boVISIB As Boolean)

        'utilita pro aktualizaci obrazovky
        Dim ct1ctl_Frm As System.Windows.Forms.Control

        With GROUP_BOX
            .Visible = boVISIB
            For Each ct1ctl_Frm In .Controls
                ct1ctl_Frm.Visible = boVISIB
            Next
        End With

    End Sub

    ''' <summary>
    ''' Ignored until boFormNaplnen is set, so filling the form does not count as a user edit.
    ''' </summary>
    Private Sub txtMatchStartDatDD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles txtMatchStartDatDD.TextChanged
        'prevzato z TEST.sln

        If Not boFormNaplnen Then Exit Sub

        boZmenaFrm = True
        Call SubAktuZobrTlac()

        Dim stTXTPOM As String = ""

        ' When FceTextBox_NumCharOK rejects the text, the box is set back to the text it returns
        ' in stTXTPOM.
        If Not FceTextBox_NumCharOK(sender, stTitleSureBets, stTXTPOM) Then
            DirectCast(sender, System.Windows.Forms.TextBox).Text = stTXTPOM
        End If


    End Sub

    ''' <summary>
    ''' Cancels leaving the day box when it is empty or the day falls outside 1 to the month's
    ''' limit. For example, day 30 with month index 1 is rejected.
    ''' </summary>
    Private Sub txtMatchStartDatDD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles txtMatchStartDatDD.Validating
        'prevzato z TEST.sln

        Dim boPoradiOK As Boolean = False
        Dim inDoDne As Integer
        Dim boKONTROLAtextBox As Boolean

        With DirectCast(sender, System.Windows.Forms.TextBox)

            Dim stTXTPOM As String

            stTXTPOM = .Text

            If stTXTPOM <> "" Then

                ' Month index is month minus 1. Index 1 allows 29 days, indexes 3, 5, 8 and 10
                ' allow 30, and everything else, including no selection (-1), allows 31. The year
                ' is not taken into account.
                Select Case cmbMatchStartDatMes.SelectedIndex
                    Case 1 'u
                        inDoDne = 29
                    Case 3, 5, 8, 10 'u
                        inDoDne = 30
                    Case Else
                        inDoDne = 31
                End Select

                Dim inPOM As Integer

                boKONTROLAtextBox = FceIntegerTryParseOK(stTXTPOM, inPOM, 0)

                If inPOM > 0 And inPOM <= inDoDne Then
                    boPoradiOK = True
                End If

            End If
        End With

        If Not boPoradiOK Then
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)

            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Checks the day box against the month chosen in sender using the same limits as the day
    ''' validator. A day of 0 or above the limit fails. The Boolean result is returned as Object,
    ''' and callers use it directly in If Not.
    ''' </summary>
    Private Function FceCmbMesOK(ByVal sender As Object) As Object

        'prevzato z TEST.sln

        Dim boPoradiOK As Boolean = True
        Dim inDoDne As Integer
        Dim inPOM As Integer

        FceIntegerTryParseOK(txtMatchStartDatDD.Text, inPOM, 0)

        Select Case DirectCast(sender, System.Windows.Forms.ComboBox).SelectedIndex
            Case 1 'u
                inDoDne = 29
            Case 3, 5, 8, 10 'u
                inDoDne = 30
            Case Else
                inDoDne = 31
        End Select

        If inPOM = 0 Or inPOM > inDoDne Then
            'CHYBA
            boPoradiOK = False
        End If

        Return boPoradiOK
    End Function

    ''' <summary>
    ''' Ignored until boFormNaplnen is set. After a month is picked, a day that no longer fits
    ''' triggers a message and moves focus to the day box, but the month choice stays.
    ''' </summary>
    Private Sub cmbMatchStartDatMes_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles cmbMatchStartDatMes.DropDownClosed
        'prevzato z TEST.sln

        If Not boFormNaplnen Then Exit Sub
        boZmenaFrm = True
        Call SubAktuZobrTlac()

        ' Both this handler and the Validating handler below run the same check and do not cancel;
        ' they only send the user to the day box.
        If Not FceCmbMesOK(sender) Then
            'CHYBA
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            txtMatchStartDatDD.Focus()
        End If


    End Sub

    Private Sub cmbMatchStartDatMes_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles cmbMatchStartDatMes.Validating
        'prevzato z TEST.sln

        If Not FceCmbMesOK(sender) Then
            'CHYBA
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            txtMatchStartDatDD.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Marks the form as changed once it is filled. The year range itself is checked on Validating.
    ''' </summary>
    Private Sub txtMatchStartDatYYYY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles txtMatchStartDatYYYY.TextChanged
        'prevzato z TEST.sln

        If Not boFormNaplnen Then Exit Sub
        boZmenaFrm = True
        Call SubAktuZobrTlac()
    End Sub

    ''' <summary>
    ''' Accepts only years 1000–2099. On failure it keeps focus and replaces the text with the
    ''' message text returned by the helper.
    ''' </summary>
    Private Sub txtMatchStartDatYYYY_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles txtMatchStartDatYYYY.Validating
        'prevzato z TEST.sln
        Dim inCas As Integer
        Dim stMSG As String = ""
        Dim boOK As Boolean

        boOK = FceTextBox_NumCharIntOdDoOK(sender, stTitleSureBets, 1000, 2099, inCas, stMSG)

        If Not boOK Then
            e.Cancel = True
            DirectCast(sender, System.Windows.Forms.TextBox).Text = stMSG
        End If

    End Sub

    ''' <summary>
    ''' Marks the form as changed once it is filled; the range is checked on Validating.
    ''' </summary>
    Private Sub txtMatchStartCasHH_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles txtMatchStartCasHH.TextChanged

        If Not boFormNaplnen Then Exit Sub

        boZmenaFrm = True
        Call SubAktuZobrTlac()

    End Sub

    ''' <summary>
    ''' Hours must be 0–23; a failure keeps focus and shows the returned message text in the box.
    ''' </summary>
    Private Sub txtMatchStartCasHH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles txtMatchStartCasHH.Validating
        'prevzato z TEST.sln
        Dim inCas As Integer
        Dim stMSG As String = ""
        Dim boOK As Boolean

        boOK = FceTextBox_NumCharIntOdDoOK(sender, stTitleSureBets, 0, 23, inCas, stMSG)

        If Not boOK Then
            e.Cancel = True
            DirectCast(sender, System.Windows.Forms.TextBox).Text = stMSG
        End If

    End Sub

    ''' <summary>
    ''' Marks the form as changed once it is filled; the range is checked on Validating.
    ''' </summary>
    Private Sub txtMatchStartCasMM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles txtMatchStartCasMM.TextChanged

        If Not boFormNaplnen Then Exit Sub

        boZmenaFrm = True
        Call SubAktuZobrTlac()

    End Sub

    ''' <summary>
    ''' Minutes must be 0–59; a failure keeps focus and shows the returned message text in the box.
    ''' </summary>
    Private Sub txtMatchStartCasMM_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles txtMatchStartCasMM.Validating
        'prevzato z TEST.sln
        Dim inCas As Integer
        Dim stMSG As String = ""
        Dim boOK As Boolean

        boOK = FceTextBox_NumCharIntOdDoOK(sender, stTitleSureBets, 0, 59, inCas, stMSG)

        If Not boOK Then
            e.Cancel = True
            DirectCast(sender, System.Windows.Forms.TextBox).Text = stMSG
        End If


    End Sub

    ''' <summary>
    ''' Marks the form as changed once it is filled.
    ''' </summary>
    Private Sub txtMatchDescr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles txtMatchDescr.TextChanged

        If Not boFormNaplnen Then Exit Sub
        boZmenaFrm = True
        Call SubAktuZobrTlac()
    End Sub

    ''' <summary>
    ''' Marks the form as changed once it is filled.
    ''' </summary>
    Private Sub txtLeague50_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
           Handles txtLeague50.TextChanged

        If Not boFormNaplnen Then Exit Sub
        boZmenaFrm = True
        Call SubAktuZobrTlac()


    End Sub

    ''' <summary>
    ''' Sets the start date to today; the time boxes are not touched.
    ''' </summary>
    Private Sub cmdStartDnes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdStartDnes.Click

        Call SubDnesZitra(False)

    End Sub

    ''' <summary>
    ''' Sets the start date to tomorrow; the time boxes are not touched.
    ''' </summary>
    Private Sub cmdStartZitra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdStartZitra.Click

        Call SubDnesZitra(True)
    End Sub

    ''' <summary>
    ''' Marks the form as changed and shows today's or tomorrow's date. Tomorrow comes from Date.Now
    ''' and keeps the time of day, but SubZobrDatumAkt displays only the date part.
    ''' </summary>
    Private Sub SubDnesZitra(ByVal boZITRA As Boolean)

        Dim daDatum_AKT As Date
        boZmenaFrm = True
        Call SubAktuZobrTlac()

        If boZITRA Then
            daDatum_AKT = Date.Now.AddDays(1)
        Else
            daDatum_AKT = Today
        End If

        Call SubZobrDatumAkt(daDatum_AKT)

    End Sub

    ''' <summary>
    ''' The up-down control is used as a spinner resting at 1: 2 means a day forward and 0 a day
    ''' back. Resetting to 1 raises ValueChanged again, which does nothing at value 1.
    ''' </summary>
    Private Sub num1denUpDo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles num1denUpDo.ValueChanged

        '(7.1.2013)

        If Not boFormNaplnen Then Exit Sub

        With num1denUpDo
            If .Value = 2 Then
                Call SubDatumAdd(True)
            End If

            If .Value = 0 Then
                Call SubDatumAdd(False)
            End If
            .Value = 1
        End With

    End Sub

    ''' <summary>
    ''' Reads day, month (combo index plus 1) and year from the boxes and moves the date by one day.
    ''' Month and year roll over as needed, e.g. the last day of a month becomes day 01 of the next.
    ''' A date that cannot be built, e.g. day 31 with February, is reported and left unchanged.
    ''' </summary>
    Private Sub SubDatumAdd(ByVal boPLUS1 As Boolean)
        'prevzato z TEST.sln

        Dim daDatum_AKT As Date
        Dim inDenAkt As Integer
        Dim inDatumLetFROMcombo As Integer
        Dim inDatumMesFROMcombo As Integer
        Dim boKontrolaTextBOX As Boolean
        Dim inPOM As New TimeSpan

        boKontrolaTextBOX = FceIntegerTryParseOK(txtMatchStartDatDD.Text, inDenAkt, 0)

        boKontrolaTextBOX = FceIntegerTryParseOK(txtMatchStartDatYYYY.Text, inDatumLetFROMcombo, 0)

        inDatumMesFROMcombo = cmbMatchStartDatMes.SelectedIndex + 1

        If Not FceDDMMYYYYtoDateTimeOK(daDatum_AKT, inDenAkt _
                         , inDatumMesFROMcombo _
                         , inDatumLetFROMcombo) Then
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            Exit Sub
        End If

        If boPLUS1 Then
            inPOM = TimeSpan.FromDays(1)
        Else
            inPOM = TimeSpan.FromDays(-1)
        End If

        daDatum_AKT = daDatum_AKT + inPOM

        Call SubZobrDatumAkt(daDatum_AKT)

    End Sub

    ''' <summary>
    ''' Same spinner pattern as the day control: 2 moves the start time 15 minutes forward, 0 moves
    ''' it 15 back, then the control resets to 1.
    ''' </summary>
    Private Sub num15minUpDo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles num15minUpDo.ValueChanged

        If Not boFormNaplnen Then Exit Sub
        With num15minUpDo
            If .Value = 2 Then
                Call SubCasAdd(+15)
            End If

            If .Value = 0 Then
                Call SubCasAdd(-15)
            End If
            .Value = 1
        End With

    End Sub

    ''' <summary>
    ''' Moves the start time by inDIF_MIN minutes and shifts the date when midnight is crossed. With
    ''' ±15 and validated hours and minutes, at most one day is ever added or taken. A date that
    ''' cannot be built is reported and date and time are left unchanged.
    ''' </summary>
    Private Sub SubCasAdd(ByVal inDIF_MIN As Integer)
        'prevzato z TEST.sln

        Dim daDatum_AKT As Date
        Dim inZmenaCELKEM As Integer
        Dim inDenAkt As Integer
        Dim inDatumLetFROMcombo As Integer
        Dim inDatumMesFROMcombo As Integer
        Dim boKontrolaTextBOX As Boolean
        Dim inCASHH As Integer
        Dim inCASMM As Integer
        Dim inPOM As New TimeSpan
        Dim boDOST As Boolean

        boKontrolaTextBOX = FceIntegerTryParseOK(txtMatchStartDatDD.Text, inDenAkt, 0)

        boKontrolaTextBOX = FceIntegerTryParseOK(txtMatchStartDatYYYY.Text, inDatumLetFROMcombo, 0)

        boDOST = FceIntegerTryParseOK(txtMatchStartCasHH.Text, inCASHH, 0)
        boDOST = FceIntegerTryParseOK(txtMatchStartCasMM.Text, inCASMM, 0)

        inDatumMesFROMcombo = cmbMatchStartDatMes.SelectedIndex + 1

        If Not FceDDMMYYYYtoDateTimeOK(daDatum_AKT, inDenAkt _
                         , inDatumMesFROMcombo _
                         , inDatumLetFROMcombo) Then
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            Exit Sub
        End If

        ' Time as minutes since midnight plus the step. For example, 23:50 + 15 = 1445, and 00:10
        ' - 15 = -5.
        inZmenaCELKEM = inCASHH * 60 + inCASMM + inDIF_MIN


        ' 1440 or more moves to the next day, so 1445 becomes 5 (00:05). Below 0 moves to the
        ' previous day, so -5 becomes 1435 (23:55).
        If Not (inZmenaCELKEM < 1440) Then
            inPOM = TimeSpan.FromDays(1)
            daDatum_AKT = daDatum_AKT + inPOM
            inZmenaCELKEM = inZmenaCELKEM - 1440
        ElseIf inZmenaCELKEM < 0 Then
            inPOM = TimeSpan.FromDays(-1)
            daDatum_AKT = daDatum_AKT + inPOM
            inZmenaCELKEM = inZmenaCELKEM + 1440
        End If

        ' The date is shown before the time, so the date boxes are already updated when the time
        ' boxes change.
        Call SubZobrDatumAkt(daDatum_AKT)


        ' Integer division splits the minutes back into hours and minutes, e.g. 1435 gives 23 and
        ' 55, shown as "23" and "55".
        inCASHH = inZmenaCELKEM \ 60

        inCASMM = inZmenaCELKEM - (60 * inCASHH)


        txtMatchStartCasHH.Text = Format(inCASHH, "00")
        txtMatchStartCasMM.Text = Format(inCASMM, "00")

    End Sub

    ''' <summary>
    ''' Formats the date as "dd.MM.yyyy" and reads fixed positions: 1–2 for the day, 4–5 for the
    ''' month, 7–10 for the year. Month 1–12 maps to combo index 0–11. Setting these boxes raises
    ''' their TextChanged handlers.
    ''' </summary>
    Private Sub SubZobrDatumAkt(ByVal daDatum_AKT As Date)
        Dim inMesice As Integer
        Dim stDATUM As String

        stDATUM = Format(daDatum_AKT, "dd.MM.yyyy")

        txtMatchStartDatDD.Text = Mid(stDATUM, 1, 2)
        txtMatchStartDatYYYY.Text = Mid(stDATUM, 7, 4)

        FceIntegerTryParseOK(Mid(stDATUM, 4, 2), inMesice, 0)
        cmbMatchStartDatMes.SelectedIndex = inMesice - 1

    End Sub

    ''' <summary>
    ''' Passes slot index 0 and its combo box to the shared drop-down handler.
    ''' </summary>
    Private Sub cmbBoEx0_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles cmbBoEx0.DropDown

        Call SubCmbBoEx_DropDown(0, cmbBoEx0)

    End Sub

    ''' <summary>
    ''' Passes slot index 1 and its combo box to the shared drop-down handler.
    ''' </summary>
    Private Sub cmbBoEx1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles cmbBoEx1.DropDown
        Call SubCmbBoEx_DropDown(1, cmbBoEx1)

    End Sub

    ''' <summary>
    ''' Passes slot index 2 and its combo box to the shared drop-down handler.
    ''' </summary>
    Private Sub cmbBoEx2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbBoEx2.DropDown


        Call SubCmbBoEx_DropDown(2, cmbBoEx2)

    End Sub


End Class
