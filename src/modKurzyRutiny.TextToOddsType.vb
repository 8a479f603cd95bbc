Partial Module modKurzyRutiny
    ''' <summary>
    ''' Maps a market code to an ENtk value by dispatching on its first three characters (SCO, TIP,
    ''' HAN, ASI, GOA) and decoding the rest. Every branch either assigns a code or leaves the
    ''' result at 0, so callers can treat 0 as not recognised. Surrounding spaces are trimmed, but
    ''' no inner whitespace is removed, so the rest must match the literal cases exactly.
    ''' </summary>
    Function FceTextToTypKur(ByVal stTEXT As String) As ENtk
        Dim stPomText As String
        Dim stPomOther As String
        Dim stPrefix As String = ""
        ' Reused in both the HAN and ASI branches to hold the position of the separator. A value
        ' of 0 from InStr means the separator is absent.
        Dim iMNpos As Short                    '(pozice mezery a ampersandu v kodu - celek IX&N)
        ' Offset of the outcome inside a block of codes: 0 to 5 for HAN outcomes and 0 to 1 for
        ' ASI sides. The value one past the range (6 or 2) marks an unknown suffix and blocks the
        ' lookup of the line.
        Dim shPresnost As Byte
        ' Text after the separator (the outcome part), compared without trimming.
        Dim stPomNN As String

        ' Default result; every path that recognises nothing leaves this 0 in place.
        FceTextToTypKur = 0
        ' Upper-casing here is what lets lowercase input such as "goals<2,5" match the upper-case
        ' literals below.
        stTEXT = Trim(stTEXT).ToUpper

        ' Input shorter than three characters cannot equal any prefix, so it falls to Case Else.
        stPomText = Mid$(stTEXT, 1, 3)
        stPomOther = Mid$(stTEXT, 4)

        Select Case stPomText

            Case "SCO"              'prefix="SCO"

                ' OTH and JIN both select the catch-all "other score" code. The check runs before
                ' digit parsing, so these words are never read as a score.
                If Mid(stPomOther, 1, 3).ToUpper = "OTH" Or Mid(stPomOther, 1, 3).ToUpper = "JIN" Then
                    FceTextToTypKur = ENtk.enScoJin     '!!! Jiny skore !!!

                Else        'skore 1:0, 1:1, 0:1, 2:1, 1:2 .....

                    'INTORNI POCET GOLU :   0-0,   1-1,   2-2,   3-3
                    'VYHRA DOMACI:        1-0,  2-1,  3-2,  4-3
                    'VYHRA HOSTE                0-1,  1-2,  2-3,  3-4

                    Dim shDomaciGoly As Short           'POCET DOMACICH GOLU (0-X)
                    Dim shHosteGoly As Short            'POCET HOSTICICH GOLU (X-0)
                    Dim bkvryka As Boolean

                    ' A leading '#' selects the lower set of score codes by removing the +16
                    ' offset below. It is stripped so that the digits are read at the same
                    ' positions in both forms.
                    bkvryka = (Mid$(stPomOther, 1, 1) = "#")            '... ("KVRYKA")
                    If bkvryka Then stPomOther = Mid$(stPomOther, 2)

                    ' Home goals come from character 1 and away goals from character 3. Character
                    ' 2 is never checked, so "1:2", "1-2" and "1x2" parse alike, and only
                    ' single-digit scores are read.
                    modDataRutiny.FceShortTryParseOK(Mid$(stPomOther, 1, 1), shDomaciGoly, -1)
                    modDataRutiny.FceShortTryParseOK(Mid$(stPomOther, 3, 1), shHosteGoly, -1)

                    ' Only scores with both sides between 0 and 3 get a code; anything else leaves
                    ' 0.
                    If shDomaciGoly >= 0 And shDomaciGoly <= 3 And shHosteGoly >= 0 And shHosteGoly <= 3 Then

                        Select Case shDomaciGoly
                            Case 0      'domaci: 0 GOLU

                                ' The four home-goal cases amount to 3 + 4*home + away, giving
                                ' 3..18 with '#' and 19..34 without. E.g. "SCO2:1" gives 11 + 1 +
                                ' 16 = 28, and "SCO#2:1" gives 12.
                                FceTextToTypKur = 3 + shHosteGoly + IIf(bkvryka, 0, 16)
                            Case 1   'domaci: 1 GOL

                                FceTextToTypKur = 7 + shHosteGoly + IIf(bkvryka, 0, 16)
                            Case 2  'domaci: 2 GOLY

                                FceTextToTypKur = 11 + shHosteGoly + IIf(bkvryka, 0, 16)
                            Case 3  'domaci: 3 GOLY

                                FceTextToTypKur = 15 + shHosteGoly + IIf(bkvryka, 0, 16)
                            Case Else
                                stPrefix = "ScoX??"
                                If boVyvojProstr Then Stop
                        End Select

                    Else
                        ' Marker only; the result stays 0.
                        stPrefix = "Sco???"
                    End If
                End If

            Case "TIP"              'prefix="TIP"

                ' An optional 'P' after TIP is dropped, so "TIP1X" and "TIPP1X" map to the same
                ' code.
                If Mid$(stPomOther, 1, 1) = "P" Then stPomOther = Mid$(stPomOther, 2)

                Select Case stPomOther

                    Case "1"
                        FceTextToTypKur = ENtk.enKon1
                    Case "X"
                        FceTextToTypKur = ENtk.enKon0
                    Case "2"
                        FceTextToTypKur = ENtk.enKon2
                    Case "1X"
                        FceTextToTypKur = ENtk.enKon10
                    Case "X2"
                        FceTextToTypKur = ENtk.enKon02
                    Case "12"
                        FceTextToTypKur = ENtk.enKon12
                    ' Both spellings, with and without the space before '|', are accepted. Any
                    ' other spacing falls to Case Else and yields 0.
                    Case "1 |1/2", "1|1/2"
                        FceTextToTypKur = ENtk.enKonP1
                    Case "2 |1/2", "2|1/2"
                        FceTextToTypKur = ENtk.enKonP2
                    Case Else
                        stPrefix = "Tip???"
                End Select

            Case "HAN"

                ' HAN codes have the form handicap&outcome, e.g. "HAN0:2&X2". Without '&' nothing
                ' can be split, and the result stays 0.
                iMNpos = InStr(stPomOther, "&")
                If iMNpos = 0 Then                'chybi ampersand v kodu => neznamy tvar/typ kurzu!

                    stPrefix = "Han???"
                Else
                    ' The outcome part is taken verbatim after '&', while only the handicap part
                    ' is trimmed. A space after '&' therefore makes the outcome unknown.
                    stPomNN = Mid$(stPomOther, iMNpos + 1)
                    stPomOther = Trim$(Mid$(stPomOther, 1, iMNpos - 1))

                    ' Outcomes are numbered in the order 1, 1X, X, X2, 12, 2. This order fixes
                    ' their offset within each six-code handicap block.
                    Select Case stPomNN
                        Case "1"
                            shPresnost = 0
                        Case "1X"
                            shPresnost = 1
                        Case "X"
                            shPresnost = 2
                        Case "X2"
                            shPresnost = 3
                        Case "12"
                            shPresnost = 4
                        Case "2"
                            shPresnost = 5
                        Case Else
                            shPresnost = 6
                            stPrefix = "HanNN?"
                    End Select

                    'zjisteni a priprava vysledneho kodu kurzu:
                    If shPresnost < 6 Then
                        ' Each handicap owns six consecutive codes, and the result is the block
                        ' start plus the offset. E.g. "HAN0:2&X2" gives 56 + 3 = 59, and
                        ' "HAN3:0&1" gives 74 + 0 = 74. From level 2 upward, the 0:N block starts
                        ' six codes before the N:0 block. Only handicaps up to six goals are
                        ' recognised.
                        Select Case stPomOther
                            Case "1:0"
                                ' The 1:0 block starts at shTypKursuHan3od rather than at a
                                ' literal, so changing that constant moves only this block.
                                FceTextToTypKur = shTypKursuHan3od + shPresnost
                            Case "0:1"
                                FceTextToTypKur = 50 + shPresnost
                            Case "2:0"
                                FceTextToTypKur = 62 + shPresnost
                            Case "0:2"
                                FceTextToTypKur = 56 + shPresnost
                            Case "3:0"
                                FceTextToTypKur = 74 + shPresnost
                            Case "0:3"
                                FceTextToTypKur = 68 + shPresnost
                            Case "4:0"
                                FceTextToTypKur = 86 + shPresnost
                            Case "0:4"
                                FceTextToTypKur = 80 + shPresnost
                            Case "5:0"
                                FceTextToTypKur = 98 + shPresnost
                            Case "0:5"
                                FceTextToTypKur = 92 + shPresnost
                            Case "6:0"
                                FceTextToTypKur = 110 + shPresnost
                            Case "0:6"
                                FceTextToTypKur = 104 + shPresnost
                            Case Else
                                stPrefix = "Han??N"
                        End Select
                    End If
                End If

            Case "ASI"

                ' ASI codes use '_' as the separator, e.g. "ASI0:1,5_2". The part after it is the
                ' side (1 or 2), and the part before it is the Asian line.
                iMNpos = InStr(stPomOther, "_")
                If iMNpos = 0 Then                'chybi podtrzitko v kodu => neznamy tvar/typ kurzu!

                    stPrefix = "Asi???"
                Else
                    stPomNN = Mid$(stPomOther, iMNpos + 1)
                    stPomOther = Trim$(Mid$(stPomOther, 1, iMNpos - 1))

                    ' Only sides 1 and 2 are valid, giving offset 0 or 1. Anything else sets 2, so
                    ' no code is assigned.
                    Select Case stPomNN
                        Case "1"
                            shPresnost = 0
                        Case "2"
                            shPresnost = 1
                        Case Else
                            shPresnost = 2
                            stPrefix = "AsiNN?"
                    End Select

                    'zjisteni a priprava vysledneho kodu kurzu:
                    If shPresnost < 2 Then
                        ' Each line owns two consecutive codes (side 1, then side 2), so the
                        ' result is the pair start plus the offset; e.g. "ASI0:1,5_2" gives 126 +
                        ' 1 = 127. Lines use a decimal comma. Whole and half lines also accept
                        ' trailing-zero forms such as "0:1,00" or "0:0,50".
                        Select Case stPomOther
                            Case "0:0"
                                ' The 0:0 pair starts at shTypKursuAsi2od instead of a literal,
                                ' like the first HAN block.
                                FceTextToTypKur = shTypKursuAsi2od + shPresnost
                            Case "0:0,5", "0:0,50"
                                FceTextToTypKur = 118 + shPresnost
                            Case "0,5:0", "0,50:0"
                                FceTextToTypKur = 120 + shPresnost

                            Case "0:1", "0:1,0", "0:1,00"
                                FceTextToTypKur = 122 + shPresnost
                            Case "1:0", "1,0:0", "1,00:0"
                                FceTextToTypKur = 124 + shPresnost

                            Case "0:1,5", "0:1,50"
                                FceTextToTypKur = 126 + shPresnost
                            Case "1,5:0", "1,50:0"
                                FceTextToTypKur = 128 + shPresnost

                            Case "0:2", "0:2,0", "0:2,00"
                                FceTextToTypKur = 130 + shPresnost
                            Case "2:0", "2,0:0", "2,00:0"
                                FceTextToTypKur = 132 + shPresnost

                            Case "0:2,5", "0:2,50"
                                FceTextToTypKur = 134 + shPresnost
                            Case "2,5:0", "2,50:0"
                                FceTextToTypKur = 136 + shPresnost

                            Case "0:3", "0:3,0", "0:3,00"
                                FceTextToTypKur = 138 + shPresnost
                            Case "3:0", "3,0:0", "3,00:0"
                                FceTextToTypKur = 140 + shPresnost

                            ' There are no half lines above 2,5, so "0:3,5" and similar fall to
                            ' Case Else.
                            Case "0:4", "0:4,0", "0:4,00"
                                FceTextToTypKur = 142 + shPresnost
                            Case "4:0", "4,0:0", "4,00:0"
                                FceTextToTypKur = 144 + shPresnost

                            Case "0:5", "0:5,0", "0:5,00"
                                FceTextToTypKur = 146 + shPresnost
                            Case "5:0", "5,0:0", "5,00:0"
                                FceTextToTypKur = 148 + shPresnost

                            Case "0:6", "0:6,0", "0:6,00"
                                FceTextToTypKur = 150 + shPresnost
                            Case "6:0", "6,0:0", "6,00:0"
                                FceTextToTypKur = 152 + shPresnost

                            ' Quarter lines come after all whole and half lines, in pairs from 154
                            ' upward, and stop at 2,75. They must be written with exactly two
                            ' decimals.
                            Case "0:0,25"
                                FceTextToTypKur = 154 + shPresnost
                            Case "0,25:0"
                                FceTextToTypKur = 156 + shPresnost

                            Case "0:0,75"
                                FceTextToTypKur = 158 + shPresnost
                            Case "0,75:0"
                                FceTextToTypKur = 160 + shPresnost

                            Case "0:1,25"
                                FceTextToTypKur = 162 + shPresnost
                            Case "1,25:0"
                                FceTextToTypKur = 164 + shPresnost

                            Case "0:1,75"
                                FceTextToTypKur = 166 + shPresnost
                            Case "1,75:0"
                                FceTextToTypKur = 168 + shPresnost

                            Case "0:2,25"
                                FceTextToTypKur = 170 + shPresnost
                            Case "2,25:0"
                                FceTextToTypKur = 172 + shPresnost

                            Case "0:2,75"
                                FceTextToTypKur = 174 + shPresnost
                            Case "2,75:0"
                                FceTextToTypKur = 176 + shPresnost

                            Case Else
                                stPrefix = "Asi??N"
                        End Select

                    End If
                End If

            ' GOA codes describe total goals. They take the form of either a range such as
            ' "GOALS3-4" or a comparison such as "GOALS<2,5", "GOALS=2" or "GOALS<>2".
            Case "GOA"

                ' GOALS is removed from the whole text rather than from stPomOther, so the number
                ' then starts at character 1. If the text begins with GOA but not GOALS, the
                ' leftover letters prevent any match below and 0 is returned.
                stTEXT = Replace(stTEXT, "GOALS", "")

                ' A '-' at character 2 marks a single-digit range, and only 1-2, 2-3 and 3-4 have
                ' codes.
                If Mid(stTEXT, 2, 1) = "-" Then
                    'Goals 3-4
                    Select Case stTEXT
                        Case "1-2"
                            FceTextToTypKur = ENtk.enGoals1_2
                        Case "2-3"
                            FceTextToTypKur = ENtk.enGoals2_3
                        Case "3-4"
                            FceTextToTypKur = ENtk.enGoals3_4
                        Case Else
                            If boVyvojProstr Then Stop
                    End Select

                Else

                    Dim qrovn As Char               '(symbol rovnosti u hranice mezi "pod" a "nad")
                    Dim bRovno As Boolean
                    Dim bNecoChce As Boolean

                    ' "<>" sets both flags, which chooses the N variant for whole-number lines. It
                    ' is tested before the one-character case so that its '<' is not taken as
                    ' "under".
                    If Mid(stTEXT, 1, 2) = "<>" Then
                        qrovn = " "
                        stTEXT = Mid$(stTEXT, 3)
                        bRovno = True
                        bNecoChce = True
                    Else
                        ' Any single leading character is taken as the comparison symbol and
                        ' stripped, whether it is '<', '>', '=' or something else. Only '<' and
                        ' '=' change the outcome below.
                        qrovn = Mid$(stTEXT, 1, 1)
                        stTEXT = Mid$(stTEXT, 2)
                        If qrovn = "=" Then
                            bRovno = True
                            bNecoChce = False
                        Else
                            bRovno = False
                            bNecoChce = False
                        End If
                    End If


                    ' Fractional lines choose only between the M variant for '<' and the V variant
                    ' for anything else, so '=' or "<>" on "2,5" gives the V code. Whole-number
                    ' lines first check bRovno for the R ('=') or N ("<>") variant. E.g.
                    ' "GOALS>2,5" gives enGoalsV2p, "GOALS=3" gives enGoalsR3_, and "GOALS<>3"
                    ' gives enGoalsN3_.
                    Select Case stTEXT

                        ' There is no code for a whole line of 0; the lowest lines are 0,5 and
                        ' 0,75.
                        Case "0,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM0p, ENtk.enGoalsV0p)
                        Case "0,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM0t, ENtk.enGoalsV0t)

                        ' The "_N" spelling is accepted as an alternative to the bare digit for
                        ' whole-number lines.
                        Case "1", "_1"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN1_, ENtk.enGoalsR1_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM1_, ENtk.enGoalsV1_)
                            End If
                        Case "1,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM1c, ENtk.enGoalsV1c)
                        Case "1,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM1p, ENtk.enGoalsV1p)
                        Case "1,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM1t, ENtk.enGoalsV1t)

                        Case "2", "_2"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN2_, ENtk.enGoalsR2_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM2_, ENtk.enGoalsV2_)
                            End If
                        Case "2,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM2c, ENtk.enGoalsV2c)
                        Case "2,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM2p, ENtk.enGoalsV2p)
                        Case "2,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM2t, ENtk.enGoalsV2t)

                        Case "3", "_3"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN3_, ENtk.enGoalsR3_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM3_, ENtk.enGoalsV3_)
                            End If
                        Case "3,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM3c, ENtk.enGoalsV3c)
                        Case "3,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM3p, ENtk.enGoalsV3p)
                        Case "3,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM3t, ENtk.enGoalsV3t)

                        Case "4", "_4"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN4_, ENtk.enGoalsR4_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM4_, ENtk.enGoalsV4_)
                            End If
                        Case "4,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM4c, ENtk.enGoalsV4c)
                        Case "4,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM4p, ENtk.enGoalsV4p)
                        Case "4,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM4t, ENtk.enGoalsV4t)

                        Case "5", "_5"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN5_, ENtk.enGoalsR5_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM5_, ENtk.enGoalsV5_)
                            End If
                        Case "5,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM5c, ENtk.enGoalsV5c)
                        Case "5,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM5p, ENtk.enGoalsV5p)
                        Case "5,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM5t, ENtk.enGoalsV5t)

                        Case "6", "_6"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN6_, ENtk.enGoalsR6_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM6_, ENtk.enGoalsV6_)
                            End If
                        Case "6,25"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM6c, ENtk.enGoalsV6c)
                        Case "6,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM6p, ENtk.enGoalsV6p)
                        Case "6,75"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM6t, ENtk.enGoalsV6t)

                        Case "7", "_7"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN7_, ENtk.enGoalsR7_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM7_, ENtk.enGoalsV7_)
                            End If
                        ' From 7 upward only whole and ,5 lines exist, so quarter lines such as
                        ' "7,25" fall to Case Else.
                        Case "7,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM7p, ENtk.enGoalsV7p)

                        Case "8", "_8"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN8_, ENtk.enGoalsR8_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM8_, ENtk.enGoalsV8_)
                            End If
                        Case "8,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM8p, ENtk.enGoalsV8p)

                        Case "9", "_9"
                            If bRovno Then
                                FceTextToTypKur = IIf(bNecoChce, ENtk.enGoalsN9_, ENtk.enGoalsR9_)
                            Else
                                FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM9_, ENtk.enGoalsV9_)
                            End If
                        Case "9,5"
                            FceTextToTypKur = IIf(qrovn = "<", ENtk.enGoalsM9p, ENtk.enGoalsV9p)

                        ' Stop breaks into the debugger only when boVyvojProstr is set; otherwise
                        ' the function returns 0.
                        Case Else
                            If boVyvojProstr Then Stop
                    End Select
                End If


            ' Unknown prefixes return 0; this assignment repeats the default set at the start.
            Case Else
                If boVyvojProstr Then Stop
                FceTextToTypKur = 0
                stPrefix = "?????"
        End Select

    End Function

End Module
