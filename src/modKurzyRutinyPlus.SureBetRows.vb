Partial Module modKurzyRutinyPlus

#Region "VKLOŇ hlavní procedura generování kombinací"

  ''' <summary>
  ''' Turns one combination of up to four bet types (legs A–D, -1 meaning an unused leg) into
  ''' stored results. Which of two paths runs depends on enSKTS_PRVNItypKurzuSav. In the first
  ''' path (value 2 or more), each leg is mapped to its base type and the combination is skipped
  ''' if it was seen before or if any leg has no odds above 1. The best bookmaker odds are then
  ''' loaded into the tip table and the stakes are balanced into a coefficient, and the result
  ''' goes to wcTabZapSuBe, to the KombTypSaz table, or to both. Variants that swap legs to their
  ''' exchange odds are then tried. In the other path the combination is only filtered,
  ''' deduplicated by original and by base types, and added to wcTabPomSuBe with a priority score.
  ''' Both paths share the module-level lists stSeznKombOrigSuBe and stSeznKombBaseSuBe and the
  ''' saved arEnTksav, so the order of calls matters.
  ''' </summary>
  Private Sub SubRadSuBe(ByVal stREM_VYR As String, _
                         ByVal enTK0 As ENtk, _
                         ByVal enTK1 As ENtk, _
                         Optional ByVal enTK2 As ENtk = CType(-1, ENtk), _
                         Optional ByVal enTK3 As ENtk = CType(-1, ENtk))

    ' The first path runs for mode 2 and above. Everything from here to the matching Else works
    ' on base types and writes results. Because the parameters are ByVal, remapping enTK0–enTK3
    ' below changes only local copies.
    If enSKTS_PRVNItypKurzuSav >= 2 Then

      ' Replace each used leg with its base type when arTypKurBase gives one (any value above
      ' -1). Otherwise the leg keeps its own type. Dedup and odds checks below then work on base
      ' types.
      If enTK0 > -1 Then If arTypKurBase(enTK0) > -1 Then enTK0 = arTypKurBase(enTK0) 'podle-BASE!!!
      If enTK1 > -1 Then If arTypKurBase(enTK1) > -1 Then enTK1 = arTypKurBase(enTK1) 'podle-BASE!!!
      If enTK2 > -1 Then If arTypKurBase(enTK2) > -1 Then enTK2 = arTypKurBase(enTK2) 'podle-BASE!!!
      If enTK3 > -1 Then If arTypKurBase(enTK3) > -1 Then enTK3 = arTypKurBase(enTK3) 'podle-BASE!!!

      ' Builds a key such as "|5,7,-1,-1|" for legs 5, 7 and two unused legs. Only the part
      ' after the leading pipe is appended, so each stored entry reuses the previous entry's
      ' closing pipe as its opener. The search uses CompareMethod.Text.
      Dim stSubKomb_ver As String = "|" & CStr(enTK0) & "," & CStr(enTK1) & "," & CStr(enTK2) & "," & CStr(enTK3) & "|"
      If InStr(stSeznKombOrigSuBe, stSubKomb_ver, CompareMethod.Text) > 0 Then Exit Sub
      ' The key is recorded before the odds checks below, so a combination rejected for poor
      ' odds is also never tried again while this list lives.
      stSeznKombOrigSuBe = stSeznKombOrigSuBe & Mid(stSubKomb_ver, 2)

      ' A used leg whose best bookmaker odds and both exchange maxima are all 1 or less cannot
      ' be part of a useful combination, so the whole combination is dropped with nothing
      ' written.
      If enTK0 > -1 Then If arKurBookmaMAXbaseKurzCiNEuje(enTK0) <= 1 AndAlso arBLaExchanMAXbaseKurzCi(enTK0) <= 1 AndAlso ar_BlExchanMAXbaseKurzCi(enTK0) <= 1 Then Exit Sub
      If enTK1 > -1 Then If arKurBookmaMAXbaseKurzCiNEuje(enTK1) <= 1 AndAlso arBLaExchanMAXbaseKurzCi(enTK1) <= 1 AndAlso ar_BlExchanMAXbaseKurzCi(enTK1) <= 1 Then Exit Sub
      If enTK2 > -1 Then If arKurBookmaMAXbaseKurzCiNEuje(enTK2) <= 1 AndAlso arBLaExchanMAXbaseKurzCi(enTK2) <= 1 AndAlso ar_BlExchanMAXbaseKurzCi(enTK2) <= 1 Then Exit Sub
      If enTK3 > -1 Then If arKurBookmaMAXbaseKurzCiNEuje(enTK3) <= 1 AndAlso arBLaExchanMAXbaseKurzCi(enTK3) <= 1 AndAlso ar_BlExchanMAXbaseKurzCi(enTK3) <= 1 Then Exit Sub

      Dim stTKtxtA As String = "" : Dim stTKtxtB As String = "" : Dim stTKtxtC As String = "" : Dim stTKtxtD As String = ""
      Dim stZkrBooCelA As String = "" : Dim stZkrBooCelB As String = "" : Dim stZkrBooCelC As String = "" : Dim stZkrBooCelD As String = ""
      Dim stBooTxtA As String = "" : Dim stBooTxtB As String = "" : Dim stBooTxtC As String = "" : Dim stBooTxtD As String = ""
      ' Per-leg outputs of the odds lookup. Single set to Nothing holds 0, and the Short and
      ' ENtk locals start at 0.
      Dim snBooKurzA As Single = Nothing : Dim snBooKurzB As Single = Nothing : Dim snBooKurzC As Single = Nothing : Dim snBooKurzD As Single = Nothing
      Dim snExKurzA As Single = Nothing : Dim snExKurzB As Single = Nothing : Dim snExKurzC As Single = Nothing : Dim snExKurzD As Single = Nothing
      Dim stZkrKomb As String = ""
      Dim snBooMnovA As Single = Nothing : Dim snBooMnovB As Single = Nothing : Dim snBooMnovC As Single = Nothing : Dim snBooMnovD As Single = Nothing
      Dim snBooPrAS_specA As Single = Nothing : Dim snBooPrAS_specB As Single = Nothing : Dim snBooPrAS_specC As Single = Nothing : Dim snBooPrAS_specD As Single = Nothing
      Dim snExPrAS_specA As Single = Nothing : Dim snExPrAS_specB As Single = Nothing : Dim snExPrAS_specC As Single = Nothing : Dim snExPrAS_specD As Single = Nothing
      Dim snTabTipKoefZlodBase4txt As Single = Nothing
      Dim stTabTipKoefZlodBase4txt As String = ""
      Dim shTipsMnovA As Short : Dim shTipsMnovB As Short : Dim shTipsMnovC As Short : Dim shTipsMnovD As Short
      Dim shExTipsMnovA As Short : Dim shExTipsMnovB As Short : Dim shExTipsMnovC As Short : Dim shExTipsMnovD As Short
      Dim enTKbookA As ENtk : Dim enTKbookB As ENtk : Dim enTKbookC As ENtk : Dim enTKbookD As ENtk
      Dim enTKexA As ENtk : Dim enTKexB As ENtk : Dim enTKexC As ENtk : Dim enTKexD As ENtk

      ' Holds the index of the last used leg, not the number of legs. For example, legs A, B and
      ' C give 2. It is passed to the balancing call and controls how many legs the label shows.
      Dim shPocTypKurzu As Integer = 0

      ' In formal-only mode the combination is written with zero odds and zero coefficient, and
      ' no odds are looked up at all.
      If boNaplnJenFormalneSav Then

        ' Convert base types to their show types before writing, so the stored type IDs are the
        ' show variants.
        If enTK0 > -1 Then enTK0 = arTypKurShow(enTK0)
        If enTK1 > -1 Then enTK1 = arTypKurShow(enTK1)
        If enTK2 > -1 Then enTK2 = arTypKurShow(enTK2)
        If enTK3 > -1 Then enTK3 = arTypKurShow(enTK3)

        If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetZapSureBets Then
          With wcTabZapSuBe
            ' AddSR appends a row, and CountSR() - 1 is then the index of that new row, which
            ' every SR_A call below addresses.
            .AddSR() : Dim loRadPsb As Long = .CountSR() - 1
            .SR_A(EnumRadZapSuB.stKoefZlodRozd_znacenEN, loRadPsb) = Format(0, "000.000")
            .SR_A(EnumRadZapSuB.stKoefZlodyxIntu, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_A, loRadPsb) = CStr(enTK0)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_A, loRadPsb) = stBooTxtA & stTKtxtA
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_B, loRadPsb) = CStr(enTK1)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_B, loRadPsb) = stBooTxtB & stTKtxtB
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_B, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_B, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_C, loRadPsb) = CStr(enTK2)
            ' An unused leg (-1) is written as "---" instead of empty text. Legs A and B are
            ' always written as text.
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_C, loRadPsb) = IIf(enTK2 <= -1, "---", stBooTxtC & stTKtxtC)
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_C, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_C, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_D, loRadPsb) = CStr(enTK3)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_D, loRadPsb) = IIf(enTK3 <= -1, "---", stBooTxtD & stTKtxtD)
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_D, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_D, loRadPsb) = 0
            .SR_A(EnumRadZapSuB.stBooRozd_Tenk01S, loRadPsb) = ""
            .SR_A(EnumRadZapSuB.stBooRozd_Tenk02S, loRadPsb) = ""
            .SR_A(EnumRadZapSuB.stBooRozd_Tenk03S, loRadPsb) = "" : .SR_A(EnumRadZapSuB.stBooRozd_Tenk04S, loRadPsb) = ""
          End With
        End If

        ' The table row above keeps the show types, while the database insert below gets the
        ' preferred show types, so the order of these two steps decides which ID each target
        ' receives.
        enTK0 = FcePreferredSHOW(enTK0) : enTK1 = FcePreferredSHOW(enTK1)
        enTK2 = FcePreferredSHOW(enTK2) : enTK3 = FcePreferredSHOW(enTK3)

        stZkrKomb = ""

        ' For the database row a leg type of 0 or less counts as absent, while the work table
        ' above tests only -1. The "???" placeholders stand in for the coefficient, which is not
        ' computed in this mode.
        If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetKoefZlod Then _
          Call My.Forms.frmMDIvstuKoKu.KombTypSazTableAdapter.InsertQueryZX("", enTK0, FceTypKurText(enTK0), 0, enTK1, FceTypKurText(enTK1), 0, enTK2, IIf(enTK2 <= 0, "---", FceTypKurText(enTK2)), 0, enTK3, IIf(enTK3 <= 0, "---", FceTypKurText(enTK3)), 0, "", "???", "  ???  ", "  ???  ", stZkrKomb)
        Exit Sub
      End If

      ' The tip set is initialised here, then legs are appended in order A–D, so tip rows 0–3
      ' line up with the legs read when the label is built below.
      Call SubTabTipINIT("") : stZkrKomb = ""

      '--TypTikk.A Ponech
      If enTK0 > -1 Then
        ' The base type of the leg is looked up again here, before the odds lookup.
        shPocTypKurzu = 0 : Dim enTK0base As ENtk = FceTypKurBase(enTK0)
        ' Fills the bookmaker outputs (count, type, text, odds, spec and Mnov values) and, when
        ' enEXCH_01nAsav is above 0, the matching exchange outputs for this leg. An exchange
        ' count of -999 is later read as "no exchange alternative".
        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTK0base, shTipsMnovA, enTKbookA, stTKtxtA, snBooKurzA, snBooPrAS_specA, snBooMnovA, (enEXCH_01nAsav > 0), shExTipsMnovA, enTKexA, stZkrBooCelA, snExKurzA, snExPrAS_specA, True)
        ' The first path needs bookmaker odds above 1 for every used leg. An exchange price
        ' alone does not keep the combination.
        If snBooKurzA <= 1 Then Exit Sub
        ' Each leg enters the tip table with its bookmaker odds and a fixed stake of 10 EUR.
        stBooTxtA = FceTypKurText(enTKbookA) : SubTabTipPripojTip(shTipsMnovA, stBooTxtA, stTKtxtA, snBooKurzA, 10, "EUR", 0, "", "", "EUR", 0)
      End If
      '--TypTikk.B Ponech
      If enTK1 > -1 Then
        shPocTypKurzu = 1 : Dim enTK1base As ENtk = FceTypKurBase(enTK1)
        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTK1base, shTipsMnovB, enTKbookB, stTKtxtB, snBooKurzB, snBooPrAS_specB, snBooMnovB, (enEXCH_01nAsav > 0), shExTipsMnovB, enTKexB, stZkrBooCelB, snExKurzB, snExPrAS_specB, True)
        If snBooKurzB <= 1 Then Exit Sub
        stBooTxtB = FceTypKurText(enTKbookB) : SubTabTipPripojTip(shTipsMnovB, stBooTxtB, stTKtxtB, snBooKurzB, 10, "EUR", 0, "", "", "EUR", 0)
      End If
      '--TypTikk.C Ponech
      If enTK2 > -1 Then
        shPocTypKurzu = 2 : Dim enTK2base As ENtk = FceTypKurBase(enTK2)
        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTK2base, shTipsMnovC, enTKbookC, stTKtxtC, snBooKurzC, snBooPrAS_specC, snBooMnovC, (enEXCH_01nAsav > 0), shExTipsMnovC, enTKexC, stZkrBooCelC, snExKurzC, snExPrAS_specC, True)
        If snBooKurzC <= 1 Then Exit Sub
        stBooTxtC = FceTypKurText(enTKbookC) : SubTabTipPripojTip(shTipsMnovC, stBooTxtC, stTKtxtC, snBooKurzC, 10, "EUR", 0, "", "", "EUR", 0)
      End If
      '--TypTikk.D Ponech
      If enTK3 > -1 Then
        shPocTypKurzu = 3 : Dim enTK3base As ENtk = FceTypKurBase(enTK3)
        SubMaxKurzBookExchBASE_ToTypKurKURZ(False, enTK3base, shTipsMnovD, enTKbookD, stTKtxtD, snBooKurzD, snBooPrAS_specD, snBooMnovD, (enEXCH_01nAsav > 0), shExTipsMnovD, enTKexD, stZkrBooCelD, snExKurzD, snExPrAS_specD, True)
        If snBooKurzD <= 1 Then Exit Sub
        stBooTxtD = FceTypKurText(enTKbookD) : SubTabTipPripojTip(shTipsMnovD, stBooTxtD, stTKtxtD, snBooKurzD, 10, "EUR", 0, "", "", "EUR", 0)
      End If

      ' The bookmaker types of all four legs are stored before SubNapln_arProVkl_ runs. Unused
      ' legs leave the initial 0 in their slot. Right after this, FceVyrovnatTabTip_ToKoefZlod
      ' balances a total of 1000 across the tips up to index shPocTypKurzu and returns the
      ' coefficient.
      arProVkl_ShTypKurNum(0) = enTKbookA : arProVkl_ShTypKurNum(1) = enTKbookB : arProVkl_ShTypKurNum(2) = enTKbookC : arProVkl_ShTypKurNum(3) = enTKbookD

      Call SubNapln_arProVkl_() 'arProVkl_...

      'koef-zlod-base a vyrov.na TikAr všech
      snTabTipKoefZlodBase4txt = FceVyrovnatTabTip_ToKoefZlod(1000, CByte(shPocTypKurzu), -1)

      With wcTabTip
        ' The label reads columns 11, 10, 0, 1 and 2 of tip rows 0 and 1 for legs A and B.
        ' Column 0 is converted to Short for FceSazKanNazZkr5.
        stPomLAD = "A:" & .SR_A(11, 0) & "/" & .SR_A(10, 0) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 0))) & .SR_A(1, 0) & .SR_A(2, 0) & _
                   "   B:" & .SR_A(11, 1) & "/" & .SR_A(10, 1) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 1))) & .SR_A(1, 1) & .SR_A(2, 1)
        ' Leg C is added only when the last leg index is 2 or more, and D only at 3, so the
        ' label matches the number of tips appended.
        If shPocTypKurzu >= 2 Then stPomLAD = stPomLAD & _
                     "   C:" & .SR_A(11, 2) & "/" & .SR_A(10, 2) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 2))) & .SR_A(1, 2) & .SR_A(2, 2)
        If shPocTypKurzu >= 3 Then stPomLAD = stPomLAD & _
                     "   D:" & .SR_A(11, 3) & "/" & .SR_A(10, 3) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 3))) & .SR_A(1, 3) & .SR_A(2, 3)
      End With

      Try
        ' The coefficient is shown with two decimals, padded to width 7. For example, 12.345
        ' becomes "12.35" and is then padded to 7 characters. The text is made before the cap,
        ' so only the numeric value is limited to 999.999.
        stTabTipKoefZlodBase4txt = LPad(Format(snTabTipKoefZlodBase4txt, "###0.00"), 7)
        If snTabTipKoefZlodBase4txt > 999.999 Then snTabTipKoefZlodBase4txt = 999.999
      Catch ex As Exception
        ' If formatting fails, the text becomes "  ???  " and the number becomes 0.
        stTabTipKoefZlodBase4txt = "  ???  " : snTabTipKoefZlodBase4txt = Nothing
      End Try

      ' True as soon as any leg with a type above 0 has an exchange alternative (count not
      ' -999). The ElseIf chain stops at the first such leg. This flag gates the exchange
      ' variants below.
      Dim bVystuPonechatBezOhlas As Boolean = False
      If enTK0 > 0 AndAlso shExTipsMnovA > -999 Then
        bVystuPonechatBezOhlas = True
      ElseIf enTK1 > 0 AndAlso shExTipsMnovB > -999 Then
        bVystuPonechatBezOhlas = True
      ElseIf enTK2 > 0 AndAlso shExTipsMnovC > -999 Then
        bVystuPonechatBezOhlas = True
      ElseIf enTK3 > 0 AndAlso shExTipsMnovD > -999 Then
        bVystuPonechatBezOhlas = True
      End If

      If 1 = 1 Or bVystuPonechatBezOhlas = False Then

        ' Writes the base, bookmaker-only result. Types are converted to show types again for
        ' the table.
        If enTK0 > -1 Then enTK0 = arTypKurShow(enTK0)
        If enTK1 > -1 Then enTK1 = arTypKurShow(enTK1)
        If enTK2 > -1 Then enTK2 = arTypKurShow(enTK2)
        If enTK3 > -1 Then enTK3 = arTypKurShow(enTK3)

        If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetZapSureBets Then
          With wcTabZapSuBe
            .AddSR() : Dim loRadPsb As Long = .CountSR() - 1
            ' The coefficient goes both to the marked text column as "000.000" and, unformatted,
            ' to stKoefZlodyxIntu.
            .SR_A(EnumRadZapSuB.stKoefZlodRozd_znacenEN, loRadPsb) = Format(snTabTipKoefZlodBase4txt, "000.000")
            .SR_A(EnumRadZapSuB.stKoefZlodyxIntu, loRadPsb) = snTabTipKoefZlodBase4txt
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_A, loRadPsb) = CStr(enTK0)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_A, loRadPsb) = stBooTxtA & stTKtxtA
            ' For each leg the table stores both the spec value and the Mnov value returned by
            ' the odds lookup.
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2, loRadPsb) = snBooPrAS_specA
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv, loRadPsb) = snBooMnovA
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_B, loRadPsb) = CStr(enTK1)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_B, loRadPsb) = stBooTxtB & stTKtxtB
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_B, loRadPsb) = snBooPrAS_specB
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_B, loRadPsb) = snBooMnovB
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_C, loRadPsb) = CStr(enTK2)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_C, loRadPsb) = IIf(enTK2 <= -1, "---", stBooTxtC & stTKtxtC)
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_C, loRadPsb) = snBooPrAS_specC
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_C, loRadPsb) = snBooMnovC
            .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_D, loRadPsb) = CStr(enTK3)
            .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_D, loRadPsb) = IIf(enTK3 <= -1, "---", stBooTxtD & stTKtxtD)
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_D, loRadPsb) = snBooPrAS_specD
            .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_D, loRadPsb) = snBooMnovD
            .SR_A(EnumRadZapSuB.stBooRozd_Tenk01S, loRadPsb) = "" : .SR_A(EnumRadZapSuB.stBooRozd_Tenk02S, loRadPsb) = ""
            .SR_A(EnumRadZapSuB.stBooRozd_Tenk03S, loRadPsb) = "" : .SR_A(EnumRadZapSuB.stBooRozd_Tenk04S, loRadPsb) = ""
          End With
        End If

        ' Convert to preferred show types for the database insert, as in the formal-only path
        ' above.
        enTK0 = FcePreferredSHOW(enTK0) : enTK1 = FcePreferredSHOW(enTK1)
        enTK2 = FcePreferredSHOW(enTK2) : enTK3 = FcePreferredSHOW(enTK3)

        If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetKoefZlod Then

          ' Legs C and D with a type of 0 or less get a spec value of 0 in the database row,
          ' matching their "---" text.
          If enTK2 <= 0 Then snBooPrAS_specC = 0.0
          If enTK3 <= 0 Then snBooPrAS_specD = 0.0

          ' The same coefficient text fills both coefficient arguments of the base row. The
          ' combination code stays empty here, while each exchange variant below gets its own
          ' code.
          Call My.Forms.frmMDIvstuKoKu.KombTypSazTableAdapter.InsertQueryZX("", enTK0, FceTypKurText(enTK0), snBooPrAS_specA, enTK1, FceTypKurText(enTK1), snBooPrAS_specB, enTK2, IIf(enTK2 <= 0, "---", FceTypKurText(enTK2)), snBooPrAS_specC, enTK3, IIf(enTK3 <= 0, "---", FceTypKurText(enTK3)), snBooPrAS_specD, "", "???", stTabTipKoefZlodBase4txt, stTabTipKoefZlodBase4txt, stZkrKomb)
        End If

      End If

      ' Collects the codes of exchange variants already written, for example "|A|AB|", so each
      ' code is stored only once per call.
      Dim stZapsaneKomb As String = "|"

      ' Exchange variants are tried only outside formal-only mode, when at least one leg has an
      ' exchange alternative, and when an exchange mode is set.
      If Not boNaplnJenFormalneSav AndAlso bVystuPonechatBezOhlas AndAlso enEXCH_01nAsav > 0 Then

        Dim enTKkombA As ENtk = 0 : Dim stKombBooTxtA As String = "" : Dim stKombTKtxtA As String = ""
        Dim enTKkombB As ENtk = 0 : Dim stKombBooTxtB As String = "" : Dim stKombTKtxtB As String = ""
        Dim enTKkombC As ENtk = 0 : Dim stKombBooTxtC As String = "" : Dim stKombTKtxtC As String = ""
        Dim enTKkombD As ENtk = 0 : Dim stKombBooTxtD As String = "" : Dim stKombTKtxtD As String = ""
        ' These hold the spec values of the leg sources chosen for the current variant, whether
        ' exchange or bookmaker.
        Dim snKombPrAS_specA As Single = 0 : Dim snKombPrAS_specB As Single = 0 : Dim snKombPrAS_specC As Single = 0 : Dim snKombPrAS_specD As Single = 0
        ' Tracks the highest variant coefficient. Because it starts at 0, a variant becomes best
        ' only with a positive coefficient.
        Dim stKoefZlodMax4txt As String = "???"
        Dim snKoefZlodMax As Single = 0
        Dim stZkrKombMax As String = ""

        Dim shKombOd As Short
        Dim shKombDo As Short
        ' Mode 1 tries single legs 0–3 (A, B, C, D). Modes 2 and 3 also try -1, which switches
        ' every leg that has an exchange, and the pairs 4–6 (AB, AC, BC), or up to 9 (AD, BD,
        ' CD) when leg D is used. In any other mode both bounds stay at their default of 0, so
        ' only variant 0 runs.
        Select Case enEXCH_01nAsav
          Case 1
            shKombOd = 0
            shKombDo = 3
          Case 2
            shKombOd = -1
            shKombDo = CShort(IIf(enTK3 > 0, 9, 6))
          Case 3
            shKombOd = -1
            shKombDo = CShort(IIf(enTK3 > 0, 9, 6))
          Case Else
            ' Stop is reached only when boVyvojProstr is set.
            If boVyvojProstr Then Stop
        End Select

        ' Holds the codes actually built so far. A variant is skipped when its code already
        ' appeared, including a code produced by an earlier variant with a different number.
        Dim stProbraneKomb As String = "|"

        For shKomb As Short = shKombOd To shKombDo

          ' Variant -1 is never filtered. Every other variant is skipped when one of its legs
          ' has no exchange alternative. For example, if only A and B have exchange odds,
          ' variant -1 builds "AB", so variant 4 is skipped later.
          Select Case shKomb
            Case -1
            Case 0
              If shExTipsMnovA = -999 Then Continue For
              If InStr(stProbraneKomb, "|A|") > 0 Then Continue For
            Case 1
              If shExTipsMnovB = -999 Then Continue For
              If InStr(stProbraneKomb, "|B|") > 0 Then Continue For
            Case 2
              If shExTipsMnovC = -999 Then Continue For
              If InStr(stProbraneKomb, "|C|") > 0 Then Continue For
            Case 3
              If shExTipsMnovD = -999 Then Continue For
              If InStr(stProbraneKomb, "|D|") > 0 Then Continue For
            Case 4
              If shExTipsMnovA = -999 OrElse shExTipsMnovB = -999 Then Continue For
              If InStr(stProbraneKomb, "|AB|") > 0 Then Continue For
            Case 5
              If shExTipsMnovA = -999 OrElse shExTipsMnovC = -999 Then Continue For
              If InStr(stProbraneKomb, "|AC|") > 0 Then Continue For
            Case 6
              If shExTipsMnovB = -999 OrElse shExTipsMnovC = -999 Then Continue For
              If InStr(stProbraneKomb, "|BC|") > 0 Then Continue For
            Case 7
              If shExTipsMnovA = -999 OrElse shExTipsMnovD = -999 Then Continue For
              If InStr(stProbraneKomb, "|AD|") > 0 Then Continue For
            Case 8
              If shExTipsMnovB = -999 OrElse shExTipsMnovD = -999 Then Continue For
              If InStr(stProbraneKomb, "|BD|") > 0 Then Continue For
            Case 9
              If shExTipsMnovC = -999 OrElse shExTipsMnovD = -999 Then Continue For
              If InStr(stProbraneKomb, "|CD|") > 0 Then Continue For
            Case Else
              If boVyvojProstr Then Stop
          End Select

          ' Each variant starts from an empty code and a fresh tip set, and every leg type is
          ' reset to -1 before being refilled from the exchange or bookmaker values.
          stZkrKomb = ""
          Call SubTabTipINIT("")
          enTKkombA = CType(-1, ENtk)
          enTKkombB = CType(-1, ENtk)
          enTKkombC = CType(-1, ENtk)
          enTKkombD = CType(-1, ENtk)

          ' Only legs with a type above 0 are appended here, while the bookmaker pass above used
          ' -1 as the cutoff.
          If enTK0 > 0 Then
            shPocTypKurzu = 0
            ' Leg A takes its exchange odds when it has an alternative and the variant includes
            ' A (variants -1, 0, 4, 5 and 7). It then also adds "A" to the code. Otherwise it
            ' falls back to the bookmaker values loaded earlier.
            If shExTipsMnovA > -999 AndAlso (shKomb = -1 OrElse shKomb = 0 OrElse shKomb = 4 OrElse shKomb = 5 OrElse shKomb = 7) Then
              stZkrKomb = stZkrKomb & "A"
              enTKkombA = enTKexA
              stKombBooTxtA = FceTypKurText(enTKexA)
              stKombTKtxtA = stZkrBooCelA
              snKombPrAS_specA = snExPrAS_specA
              SubTabTipPripojTip(shExTipsMnovA, stKombBooTxtA, stKombTKtxtA, snExKurzA, 10, "EUR", 0, "", "", "EUR", 0)
            Else
              ' In the bookmaker fallback the leg adds nothing to the code, so the code lists
              ' only the legs switched to exchange.
              enTKkombA = enTKbookA
              stKombBooTxtA = FceTypKurText(enTKbookA)
              stKombTKtxtA = stTKtxtA
              snKombPrAS_specA = snBooPrAS_specA
              SubTabTipPripojTip(shTipsMnovA, stKombBooTxtA, stKombTKtxtA, snBooKurzA, 10, "EUR", 0, "", "", "EUR", 0)
            End If
          End If

          If enTK1 > 0 Then
            shPocTypKurzu = 1
            ' Leg B switches to exchange in variants -1, 1, 4, 6 and 8.
            If shExTipsMnovB > -999 AndAlso (shKomb = -1 OrElse shKomb = 1 OrElse shKomb = 4 OrElse shKomb = 6 OrElse shKomb = 8) Then
              stZkrKomb = stZkrKomb & "B"
              enTKkombB = enTKexB
              stKombBooTxtB = FceTypKurText(enTKexB)
              stKombTKtxtB = stZkrBooCelB
              snKombPrAS_specB = snExPrAS_specB
              SubTabTipPripojTip(shExTipsMnovB, stKombBooTxtB, stKombTKtxtB, snExKurzB, 10, "EUR", 0, "", "", "EUR", 0)
            Else
              enTKkombB = enTKbookB
              stKombBooTxtB = FceTypKurText(enTKbookB)
              stKombTKtxtB = stTKtxtB
              snKombPrAS_specB = snBooPrAS_specB
              SubTabTipPripojTip(shTipsMnovB, stKombBooTxtB, stKombTKtxtB, snBooKurzB, 10, "EUR", 0, "", "", "EUR", 0)
            End If
          End If

          If enTK2 > 0 Then
            shPocTypKurzu = 2
            ' Leg C switches to exchange in variants -1, 2, 5, 6 and 9.
            If shExTipsMnovC > -999 AndAlso (shKomb = -1 OrElse shKomb = 2 OrElse shKomb = 5 OrElse shKomb = 6 OrElse shKomb = 9) Then
              stZkrKomb = stZkrKomb & "C"
              enTKkombC = enTKexC
              stKombBooTxtC = FceTypKurText(enTKexC)
              stKombTKtxtC = stZkrBooCelC
              snKombPrAS_specC = snExPrAS_specC
              SubTabTipPripojTip(shExTipsMnovC, stKombBooTxtC, stKombTKtxtC, snExKurzC, 10, "EUR", 0, "", "", "EUR", 0)
            Else
              enTKkombC = enTKbookC
              stKombBooTxtC = FceTypKurText(enTKbookC)
              stKombTKtxtC = stTKtxtC
              snKombPrAS_specC = snBooPrAS_specC
              SubTabTipPripojTip(shTipsMnovC, stKombBooTxtC, stKombTKtxtC, snBooKurzC, 10, "EUR", 0, "", "", "EUR", 0)
            End If
          End If

          If enTK3 > 0 Then
            shPocTypKurzu = 3
            ' Leg D switches to exchange in variants -1, 3, 7, 8 and 9.
            If shExTipsMnovD > -999 AndAlso (shKomb = -1 OrElse shKomb = 3 OrElse shKomb = 7 OrElse shKomb = 8 OrElse shKomb = 9) Then
              stZkrKomb = stZkrKomb & "D"
              enTKkombD = enTKexD
              stKombBooTxtD = FceTypKurText(enTKexD)
              stKombTKtxtD = stZkrBooCelD
              snKombPrAS_specD = snExPrAS_specD
              SubTabTipPripojTip(shExTipsMnovD, stKombBooTxtD, stKombTKtxtD, snExKurzD, 10, "EUR", 0, "", "", "EUR", 0)
            Else
              enTKkombD = enTKbookD
              stKombBooTxtD = FceTypKurText(enTKbookD)
              stKombTKtxtD = stTKtxtD
              snKombPrAS_specD = snBooPrAS_specD
              SubTabTipPripojTip(shTipsMnovD, stKombBooTxtD, stKombTKtxtD, snBooKurzD, 10, "EUR", 0, "", "", "EUR", 0)
            End If
          End If

          ' The built code, not the variant number, is recorded, and the filter above checks
          ' against this.
          stProbraneKomb = stProbraneKomb & stZkrKomb & "|"

          ' These slots take the exchange type for every leg that has an alternative, whether or
          ' not this variant switched that leg.
          arProVkl_ShTypKurNum(0) = CShort(IIf(shExTipsMnovA = -999, enTKbookA, enTKexA))
          arProVkl_ShTypKurNum(1) = CShort(IIf(shExTipsMnovB = -999, enTKbookB, enTKexB))
          arProVkl_ShTypKurNum(2) = CShort(IIf(shExTipsMnovC = -999, enTKbookC, enTKexC))
          arProVkl_ShTypKurNum(3) = CShort(IIf(shExTipsMnovD = -999, enTKbookD, enTKexD))

          Call SubNapln_arProVkl_() 'arProVkl_...

          ' The coefficient is balanced the same way as the base result (total 1000, up to leg
          ' index shPocTypKurzu), now on this variant's tips.
          Dim snKoefZlodKomb As Single = FceVyrovnatTabTip_ToKoefZlod(1000, CByte(shPocTypKurzu), -1)

          With wcTabTip
            ' Same label as the base result, but prefixed with the variant code, for example "AB
            ' A:...".
            stPomLAD = stZkrKomb & "   A:" & .SR_A(11, 0) & "/" & .SR_A(10, 0) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 0))) & .SR_A(1, 0) & .SR_A(2, 0) & _
                       "   B:" & .SR_A(11, 1) & "/" & .SR_A(10, 1) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 1))) & .SR_A(1, 1) & .SR_A(2, 1)
            If shPocTypKurzu >= 2 Then stPomLAD = stPomLAD & _
                         "   C:" & .SR_A(11, 2) & "/" & .SR_A(10, 2) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 2))) & .SR_A(1, 2) & .SR_A(2, 2)
            If shPocTypKurzu >= 3 Then stPomLAD = stPomLAD & _
                         "   D:" & .SR_A(11, 3) & "/" & .SR_A(10, 3) & " |" & FceSazKanNazZkr5(CShort(.SR_A(0, 3))) & .SR_A(1, 3) & .SR_A(2, 3)
          End With

          Dim stKoefZlodKomb4txt As String
          Try
            ' Same formatting, cap and failure handling as the base coefficient.
            stKoefZlodKomb4txt = LPad(Format(snKoefZlodKomb, "###0.00"), 7)
            If snKoefZlodKomb > 999.999 Then snKoefZlodKomb = 999.999
          Catch ex As Exception
            stKoefZlodKomb4txt = "  ???  " : snKoefZlodKomb = Nothing
          End Try

          Try
            ' Records the best variant's coefficient, its text and its code.
            If snKoefZlodKomb > snKoefZlodMax Then
              snKoefZlodMax = snKoefZlodKomb
              stKoefZlodMax4txt = stKoefZlodKomb4txt
              stZkrKombMax = stZkrKomb
            End If
          Catch ex As Exception
          End Try

          ' The leg types still hold the preferred values from the previous write. They are
          ' converted to show types again on each pass before writing.
          If enTK0 > -1 Then enTK0 = arTypKurShow(enTK0)
          If enTK1 > -1 Then enTK1 = arTypKurShow(enTK1)
          If enTK2 > -1 Then enTK2 = arTypKurShow(enTK2)
          If enTK3 > -1 Then enTK3 = arTypKurShow(enTK3)

          ' A code is written only the first time it occurs in this call. A repeated code goes
          ' neither to the table nor to the database.
          If InStr(stZapsaneKomb, "|" & stZkrKomb & "|") = 0 Then
            stZapsaneKomb = stZapsaneKomb & stZkrKomb & "|"

            If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetZapSureBets AndAlso enEXCH_01nAsav >= 1 Then
              With wcTabZapSuBe
                .AddSR() : Dim loRadPsb As Long = .CountSR() - 1
                ' The first column holds this variant's coefficient, and stKoefZlodyxIntu holds
                ' the base coefficient, so each row can be compared against the bookmaker-only
                ' result.
                .SR_A(EnumRadZapSuB.stKoefZlodRozd_znacenEN, loRadPsb) = Format(snKoefZlodKomb, "000.000")
                .SR_A(EnumRadZapSuB.stKoefZlodyxIntu, loRadPsb) = Format(snTabTipKoefZlodBase4txt, "000.000")
                .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_A, loRadPsb) = CStr(enTK0)
                .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_A, loRadPsb) = stKombBooTxtA & stKombTKtxtA
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2, loRadPsb) = snKombPrAS_specA
                ' The Mnov columns keep the bookmaker values even when a leg was switched to
                ' exchange, while the spec columns follow the chosen source.
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv, loRadPsb) = snBooMnovA
                .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_B, loRadPsb) = CStr(enTK1)
                .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_B, loRadPsb) = stKombBooTxtB & stKombTKtxtB
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_B, loRadPsb) = snKombPrAS_specB
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_B, loRadPsb) = snBooMnovB
                .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_C, loRadPsb) = CStr(enTK2)
                .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_C, loRadPsb) = IIf(enTK2 <= -1, "---", stKombBooTxtC & stKombTKtxtC)
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_C, loRadPsb) = snKombPrAS_specC
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_C, loRadPsb) = snBooMnovC
                .SR_A(EnumRadZapSuB.stBooRozd_TypKurID_D, loRadPsb) = CStr(enTK3)
                .SR_A(EnumRadZapSuB.stBooRozd_StavCasBookKey_D, loRadPsb) = IIf(enTK3 <= -1, "---", stKombBooTxtD & stKombTKtxtD)
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2_D, loRadPsb) = snKombPrAS_specD
                .SR_A(EnumRadZapSuB.stBooRozd_KurzDou2puv_D, loRadPsb) = snBooMnovD
                ' The first Tenk column receives the variant code, which separates these rows
                ' from the base row, where it is empty.
                .SR_A(EnumRadZapSuB.stBooRozd_Tenk01S, loRadPsb) = stZkrKomb : .SR_A(EnumRadZapSuB.stBooRozd_Tenk02S, loRadPsb) = ""
                .SR_A(EnumRadZapSuB.stBooRozd_Tenk03S, loRadPsb) = "" : .SR_A(EnumRadZapSuB.stBooRozd_Tenk04S, loRadPsb) = ""
              End With
            End If

            enTK0 = FcePreferredSHOW(enTK0) : enTK1 = FcePreferredSHOW(enTK1)
            enTK2 = FcePreferredSHOW(enTK2) : enTK3 = FcePreferredSHOW(enTK3)

            If enSKTS_PRVNItypKurzuSav = enSubKombTypSaz_Rezim.enSKTS_PRVNI_TypKurzuVcetKoefZlod Then
              ' The database row carries both the variant's coefficient text and the base
              ' coefficient text, plus the variant code.
              Call My.Forms.frmMDIvstuKoKu.KombTypSazTableAdapter.InsertQueryZX("", enTK0, FceTypKurText(enTK0), snKombPrAS_specA, enTK1, FceTypKurText(enTK1), snKombPrAS_specB, enTK2, IIf(enTK2 <= 0, "---", FceTypKurText(enTK2)), snKombPrAS_specC, enTK3, IIf(enTK3 <= 0, "---", FceTypKurText(enTK3)), snKombPrAS_specD, "", "???", stKoefZlodKomb4txt, stTabTipKoefZlodBase4txt, stZkrKomb)
            End If
          End If

        Next

      End If

    Else

      Dim bProUMB0_TypKurv1vpaktOP As String
      If shTypKurzuPRVsav >= 0 Then
        ' A non-negative shTypKurzuPRVsav between 3 and 35 accepts every combination. Any other
        ' non-negative value accepts it only when a leg equals that value, or when the value is
        ' 0 or 1.
        If shTypKurzuPRVsav >= 3 And shTypKurzuPRVsav <= 35 Then bProUMB0_TypKurv1vpaktOP = True Else bProUMB0_TypKurv1vpaktOP = (enTK0 = shTypKurzuPRVsav Or enTK1 = shTypKurzuPRVsav Or enTK2 = shTypKurzuPRVsav Or enTK3 = shTypKurzuPRVsav Or shTypKurzuPRVsav = 0 Or shTypKurzuPRVsav = 1)
      Else
        ' With a negative value, the combination passes unless a leg other than the one at
        ' position sh_Ind03sav differs from the saved leg. The ElseIf chain stops at the first
        ' mismatch.
        bProUMB0_TypKurv1vpaktOP = True
        If sh_Ind03sav <> 0 And enTK0 <> enTK0sav Then
          bProUMB0_TypKurv1vpaktOP = False
        ElseIf sh_Ind03sav <> 1 And enTK1 <> enTK1sav Then
          bProUMB0_TypKurv1vpaktOP = False
        ElseIf sh_Ind03sav <> 2 And enTK2 <> enTK2sav Then
          bProUMB0_TypKurv1vpaktOP = False
        ElseIf sh_Ind03sav <> 3 And enTK3 <> enTK3sav Then
          bProUMB0_TypKurv1vpaktOP = False
        End If

        If bProUMB0_TypKurv1vpaktOP Then
          Dim stPomAddTxt As String = ""
          ' Records the new type of the leg at position sh_Ind03sav when both it and the saved
          ' type are above 0 and they differ. For example, if leg B changes from 9 to 12, "12|"
          ' is appended, but only if "|12|" is not already in the list.
          If sh_Ind03sav = 0 Then If enTK0 > 0 And enTK0sav > 0 And enTK0 <> enTK0sav Then stPomAddTxt = CStr(enTK0) & "|"
          If sh_Ind03sav = 1 Then If enTK1 > 0 And enTK1sav > 0 And enTK1 <> enTK1sav Then stPomAddTxt = CStr(enTK1) & "|"
          If sh_Ind03sav = 2 Then If enTK2 > 0 And enTK2sav > 0 And enTK2 <> enTK2sav Then stPomAddTxt = CStr(enTK2) & "|"
          If sh_Ind03sav = 3 Then If enTK3 > 0 And enTK3sav > 0 And enTK3 <> enTK3sav Then stPomAddTxt = CStr(enTK3) & "|"
          If stPomAddTxt <> "" Then If InStr(stTypKur_NAHRsav, "|" & stPomAddTxt) = 0 Then stTypKur_NAHRsav = stTypKur_NAHRsav & stPomAddTxt
        End If
      End If

      If shTypKurzuPRVsav < 0 OrElse bProUMB0_TypKurv1vpaktOP Then

        ' The saved leg types are cleared here and are set again at the end of the call.
        arEnTksav(0) = CType(-1, ENtk) : arEnTksav(1) = CType(-1, ENtk) : arEnTksav(2) = CType(-1, ENtk) : arEnTksav(3) = CType(-1, ENtk)
        Dim stSubKomb_ver As String = "|" & CStr(enTK0) & "," & CStr(enTK1) & "," & CStr(enTK2) & "," & CStr(enTK3) & "|"
        ' A combination whose original types were already listed adds nothing. It triggers Stop
        ' only when boVyvojProstr is set.
        If InStr(stSeznKombOrigSuBe, stSubKomb_ver, CompareMethod.Text) > 0 Then
          If boVyvojProstr Then Stop
        Else
          stSeznKombOrigSuBe = stSeznKombOrigSuBe & Mid(stSubKomb_ver, 2)

          Dim enTKshowPom As ENtk
          ' Each used leg is resolved through FceDejBaseShowTypKurViceEX into its base type. An
          ' unused leg keeps its -1.
          Dim enTKorigA As ENtk = enTK0
          If enTK0 > -1 Then FceDejBaseShowTypKurViceEX(enTK0, enTKorigA, enTKshowPom, -1, -1, -1)
          Dim enTKorigB As ENtk = enTK1
          If enTK1 > -1 Then FceDejBaseShowTypKurViceEX(enTK1, enTKorigB, enTKshowPom, -1, -1, -1)
          Dim enTKorigC As ENtk = enTK2
          If enTK2 > -1 Then FceDejBaseShowTypKurViceEX(enTK2, enTKorigC, enTKshowPom, -1, -1, -1)
          Dim enTKorigD As ENtk = enTK3
          If enTK3 > -1 Then FceDejBaseShowTypKurViceEX(enTK3, enTKorigD, enTKshowPom, -1, -1, -1)

          stSubKomb_ver = "|" & CStr(enTKorigA) & "," & CStr(enTKorigB) & "," & CStr(enTKorigC) & "," & CStr(enTKorigD) & "|"
          ' A second dedup on the base types: two different original combinations that resolve
          ' to the same base types yield only one row.
          If InStr(stSeznKombBaseSuBe, stSubKomb_ver, CompareMethod.Text) <= 0 Then

            stSeznKombBaseSuBe = stSeznKombBaseSuBe & Mid(stSubKomb_ver, 2)

            '+EK-PŘIDÁM DO SEZNAMU STRINGU BOOKIE:
            With wcTabPomSuBe

              Dim shPriorKom As Integer = 0 : Dim shKomCount As Integer = 0
              Dim enTKprioBase As ENtk : Dim enTKprioShow As ENtk

              ' Each used leg adds FceEnTkToPrio of the smallest of its base type, its show type
              ' and its own type, and also raises the leg count.
              If enTK0 > -1 Then shKomCount += 1 : FceDejBaseShowTypKurViceEX(enTK0, enTKprioBase, enTKprioShow, -1, -1, -1) : shPriorKom += FceEnTkToPrio(CType(Math.Min(CInt(enTKprioBase), Math.Min(CInt(enTKprioShow), CInt(enTK0))), ENtk)) '.Totiiž chci i vícestra
              If enTK1 > -1 Then shKomCount += 1 : FceDejBaseShowTypKurViceEX(enTK1, enTKprioBase, enTKprioShow, -1, -1, -1) : shPriorKom += FceEnTkToPrio(CType(Math.Min(CInt(enTKprioBase), Math.Min(CInt(enTKprioShow), CInt(enTK1))), ENtk)) '.Totiiž chci i vícestra
              If enTK2 > -1 Then shKomCount += 1 : FceDejBaseShowTypKurViceEX(enTK2, enTKprioBase, enTKprioShow, -1, -1, -1) : shPriorKom += FceEnTkToPrio(CType(Math.Min(CInt(enTKprioBase), Math.Min(CInt(enTKprioShow), CInt(enTK2))), ENtk)) '.Totiiž chci i vícestra
              If enTK3 > -1 Then shKomCount += 1 : FceDejBaseShowTypKurViceEX(enTK3, enTKprioBase, enTKprioShow, -1, -1, -1) : shPriorKom += FceEnTkToPrio(CType(Math.Min(CInt(enTKprioBase), Math.Min(CInt(enTKprioShow), CInt(enTK3))), ENtk)) '.Totiiž chci i vícestra

              ' Combinations of more than two legs whose score is above 3 are pushed back by 200
              ' per extra leg. For example, four legs scoring 10 end at 10 + 400 = 410.
              If shKomCount > 2 And shPriorKom > 3 Then shPriorKom += (200 * (shKomCount - 2))

              ' The new row becomes the current row through loAktRadSuBe. It stores the
              ' preferred show types, stREM_VYR, and the priority as four digits, for example
              ' "0410".
              .AddSR() : loAktRadSuBe = .CountSR() - 1
              .SR_A(0, loAktRadSuBe) = CStr(FcePreferredSHOW(enTK0))
              .SR_A(1, loAktRadSuBe) = CStr(FcePreferredSHOW(enTK1))
              .SR_A(2, loAktRadSuBe) = CStr(FcePreferredSHOW(enTK2))
              .SR_A(3, loAktRadSuBe) = CStr(FcePreferredSHOW(enTK3))
              .SR_A(4, loAktRadSuBe) = stREM_VYR
              .SR_A(5, loAktRadSuBe) = Format(shPriorKom, "0000")
            End With

          End If
        End If

      End If

    End If 'enTry-if!

    ' Saves the leg types for the next call's comparison. Any Exit Sub above skips this line and
    ' leaves the previous values in place. After the first path, the saved values are the
    ' converted types left by the last write.
    arEnTksav(0) = enTK0 : arEnTksav(1) = enTK1 : arEnTksav(2) = enTK2 : arEnTksav(3) = enTK3

  End Sub

#End Region 'SubRadSuBe()

End Module
