Partial Module modKurzyRutiny

  ''' <summary>
  ''' Upper bound on the numeric value of ENtk for the score bet types. FceKurzN_WAY compares the
  ''' enum's underlying number against it, so the numbering of ENtk matters here, unlike in
  ''' FceTypKurText, which matches members by name.
  ''' </summary>
  Public Const shTypKursuSco_do As Integer = 35                   'poslední ze skóre
  ''' <summary>
  ''' Lower bound of a numeric ENtk band that FceKurzN_WAY gives 3 prices. The band is inclusive
  ''' with shTypKursuHan3do.
  ''' </summary>
  Public Const shTypKursuHan3od As Integer = 44                   'první z handicap 3
  ''' <summary>
  ''' Inclusive upper bound of that band. From 44 to 115 it covers 72 consecutive enum values, so
  ''' moving either constant changes which types report 3 prices.
  ''' </summary>
  Public Const shTypKursuHan3do As Integer = 115                 'poslední z handicap 3

  ''' <summary>
  ''' Returns the number of prices for a bet type. It starts from 2 and lets each matching range
  ''' check overwrite that value. The ranges do not overlap, so at most one check fires and their
  ''' order does not matter. Score types return 255, which is the largest Byte value. Examples: 40
  ''' gives 3, 41 gives 2, and 183 gives 2 unless boProfi is True, in which case it gives 3.
  ''' </summary>
  Public Function FceKurzN_WAY(ByVal enTYP_KUR As ENtk) As Byte

    '-----------------------------------------------------------
    'vrací počet kurzů v rozšíření na tomto typu sázky
    '-----------------------------------------------------------
    Dim bTmp As Byte = 2                                        'defaultní stav
    ' Every value at or below 35 takes 255, including 0 and any lower value. Values 36, 37 and 41
    ' to 43 match no check and keep the default of 2.
    If enTYP_KUR <= shTypKursuSco_do Then bTmp = 255            'celé skóre
    ' This band is given as literals rather than module constants, so it holds exactly the three
    ' values 38, 39 and 40.
    If enTYP_KUR >= 38 AndAlso enTYP_KUR <= 40 Then bTmp = 3
    If enTYP_KUR >= shTypKursuHan3od AndAlso enTYP_KUR <= shTypKursuHan3do Then bTmp = 3
    ' The extra three-price bands apply only while the module-level flag boProfi is True, so one
    ' bet type can return 2 or 3 depending on that flag. Each band is three values wide. Bands
    ' start every 10 values from 182 to 242, then every 6 values from 248 to 262. A value between
    ' bands, such as 185 or 247, keeps 2.
    If boProfi = True Then
      If enTYP_KUR >= 182 AndAlso enTYP_KUR <= 184 Then bTmp = 3     'pp&pp
      If enTYP_KUR >= 192 AndAlso enTYP_KUR <= 194 Then bTmp = 3     'pp1&pp
      If enTYP_KUR >= 202 AndAlso enTYP_KUR <= 204 Then bTmp = 3     'pp2&pp
      If enTYP_KUR >= 212 AndAlso enTYP_KUR <= 214 Then bTmp = 3     'pp/1&pp
      If enTYP_KUR >= 222 AndAlso enTYP_KUR <= 224 Then bTmp = 3     'pp/2&pp
      If enTYP_KUR >= 232 AndAlso enTYP_KUR <= 234 Then bTmp = 3     'pp2/1&pp
      If enTYP_KUR >= 242 AndAlso enTYP_KUR <= 244 Then bTmp = 3     'pp1/2&pp
      If enTYP_KUR >= 248 AndAlso enTYP_KUR <= 250 Then bTmp = 3     'f1/2&pp
      If enTYP_KUR >= 254 AndAlso enTYP_KUR <= 256 Then bTmp = 3     'f2/1&pp
      If enTYP_KUR >= 260 AndAlso enTYP_KUR <= 262 Then bTmp = 3     '1/2&pp
    End If
    ' The result is always 2, 3 or 255.
    Return bTmp
  End Function

  ''' <summary>
  ''' Maps each ENtk member to a short fixed display label. Most labels are constant strings. The
  ''' simple tips and the half-time tips depend on the current language in enJazykAkt, which is read
  ''' on every call, so the same type can give different text after the language changes. The
  ''' function never returns Nothing, because the Case Else branch covers every unmatched value.
  ''' </summary>
  Public Function FceTypKurText(ByVal enTYP_KUR As ENtk) As String

    '-----------------------------------------------------------
    'vrací text typu kurzu
    '-----------------------------------------------------------
    Dim sTmp As String
    ' Cases match members by name, so the labels stay correct even if ENtk is renumbered. Only
    ' FceKurzN_WAY relies on the numeric order.
    Select Case enTYP_KUR
      'konkrétní skóre z rozhraní pro rozřazení
      Case ENtk.enSco0k0N : sTmp = "sco#0:0"
      ' These members are marked with a # after sco to tell them apart from the plain score
      ' members that follow, for example sco#1:2 versus sco1:2. Both groups cover only scores from
      ' 0:0 to 3:3, which is 16 cases each.
      Case ENtk.enSco0k1N : sTmp = "sco#0:1"
      Case ENtk.enSco0k2N : sTmp = "sco#0:2"
      Case ENtk.enSco0k3N : sTmp = "sco#0:3"
      Case ENtk.enSco1k0N : sTmp = "sco#1:0"
      Case ENtk.enSco1k1N : sTmp = "sco#1:1"
      Case ENtk.enSco1k2N : sTmp = "sco#1:2"
      Case ENtk.enSco1k3N : sTmp = "sco#1:3"
      Case ENtk.enSco2k0N : sTmp = "sco#2:0"
      Case ENtk.enSco2k1N : sTmp = "sco#2:1"
      Case ENtk.enSco2k2N : sTmp = "sco#2:2"
      Case ENtk.enSco2k3N : sTmp = "sco#2:3"
      Case ENtk.enSco3k0N : sTmp = "sco#3:0"
      Case ENtk.enSco3k1N : sTmp = "sco#3:1"
      Case ENtk.enSco3k2N : sTmp = "sco#3:2"
      Case ENtk.enSco3k3N : sTmp = "sco#3:3"
        'klasická pole skóre
      Case ENtk.enSco0k0 : sTmp = "sco0:0"
      ' Only the 16 scores up to 3 goals per side have their own label. Any other score is meant
      ' to go through enScoJin.
      Case ENtk.enSco0k1 : sTmp = "sco0:1"
      Case ENtk.enSco0k2 : sTmp = "sco0:2"
      Case ENtk.enSco0k3 : sTmp = "sco0:3"
      Case ENtk.enSco1k0 : sTmp = "sco1:0"
      Case ENtk.enSco1k1 : sTmp = "sco1:1"
      Case ENtk.enSco1k2 : sTmp = "sco1:2"
      Case ENtk.enSco1k3 : sTmp = "sco1:3"
      Case ENtk.enSco2k0 : sTmp = "sco2:0"
      Case ENtk.enSco2k1 : sTmp = "sco2:1"
      Case ENtk.enSco2k2 : sTmp = "sco2:2"
      Case ENtk.enSco2k3 : sTmp = "sco2:3"
      Case ENtk.enSco3k0 : sTmp = "sco3:0"
      Case ENtk.enSco3k1 : sTmp = "sco3:1"
      Case ENtk.enSco3k2 : sTmp = "sco3:2"
      Case ENtk.enSco3k3 : sTmp = "sco3:3"
      ' This is the catch-all score type, with the text scoOTH rather than a numeric score.
      Case ENtk.enScoJin : sTmp = "scoOTH"
        'základní tipy
      Case ENtk.enKon1 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "1"
      ' IIf evaluates both branches and returns Object, and the & operator turns the result into a
      ' string. Only German switches the prefix to Tipp, and every other language uses tip. For
      ' example, enKon0 gives TippX in German and tipX otherwise.
      Case ENtk.enKon0 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "X"
      Case ENtk.enKon2 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "2"
      Case ENtk.enKon10 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "1X"
      Case ENtk.enKon02 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "X2"
      Case ENtk.enKon12 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "12"
        'handicap
      Case ENtk.enKonH101 : sTmp = "han1:0 &1"
      ' Handicap labels have the form han with the goal start, a space, & and the outcome, where
      ' the outcome is one of 1, 1X, X, X2, 12 or 2. There are six outcomes for each of twelve
      ' starts, from 1:0 and 0:1 up to 6:0 and 0:6, which makes 72 labels in all.
      Case ENtk.enKonH1010 : sTmp = "han1:0 &1X"
      Case ENtk.enKonH100 : sTmp = "han1:0 &X"
      Case ENtk.enKonH1002 : sTmp = "han1:0 &X2"
      Case ENtk.enKonH1012 : sTmp = "han1:0 &12"
      Case ENtk.enKonH102 : sTmp = "han1:0 &2"
      Case ENtk.enKonH011 : sTmp = "han0:1 &1"
      Case ENtk.enKonH0110 : sTmp = "han0:1 &1X"
      Case ENtk.enKonH010 : sTmp = "han0:1 &X"
      Case ENtk.enKonH0102 : sTmp = "han0:1 &X2"
      Case ENtk.enKonH0112 : sTmp = "han0:1 &12"
      Case ENtk.enKonH012 : sTmp = "han0:1 &2"
      Case ENtk.enKonH021 : sTmp = "han0:2 &1"
      Case ENtk.enKonH0210 : sTmp = "han0:2 &1X"
      Case ENtk.enKonH020 : sTmp = "han0:2 &X"
      Case ENtk.enKonH0202 : sTmp = "han0:2 &X2"
      Case ENtk.enKonH0212 : sTmp = "han0:2 &12"
      Case ENtk.enKonH022 : sTmp = "han0:2 &2"
      Case ENtk.enKonH201 : sTmp = "han2:0 &1"
      Case ENtk.enKonH2010 : sTmp = "han2:0 &1X"
      Case ENtk.enKonH200 : sTmp = "han2:0 &X"
      Case ENtk.enKonH2002 : sTmp = "han2:0 &X2"
      Case ENtk.enKonH2012 : sTmp = "han2:0 &12"
      Case ENtk.enKonH202 : sTmp = "han2:0 &2"
      Case ENtk.enKonH031 : sTmp = "han0:3 &1"
      Case ENtk.enKonH0310 : sTmp = "han0:3 &1X"
      Case ENtk.enKonH030 : sTmp = "han0:3 &X"
      Case ENtk.enKonH0302 : sTmp = "han0:3 &X2"
      Case ENtk.enKonH0312 : sTmp = "han0:3 &12"
      Case ENtk.enKonH032 : sTmp = "han0:3 &2"
      Case ENtk.enKonH301 : sTmp = "han3:0 &1"
      Case ENtk.enKonH3010 : sTmp = "han3:0 &1X"
      Case ENtk.enKonH300 : sTmp = "han3:0 &X"
      Case ENtk.enKonH3002 : sTmp = "han3:0 &X2"
      Case ENtk.enKonH3012 : sTmp = "han3:0 &12"
      Case ENtk.enKonH302 : sTmp = "han3:0 &2"
      Case ENtk.enKonH041 : sTmp = "han0:4 &1"
      Case ENtk.enKonH0410 : sTmp = "han0:4 &1X"
      Case ENtk.enKonH040 : sTmp = "han0:4 &X"
      Case ENtk.enKonH0402 : sTmp = "han0:4 &X2"
      Case ENtk.enKonH0412 : sTmp = "han0:4 &12"
      Case ENtk.enKonH042 : sTmp = "han0:4 &2"
      Case ENtk.enKonH401 : sTmp = "han4:0 &1"
      Case ENtk.enKonH4010 : sTmp = "han4:0 &1X"
      Case ENtk.enKonH400 : sTmp = "han4:0 &X"
      Case ENtk.enKonH4002 : sTmp = "han4:0 &X2"
      Case ENtk.enKonH4012 : sTmp = "han4:0 &12"
      Case ENtk.enKonH402 : sTmp = "han4:0 &2"
      Case ENtk.enKonH051 : sTmp = "han0:5 &1"
      Case ENtk.enKonH0510 : sTmp = "han0:5 &1X"
      Case ENtk.enKonH050 : sTmp = "han0:5 &X"
      Case ENtk.enKonH0502 : sTmp = "han0:5 &X2"
      Case ENtk.enKonH0512 : sTmp = "han0:5 &12"
      Case ENtk.enKonH052 : sTmp = "han0:5 &2"
      Case ENtk.enKonH501 : sTmp = "han5:0 &1"
      Case ENtk.enKonH5010 : sTmp = "han5:0 &1X"
      Case ENtk.enKonH500 : sTmp = "han5:0 &X"
      Case ENtk.enKonH5002 : sTmp = "han5:0 &X2"
      Case ENtk.enKonH5012 : sTmp = "han5:0 &12"
      Case ENtk.enKonH502 : sTmp = "han5:0 &2"
      Case ENtk.enKonH061 : sTmp = "han0:6 &1"
      Case ENtk.enKonH0610 : sTmp = "han0:6 &1X"
      Case ENtk.enKonH060 : sTmp = "han0:6 &X"
      Case ENtk.enKonH0602 : sTmp = "han0:6 &X2"
      Case ENtk.enKonH0612 : sTmp = "han0:6 &12"
      Case ENtk.enKonH062 : sTmp = "han0:6 &2"
      Case ENtk.enKonH601 : sTmp = "han6:0 &1"
      Case ENtk.enKonH6010 : sTmp = "han6:0 &1X"
      Case ENtk.enKonH600 : sTmp = "han6:0 &X"
      Case ENtk.enKonH6002 : sTmp = "han6:0 &X2"
      Case ENtk.enKonH6012 : sTmp = "han6:0 &12"
      Case ENtk.enKonH602 : sTmp = "han6:0 &2"
        'asijský handicap
      Case ENtk.enKonH00_1 : sTmp = "asi0:0 _1"
      ' Asian handicap labels have the form asi with the line, a space, an underscore and side 1
      ' or 2, giving two labels per line. Fractional lines are written as literal text with a
      ' decimal comma, such as 0,5. They are not formatted by culture, so the text is the same in
      ' every locale.
      Case ENtk.enKonH00_2 : sTmp = "asi0:0 _2"
      Case ENtk.enKonH0a_1 : sTmp = "asi0:0,5 _1"
      Case ENtk.enKonH0a_2 : sTmp = "asi0:0,5 _2"
      Case ENtk.enKonHa0_1 : sTmp = "asi0,5:0 _1"
      Case ENtk.enKonHa0_2 : sTmp = "asi0,5:0 _2"
      Case ENtk.enKonH01_1 : sTmp = "asi0:1 _1"
      Case ENtk.enKonH01_2 : sTmp = "asi0:1 _2"
      Case ENtk.enKonH10_1 : sTmp = "asi1:0 _1"
      Case ENtk.enKonH10_2 : sTmp = "asi1:0 _2"
      Case ENtk.enKonH0b_1 : sTmp = "asi0:1,5 _1"
      Case ENtk.enKonH0b_2 : sTmp = "asi0:1,5 _2"
      Case ENtk.enKonHb0_1 : sTmp = "asi1,5:0 _1"
      Case ENtk.enKonHb0_2 : sTmp = "asi1,5:0 _2"
      Case ENtk.enKonH02_1 : sTmp = "asi0:2 _1"
      Case ENtk.enKonH02_2 : sTmp = "asi0:2 _2"
      Case ENtk.enKonH20_1 : sTmp = "asi2:0 _1"
      Case ENtk.enKonH20_2 : sTmp = "asi2:0 _2"
      Case ENtk.enKonH0c_1 : sTmp = "asi0:2,5 _1"
      Case ENtk.enKonH0c_2 : sTmp = "asi0:2,5 _2"
      Case ENtk.enKonHc0_1 : sTmp = "asi2,5:0 _1"
      Case ENtk.enKonHc0_2 : sTmp = "asi2,5:0 _2"
      Case ENtk.enKonH03_1 : sTmp = "asi0:3 _1"
      Case ENtk.enKonH03_2 : sTmp = "asi0:3 _2"
      Case ENtk.enKonH30_1 : sTmp = "asi3:0 _1"
      Case ENtk.enKonH30_2 : sTmp = "asi3:0 _2"
      Case ENtk.enKonH04_1 : sTmp = "asi0:4 _1"
      Case ENtk.enKonH04_2 : sTmp = "asi0:4 _2"
      Case ENtk.enKonH40_1 : sTmp = "asi4:0 _1"
      Case ENtk.enKonH40_2 : sTmp = "asi4:0 _2"
      Case ENtk.enKonH05_1 : sTmp = "asi0:5 _1"
      Case ENtk.enKonH05_2 : sTmp = "asi0:5 _2"
      Case ENtk.enKonH50_1 : sTmp = "asi5:0 _1"
      Case ENtk.enKonH50_2 : sTmp = "asi5:0 _2"
      Case ENtk.enKonH06_1 : sTmp = "asi0:6 _1"
      Case ENtk.enKonH06_2 : sTmp = "asi0:6 _2"
      Case ENtk.enKonH60_1 : sTmp = "asi6:0 _1"
      Case ENtk.enKonH60_2 : sTmp = "asi6:0 _2"
      ' The quarter lines (0,25, 0,75 and so on) are listed after the whole and half lines.
      ' Because each case names a single member, their position in the Select does not affect
      ' which label is chosen.
      Case ENtk.enKonH0p_1 : sTmp = "asi0:0,25 _1"
      Case ENtk.enKonH0p_2 : sTmp = "asi0:0,25 _2"
      Case ENtk.enKonHp0_1 : sTmp = "asi0,25:0 _1"
      Case ENtk.enKonHp0_2 : sTmp = "asi0,25:0 _2"
      Case ENtk.enKonH0q_1 : sTmp = "asi0:0,75 _1"
      Case ENtk.enKonH0q_2 : sTmp = "asi0:0,75 _2"
      Case ENtk.enKonHq0_1 : sTmp = "asi0,75:0 _1"
      Case ENtk.enKonHq0_2 : sTmp = "asi0,75:0 _2"
      Case ENtk.enKonH0r_1 : sTmp = "asi0:1,25 _1"
      Case ENtk.enKonH0r_2 : sTmp = "asi0:1,25 _2"
      Case ENtk.enKonHr0_1 : sTmp = "asi1,25:0 _1"
      Case ENtk.enKonHr0_2 : sTmp = "asi1,25:0 _2"
      Case ENtk.enKonH0s_1 : sTmp = "asi0:1,75 _1"
      Case ENtk.enKonH0s_2 : sTmp = "asi0:1,75 _2"
      Case ENtk.enKonHs0_1 : sTmp = "asi1,75:0 _1"
      Case ENtk.enKonHs0_2 : sTmp = "asi1,75:0 _2"
      Case ENtk.enKonH0t_1 : sTmp = "asi0:2,25 _1"
      Case ENtk.enKonH0t_2 : sTmp = "asi0:2,25 _2"
      Case ENtk.enKonHt0_1 : sTmp = "asi2,25:0 _1"
      Case ENtk.enKonHt0_2 : sTmp = "asi2,25:0 _2"
      Case ENtk.enKonH0u_1 : sTmp = "asi0:2,75 _1"
      Case ENtk.enKonH0u_2 : sTmp = "asi0:2,75 _2"
      Case ENtk.enKonHu0_1 : sTmp = "asi2,75:0 _1"
      Case ENtk.enKonHu0_2 : sTmp = "asi2,75:0 _2"
        'poločas
      Case ENtk.enKonP1 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "1 |1/2"
      ' Half-time tips reuse the language-dependent prefix and append a space, a bar and 1/2. For
      ' example, enKonP2 in German gives Tipp2 |1/2.
      Case ENtk.enKonP2 : sTmp = IIf(enJazykAkt = enJazyk.enJazykDE, "Tipp", "tip") & "2 |1/2"
        'góly
      Case ENtk.enGoalsM0p : sTmp = "goals<0,5"
      ' Goal-total labels show the comparison after the word goals, followed by the line with a
      ' decimal comma. Whole-number lines with < or > carry an underscore after the sign, as in
      ' goals<_1, while the = and <> variants do not, as in goals=1 and goals<>1. The 0 line has
      ' only the 0,5 and 0,75 variants.
      Case ENtk.enGoalsV0p : sTmp = "goals>0,5"
      Case ENtk.enGoalsM0t : sTmp = "goals<0,75"
      Case ENtk.enGoalsV0t : sTmp = "goals>0,75"
      Case ENtk.enGoalsM1_ : sTmp = "goals<_1"
      Case ENtk.enGoalsR1_ : sTmp = "goals=1"
      Case ENtk.enGoalsV1_ : sTmp = "goals>_1"
      Case ENtk.enGoalsM1c : sTmp = "goals<1,25"
      Case ENtk.enGoalsV1c : sTmp = "goals>1,25"
      Case ENtk.enGoalsM1p : sTmp = "goals<1,5"
      Case ENtk.enGoalsV1p : sTmp = "goals>1,5"
      Case ENtk.enGoalsM1t : sTmp = "goals<1,75"
      Case ENtk.enGoalsV1t : sTmp = "goals>1,75"
      Case ENtk.enGoalsN1_ : sTmp = "goals<>1"
      Case ENtk.enGoalsM2_ : sTmp = "goals<_2"
      Case ENtk.enGoalsR2_ : sTmp = "goals=2"
      Case ENtk.enGoalsV2_ : sTmp = "goals>_2"
      Case ENtk.enGoalsM2c : sTmp = "goals<2,25"
      Case ENtk.enGoalsV2c : sTmp = "goals>2,25"
      Case ENtk.enGoalsM2p : sTmp = "goals<2,5"
      Case ENtk.enGoalsV2p : sTmp = "goals>2,5"
      Case ENtk.enGoalsM2t : sTmp = "goals<2,75"
      Case ENtk.enGoalsV2t : sTmp = "goals>2,75"
      Case ENtk.enGoalsN2_ : sTmp = "goals<>2"
      Case ENtk.enGoalsM3_ : sTmp = "goals<_3"
      Case ENtk.enGoalsR3_ : sTmp = "goals=3"
      Case ENtk.enGoalsV3_ : sTmp = "goals>_3"
      Case ENtk.enGoalsM3c : sTmp = "goals<3,25"
      Case ENtk.enGoalsV3c : sTmp = "goals>3,25"
      Case ENtk.enGoalsM3p : sTmp = "goals<3,5"
      Case ENtk.enGoalsV3p : sTmp = "goals>3,5"
      Case ENtk.enGoalsM3t : sTmp = "goals<3,75"
      Case ENtk.enGoalsV3t : sTmp = "goals>3,75"
      Case ENtk.enGoalsN3_ : sTmp = "goals<>3"
      Case ENtk.enGoalsM4_ : sTmp = "goals<_4"
      Case ENtk.enGoalsR4_ : sTmp = "goals=4"
      Case ENtk.enGoalsV4_ : sTmp = "goals>_4"
      Case ENtk.enGoalsM4c : sTmp = "goals<4,25"
      Case ENtk.enGoalsV4c : sTmp = "goals>4,25"
      Case ENtk.enGoalsM4p : sTmp = "goals<4,5"
      Case ENtk.enGoalsV4p : sTmp = "goals>4,5"
      Case ENtk.enGoalsM4t : sTmp = "goals<4,75"
      Case ENtk.enGoalsV4t : sTmp = "goals>4,75"
      Case ENtk.enGoalsN4_ : sTmp = "goals<>4"
      Case ENtk.enGoalsM5_ : sTmp = "goals<_5"
      Case ENtk.enGoalsR5_ : sTmp = "goals=5"
      Case ENtk.enGoalsV5_ : sTmp = "goals>_5"
      Case ENtk.enGoalsM5c : sTmp = "goals<5,25"
      Case ENtk.enGoalsV5c : sTmp = "goals>5,25"
      Case ENtk.enGoalsM5p : sTmp = "goals<5,5"
      Case ENtk.enGoalsV5p : sTmp = "goals>5,5"
      Case ENtk.enGoalsM5t : sTmp = "goals<5,75"
      Case ENtk.enGoalsV5t : sTmp = "goals>5,75"
      Case ENtk.enGoalsN5_ : sTmp = "goals<>5"
      Case ENtk.enGoalsM6_ : sTmp = "goals<_6"
      Case ENtk.enGoalsR6_ : sTmp = "goals=6"
      Case ENtk.enGoalsV6_ : sTmp = "goals>_6"
      Case ENtk.enGoalsM6c : sTmp = "goals<6,25"
      Case ENtk.enGoalsV6c : sTmp = "goals>6,25"
      Case ENtk.enGoalsM6p : sTmp = "goals<6,5"
      Case ENtk.enGoalsV6p : sTmp = "goals>6,5"
      Case ENtk.enGoalsM6t : sTmp = "goals<6,75"
      Case ENtk.enGoalsV6t : sTmp = "goals>6,75"
      Case ENtk.enGoalsN6_ : sTmp = "goals<>6"
      Case ENtk.enGoalsM7_ : sTmp = "goals<_7"
      Case ENtk.enGoalsR7_ : sTmp = "goals=7"
      Case ENtk.enGoalsV7_ : sTmp = "goals>_7"
      ' From 7 goals upward only the whole-number and ,5 lines have labels. There are no ,25 or
      ' ,75 variants here, so those members, if any exist, fall through to Case Else.
      Case ENtk.enGoalsM7p : sTmp = "goals<7,5"
      Case ENtk.enGoalsV7p : sTmp = "goals>7,5"
      Case ENtk.enGoalsN7_ : sTmp = "goals<>7"
      Case ENtk.enGoalsM8_ : sTmp = "goals<_8"
      Case ENtk.enGoalsR8_ : sTmp = "goals=8"
      Case ENtk.enGoalsV8_ : sTmp = "goals>_8"
      Case ENtk.enGoalsM8p : sTmp = "goals<8,5"
      Case ENtk.enGoalsV8p : sTmp = "goals>8,5"
      Case ENtk.enGoalsN8_ : sTmp = "goals<>8"
      Case ENtk.enGoalsM9_ : sTmp = "goals<_9"
      Case ENtk.enGoalsR9_ : sTmp = "goals=9"
      Case ENtk.enGoalsV9_ : sTmp = "goals>_9"
      Case ENtk.enGoalsM9p : sTmp = "goals<9,5"
      Case ENtk.enGoalsV9p : sTmp = "goals>9,5"
      Case ENtk.enGoalsN9_ : sTmp = "goals<>9"
      ' Goal-range labels join the two goal counts with a hyphen and no spaces, as in goals1-2.
      Case ENtk.enGoals1_2 : sTmp = "goals1-2"
      Case ENtk.enGoals2_3 : sTmp = "goals2-3"
      Case ENtk.enGoals3_4 : sTmp = "goals3-4"
        'zbytek
      Case Else : sTmp = "???"
    End Select
    ' Any value without its own case returns ???, including values that are not named members of
    ' ENtk. Callers can therefore always use the result without a null check.
    Return sTmp
  End Function

End Module
