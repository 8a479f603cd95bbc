''' <summary>
''' Only FceDown_BEBRzapas is public; FceSkupTypKur, SubAddKurzTo_TabKurBo and enSkupTypKur serve
''' it. Nothing in this module clears wcTabKurBo, so each call appends its rows after any rows
''' already there.
''' </summary>
Module modDown_BEBR


   ''' <summary>
   ''' Maps a section heading to a market group. It tests fixed keywords in a set order and returns
   ''' on the first hit, all case-insensitive through CompareMethod.Text. For the six main markets
   ''' the heading counts only if FULL-TIME-EXCLUDING appears at or after the keyword; otherwise it
   ''' returns enSTK_NejdeOfullTime. Example: "X/DOUBLE-CHANCE/FULL-TIME-EXCLUDING-OVERTIME" gives
   ''' enSTK_DoubleChan, while "X/DOUBLE-CHANCE/1ST-HALF" gives enSTK_NejdeOfullTime. An empty or
   ''' unmatched heading ends as enSTK_Neznama.
   ''' </summary>
   Private Function FceSkupTypKur(ByVal stNADPIS As String) As enSkupTypKur
      ' loSTART is reused for every keyword test; only the value from the test that hits matters,
      ' as the start point for the FULL-TIME-EXCLUDING search.
      Dim loSTART As Long

      ' The slashes on both sides keep this test from firing on "/1X2-WITH-HANDICAP", which has no
      ' slash straight after 1X2, so that heading falls through to its own test below.
      loSTART = InStr(stNADPIS, "/1X2/", CompareMethod.Text)
      If loSTART > 0 Then
         ' Mid from loSTART drops everything before the keyword, so a FULL-TIME-EXCLUDING earlier
         ' in the heading does not count. IIf evaluates both branches and returns Object, which is
         ' converted back to the enum on return.
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_1X2, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      ' When one heading holds several keywords, the earliest test wins; double chance is tested
      ' before 1X2 with handicap, Asian handicap, draw no bet and correct score.
      loSTART = InStr(stNADPIS, "DOUBLE-CHANCE", CompareMethod.Text)
      If loSTART > 0 Then
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_DoubleChan, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      ' Reached only when "/1X2/" was not found, so a 1X2-with-handicap heading is classified
      ' here.
      loSTART = InStr(stNADPIS, "1X2-WITH-HANDICAP", CompareMethod.Text)
      If loSTART > 0 Then
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_1X2withHand, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      loSTART = InStr(stNADPIS, "ASIAN-HANDICAP", CompareMethod.Text)
      If loSTART > 0 Then
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_AsiHand, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      loSTART = InStr(stNADPIS, "DRAW-NO-BET", CompareMethod.Text)
      If loSTART > 0 Then
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_DrawNoBet, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      ' Correct score gets the full-time check like the others, but the summary pass never stores
      ' its prices.
      loSTART = InStr(stNADPIS, "CORRECT-SCORE", CompareMethod.Text)
      If loSTART > 0 Then
         Return IIf(InStr(Mid(stNADPIS, loSTART), "FULL-TIME-EXCLUDING", CompareMethod.Text) > 0,
                    enSkupTypKur.enSTK_CorrScor, enSkupTypKur.enSTK_NejdeOfullTime)
      End If

      ' From here on the groups need no full-time check, and any hit returns its group at once.
      ' Many unrelated keywords share enSTK_NumberOf, which the caller only uses as a group to
      ' skip.
      loSTART = InStr(stNADPIS, "/CLEAN-SHEET", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/CORNER-KICK", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      ' Tested before /HOME-AWAY and /NUMBER-OF-, so a heading that holds both keywords becomes
      ' enSTK_FirstTeam.
      loSTART = InStr(stNADPIS, "/FIRST-TEAM-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_FirstTeam
      End If

      loSTART = InStr(stNADPIS, "/GOAL-IN-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/HT-FT/", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_HT_FT
      End If

      loSTART = InStr(stNADPIS, "/HALF-WITH-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_HalfWith
      End If

      loSTART = InStr(stNADPIS, "/HOME-AWAY", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_HomeAway
      End If

      loSTART = InStr(stNADPIS, "/NEXT-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_Next
      End If

      loSTART = InStr(stNADPIS, "/NUMBER-OF-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/ODD-OR-EVEN", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_OddOrEven
      End If

      loSTART = InStr(stNADPIS, "/OVER-UNDER", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_OverUnder
      End If

      ' There is no leading slash, so this matches any heading segment ending in -GOALSCORER.
      loSTART = InStr(stNADPIS, "-GOALSCORER", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_GoalScorer
      End If

      loSTART = InStr(stNADPIS, "/TIME-OF-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_TimeOf
      End If

      loSTART = InStr(stNADPIS, "/BOTH-TEAM-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/LAST-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/PENALTY-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/RACE-TO-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/TO-SCORE-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/TO-QUALIFY", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/TOTAL-MATCH-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      loSTART = InStr(stNADPIS, "/TO-WIN-", CompareMethod.Text)
      If loSTART > 0 Then
         Return enSkupTypKur.enSTK_NumberOf
      End If

      ' Reached only when no keyword matched. When boVyvojProstr is set, Stop breaks into the
      ' debugger; otherwise execution goes straight on to the return.
      If boVyvojProstr Then Stop

      ' Both unmatched headings and an empty heading end here.
      Return enSkupTypKur.enSTK_Neznama
   End Function


   ''' <summary>
   ''' Returns False only when the download itself fails. Once the page is in hand, the result stays
   ''' True whether or not any price was parsed. Parsing runs in two independent passes over the
   ''' same page text: first the per-bookmaker cells, then the summary block. Each pass is skipped
   ''' when its start marker is missing.
   ''' </summary>
   Public Function FceDown_BEBRzapas(ByVal stHTTP_Addr As String) As Boolean
      Dim stSTR1 As String
      Dim boOK As Boolean
      Dim onERR As Byte
      Dim stSTR2 As String
      Dim stSTR3 As String
      Dim stSTR4 As String
      Dim onPozic As Long
      Dim inn As Byte
      Dim enTYP_KUR2 As ENtk


      Dim loPozic As Long
      Dim loPozicBook As Long
      Dim loPozicCell As Long
      Dim inPozic As Long
      Dim stNAPIS As String
      Dim stNAPISbook As String

      ' Group trackers for the summary pass. enTYPkur_Aktualni holds the group of the latest H3
      ' heading, enTYPkur_Predch the group of the latest H4 subheading, and enTYPkur_Pouzity the
      ' group actually applied to the prices that follow.
      Dim enTYPkur_Predch As enSkupTypKur
      Dim enTYPkur_Aktualni As enSkupTypKur
      Dim enTYPkur_Pouzity As enSkupTypKur

      ' loI counts prices since the last heading, and each outcome branch then overwrites it with
      ' the outcome index chosen from the label.
      Dim loI As Integer
      Dim stNADPIS As String
      Dim stKurHLAVNIH_H4 As String
      ' stHANDvalue is the handicap line text in force, copied from either the H3 value
      ' (stHANDvalue_Predch) or the H4 value (stHANDvalue_H4). The Asian and 1X2-with-handicap
      ' branches match it as exact text.
      Dim stHANDvalue As String
      Dim stHANDvalue_Predch As String
      Dim stHANDvalue_H4 As String
      Dim fl As Single


      Dim laITEM() As String
      Dim stPROV As String
      Dim stPROV4 As String
      Dim boProv As Boolean


      ' stSTR1 receives the page body from FceDownLoadObecX.
      stSTR1 = ""

      ' Set before any work, so every later Exit Function, including the one that ends the summary
      ' loop, returns True.
      FceDown_BEBRzapas = True

      '********************  DOWNLOAD FILEWEBU   ***************************

      If FceDownLoadObecX(stHTTP_Addr, stSTR1, onERR, "gzip") <> 0 Then 'STAHUJE STRANKU KURZU K DANEMU ZAPASU
         ' A nonzero return from FceDownLoadObecX means the page was not fetched: the user sees a
         ' critical message and nothing is added to the table.
         MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " " & _
               FceTextJA("kurzů") & " BetBrain !!!", _
               MsgBoxStyle.Critical)
         ' False tells the caller that nothing was downloaded.
         FceDown_BEBRzapas = False
         Exit Function
      End If

      ' In the development environment the raw page is offered for saving under a fixed folder and
      ' file name.
      If boVyvojProstr Then FceStrToFileSaveDial(stSTR1, "D:\_TEST", "__110420Tottenham_Arsenal.HTM", "Download kurzů", boOK, enFileTyp.enFileHtm)


      ' The bookmaker pass starts at the first CATEGORYHEADERROW.
      onPozic = InStr(stSTR1, "CATEGORYHEADERROW", CompareMethod.Text)
      If onPozic <> 0 Then
         ' stSTR2 keeps the page text from that marker to the end, so every position below is
         ' relative to stSTR2.
         stSTR2 = Mid(stSTR1, onPozic)
         onPozic = 3
         ' The code treats inn as the index of whichever listed marker comes first (0 when none)
         ' and inPozic as where that marker starts. stSTR2 is then cut just past it, so the
         ' provider search cannot run into the rest of the page. If no marker is found, the whole
         ' bookmaker pass is skipped.
         SubFirstStringArr(onPozic, stSTR2, inn, inPozic, "CATEGORYHEADERROW", "AFTERINITIALDUMP", "ODDSTABLEVARS")
         If inn <> 0 Then
            stSTR2 = Mid(stSTR2, 1, inPozic + 12)
            If boVyvojProstr Then FceStrToFileSaveDial(stSTR2, "D:\_TEST", "__110420Tottenham_Arsenal_KurzyBook.HTM", "Download kurzů", boOK, enFileTyp.enFileHtm)

            '********************  NACTENI BOOKMAKERU SOUBORU, UKLADA SE DO STR2  ***************************

            onPozic = 1
            ' Each loop pass handles one provider block. A block runs from a NEW PROVIDERCELL
            ' marker to the next provider, probability row or category heading, or to the end of
            ' stSTR2 when none follows.
            While True
               loPozicBook = InStr(onPozic, stSTR2, "NEW PROVIDERCELL", CompareMethod.Text)

               ' With no further provider cell, the bookmaker pass is done.
               If loPozicBook = 0 Then Exit While

               SubFirstStringArr(loPozicBook + 3, stSTR2, inn, inPozic, "NEW PROVIDERCELL", "ADDPROBABILITYROW", "CATEGORYHEAD")
               If inn = 0 Then
                  ' inn = 0 means this is the last block, so it runs to the end of stSTR2.
                  stNAPISbook = Mid(stSTR2, loPozicBook)
               Else
                  stNAPISbook = Mid(stSTR2, loPozicBook, inPozic - loPozicBook)
               End If

               ' An empty block means there is nothing more to read.
               If stNAPISbook = "" Then
                  Exit While
               End If

               loPozicCell = 1
               ' The bookmaker name is taken as the first double-quoted text in the block.
               stPROV = StringBetween12(loPozicCell, stNAPISbook, """", """")

               ' FceSaKaNazTo_SaKa4 turns the name into the book code written to column 0 of every
               ' row from this block.
               stPROV4 = FceSaKaNazTo_SaKa4(stPROV, boProv)

               loPozicCell = 1
               ' loPozicCell was reset just above, so the odds-cell scan starts at the beginning
               ' of the block.
               While True
                  ' The loop relies on StringBetween12 moving loPozicCell past each match and
                  ' returning "" once no NEW ODDSCELL( remains. The text between the parentheses
                  ' is the cell's comma-separated argument list.
                  stSTR3 = StringBetween12(loPozicCell, stNAPISbook, "NEW ODDSCELL(", ")")
                  If stSTR3 = "" Then Exit While

                  ' Split replaces this array, so its length is the number of fields in the cell.
                  ReDim laITEM(19)
                  laITEM = stSTR3.Split(","c)
                  ' Field 7, with single quotes stripped, names the outcome, and field 9 is stored
                  ' as the price text. The mapping C1 to enKon1, C2 to enKon0 and C3 to enKon2
                  ' matches the home, draw and away codes used for 1X2 in the summary pass.
                  ' Example: a cell whose field 7 is 'C2' adds a row of type enKon0.
                  Select Case Replace(laITEM(7), "'", "")
                     Case "C1"
                        Try
                           ' A failure reading field 9 or adding the row is swallowed, so one bad
                           ' cell does not stop the rest; in the development environment it breaks
                           ' into the debugger.
                           SubAddKurzTo_TabKurBo(stPROV4, ENtk.enKon1, laITEM(9), "???", -1)
                        Catch ex As Exception
                           If boVyvojProstr Then Stop
                        End Try
                     Case "C2"
                        Try
                           SubAddKurzTo_TabKurBo(stPROV4, ENtk.enKon0, laITEM(9), "???", -1)
                        Catch ex As Exception
                           If boVyvojProstr Then Stop
                        End Try
                     Case "C3"
                        Try
                           SubAddKurzTo_TabKurBo(stPROV4, ENtk.enKon2, laITEM(9), "???", -1)
                        Catch ex As Exception
                           If boVyvojProstr Then Stop
                        End Try
                     Case Else
                        ' Any other outcome code is shown to the user as it is, and the cell is
                        ' not stored.
                        MsgBox(laITEM(7))
                        If boVyvojProstr Then Stop
                  End Select
               End While


               ' After the last block (inn is 0) the loop ends here instead of searching again.
               If inn <= 0 Then Exit While

               ' The next search starts inside the current marker, past its first character, so
               ' the same NEW PROVIDERCELL cannot be found twice.
               onPozic = loPozicBook + 9
            End While
         End If
      End If

      '********************  NACTENI KURZU ZAPASU Z SUMMARY STRANKY  ***************************

      onPozic = InStr(stSTR1, "<DIV ID=""ODDSSUMMARY", CompareMethod.Text)
      ' The summary pass searches the whole page again from the ODDSSUMMARY div, whether or not
      ' the bookmaker pass ran.
      If onPozic <> 0 Then
         stSTR4 = Mid(stSTR1, onPozic)
         If boVyvojProstr Then FceStrToFileSaveDial(stSTR4, "D:\_TEST", "__110420Tottenham_Arsenal_Summary.HTM", "Download kurzů", boOK, enFileTyp.enFileHtm)

         ' Headings and handicap values start empty, so spans met before the first heading are
         ' skipped by the check further down.
         stNADPIS = ""
         stHANDvalue_Predch = ""
         stKurHLAVNIH_H4 = ""
         stHANDvalue_H4 = ""
         stHANDvalue = ""

         onPozic = 1
         ' The loop walks stSTR4 marker by marker and leaves only through Exit Function, when no
         ' H3, H4 or SPAN comes next.
         While True

            ' inn says which marker comes first from onPozic: 1 for H3, 2 for H4, 3 for SPAN, 4
            ' for SCRIPT, or 0 for none.
            SubFirstStringArr(onPozic, stSTR4, inn, inPozic, "<H3>", "<H4>", "<SPAN", "<SCRIPT")

            Select Case inn
               ' A new H3 starts a new section and resets every tracker, so values from the
               ' previous section or its subheadings never carry over.
               Case 1      'nalezeno <H3>
                  loI = 0
                  stKurHLAVNIH_H4 = ""
                  stHANDvalue_H4 = ""
                  enTYPkur_Predch = enSkupTypKur.enSTK_Neznama
                  stNADPIS = ""
                  stHANDvalue_Predch = ""
                  enTYPkur_Aktualni = enSkupTypKur.enSTK_Neznama
                  ' The loop relies on StringBetween12 moving onPozic past the heading, which is
                  ' what advances the walk.
                  stNADPIS = StringBetween12(onPozic, stSTR4, "<H3>", "</H3>")
                  enTYPkur_Aktualni = FceSkupTypKur(stNADPIS)

                  ' Only the two handicap groups need a line value. It is read from the first
                  ' PARAM span at or after the H3 marker, through loPozic so onPozic stays where
                  ' it is.
                  If enTYPkur_Aktualni = enSkupTypKur.enSTK_1X2withHand Or enTYPkur_Aktualni = enSkupTypKur.enSTK_AsiHand Then
                     loPozic = inPozic
                     ' The value is the text between "PARAM"> and </SPAN>, for example "-0.5" or
                     ' "0,-0.5".
                     stHANDvalue_Predch = StringBetween12(loPozic, stSTR4, """PARAM"">", "</SPAN>")
                  End If

                  ' Until an H4 appears, prices use the H3 group and its handicap value.
                  enTYPkur_Pouzity = enTYPkur_Aktualni      'pokud hodnota v PODnadpisu bude prazdna, pak pouzije tuto veliciny oproti nadpisu nad polozkami
                  stHANDvalue = stHANDvalue_Predch
                  Continue While

               ' An H4 replaces the applied handicap with its own, and the applied group too
               ' unless its text matches no keyword. enTYPkur_Aktualni and stNADPIS from the H3
               ' are kept.
               Case 2      'nalezeno <H4>
                  loI = 0
                  stKurHLAVNIH_H4 = ""
                  stHANDvalue_H4 = ""
                  enTYPkur_Predch = enSkupTypKur.enSTK_Neznama
                  ' Reads the H4 text and moves onPozic past it.
                  stKurHLAVNIH_H4 = StringBetween12(onPozic, stSTR4, "<H4>", "</H4>")
                  enTYPkur_Predch = FceSkupTypKur(stKurHLAVNIH_H4)

                  loPozic = 1
                  ' Here the handicap is looked for only inside the H4 text, from its start. If
                  ' the H4 has no PARAM span, the value read is not a listed line, so the handicap
                  ' branches skip the prices under it.
                  stHANDvalue_H4 = StringBetween12(loPozic, stKurHLAVNIH_H4, """PARAM"">", "</SPAN>")

                  If enTYPkur_Predch = enSkupTypKur.enSTK_Neznama Then enTYPkur_Pouzity = enTYPkur_Aktualni Else enTYPkur_Pouzity = enTYPkur_Predch
                  stHANDvalue = stHANDvalue_H4
                  Continue While

               ' A SPAN falls through to the price handling below the Select.
               Case 3

               Case Else
                  ' SCRIPT, or no further marker, ends both the summary pass and the function.
                  Exit Function
            End Select

            Dim stKURZ As String
            Dim stPOL As String

            stPOL = ""
            ' Reads the next exact <SPAN> … </SPAN> and moves onPozic past it; stPOL holds the
            ' span's inner text.
            stPOL = StringBetween12(onPozic, stSTR4, "<SPAN>", "</SPAN>")

            ' With no heading yet in this section, the span is not treated as an odds cell.
            If stNADPIS = "" And stKurHLAVNIH_H4 = "" Then Continue While

            '********************  nezpracovávej kurzy z techto sekci  *************

            If enTYPkur_Pouzity = enSkupTypKur.enSTK_Neznama Or enTYPkur_Pouzity = enSkupTypKur.enSTK_GoalScorer _
                  Or enTYPkur_Pouzity = enSkupTypKur.enSTK_FirstTeam Or enTYPkur_Pouzity = enSkupTypKur.enSTK_HT_FT _
                  Or enTYPkur_Pouzity = enSkupTypKur.enSTK_HalfWith Or enTYPkur_Pouzity = enSkupTypKur.enSTK_HomeAway _
                  Or enTYPkur_Pouzity = enSkupTypKur.enSTK_Next Or enTYPkur_Pouzity = enSkupTypKur.enSTK_NumberOf _
                  Or enTYPkur_Pouzity = enSkupTypKur.enSTK_OddOrEven Or enTYPkur_Pouzity = enSkupTypKur.enSTK_OverUnder _
                  Or enTYPkur_Pouzity = enSkupTypKur.enSTK_TimeOf Or enTYPkur_Pouzity = enSkupTypKur.enSTK_NejdeOfullTime Then
               ' Groups in this list, together with enSTK_NejdeOfullTime and enSTK_Neznama, are
               ' never stored. Only 1X2, double chance, draw no bet, Asian handicap, 1X2 with
               ' handicap and correct score go further, and correct score is dropped below.
               Continue While
            End If

            ' Spans under an H4 whose group equals its H3's group are skipped. Right after an H3
            ' this never fires, because enTYPkur_Predch was reset to enSTK_Neznama, which the list
            ' above already excludes.
            If enTYPkur_Pouzity = enTYPkur_Aktualni And enTYPkur_Pouzity = enTYPkur_Predch Then Continue While

            ' A price span holds a label followed by the price in STRONG. Example: "Home:
            ' <STRONG>1.85</STRONG>" gives stNAPIS "Home: " and stKURZ "1.85".
            If stPOL <> "" Then     'KLICOVE SLOVO/START KURZU
               loPozic = InStr(stPOL, "<STRONG>", CompareMethod.Text)

               If loPozic <> 0 Then    'KLICOVE SLOVO/START KURZU
                     ' stNAPIS is the label text before the STRONG tag.
                     stNAPIS = IIf(loPozic = 0, "", Mid(stPOL, 1, loPozic - 1))

                     ' Reading starts at the STRONG tag found just above.
                     stKURZ = StringBetween12(loPozic, stPOL, "<STRONG>", "</STRONG>")
                     ' An empty STRONG holds no price, so the span is skipped.
                     If stKURZ = "" Then Continue While

                     ' Only a price that parses as Single is stored. The parsed fl is not used;
                     ' the row keeps the original text.
                     If FceSingleTryParseOK(stKURZ, fl, 0.0) Then
                        ' The running count is the fallback outcome when a label holds none of the
                        ' keywords. For example, the third unlabeled price in a 1X2 section gets
                        ' loI 3 and is stored as away.
                        loI += 1
                        Select Case enTYPkur_Pouzity
                           ' Correct-score prices pass the group filter but are not stored.
                           Case enSkupTypKur.enSTK_CorrScor
                              Continue While

                           Case enSkupTypKur.enSTK_1X2        '3 mozne stavy
                              ' Labels are tested in the order HOME, DRAW, AWAY; a label holding
                              ' more than one keyword takes the first.
                              If InStr(stNAPIS, "HOME", CompareMethod.Text) > 0 Then
                                 loI = 1
                              Else
                                 If InStr(stNAPIS, "DRAW", CompareMethod.Text) > 0 Then
                                    loI = 2
                                 Else
                                    If InStr(stNAPIS, "AWAY", CompareMethod.Text) > 0 Then
                                       loI = 3
                                    End If
                                 End If
                              End If
                              ' Home, draw and away map to enKon1, enKon0 and enKon2, the same
                              ' codes the bookmaker pass gives C1, C2 and C3.
                              Select Case loI
                                 Case 1 : enTYP_KUR2 = ENtk.enKon1
                                 Case 2 : enTYP_KUR2 = ENtk.enKon0
                                 Case 3 : enTYP_KUR2 = ENtk.enKon2
                                 ' A label with none of the keywords and a running count above 3
                                 ' lands here and is skipped.
                                 Case Else
                                    If boVyvojProstr Then Stop
                                    Continue While
                              End Select

                           Case enSkupTypKur.enSTK_DoubleChan        '3 mozne stavy
                              ' The colon is part of the tested text, so a label must contain 1X:,
                              ' X2: or 12: to match; otherwise the running count decides.
                              If InStr(stNAPIS, "1X:", CompareMethod.Text) > 0 Then
                                 loI = 1
                              Else
                                 If InStr(stNAPIS, "X2:", CompareMethod.Text) > 0 Then
                                    loI = 2
                                 Else
                                    If InStr(stNAPIS, "12:", CompareMethod.Text) > 0 Then
                                       loI = 3
                                    End If
                                 End If
                              End If
                              ' 1X, X2 and 12 map to enKon10, enKon02 and enKon12 in that order.
                              Select Case loI
                                 Case 1 : enTYP_KUR2 = ENtk.enKon10
                                 Case 2 : enTYP_KUR2 = ENtk.enKon02
                                 Case 3 : enTYP_KUR2 = ENtk.enKon12
                                 Case Else
                                    If boVyvojProstr Then Stop
                                    Continue While
                              End Select

                           ' Only two sides exist here, so a third unlabeled price gets loI 3 and
                           ' is skipped.
                           Case enSkupTypKur.enSTK_DrawNoBet         '2 mozne stavy
                              If InStr(stNAPIS, "HOME", CompareMethod.Text) > 0 Then
                                 loI = 1
                              Else
                                 If InStr(stNAPIS, "AWAY", CompareMethod.Text) > 0 Then
                                    loI = 2
                                 End If
                              End If
                              ' Draw no bet uses enKonH00_1 and enKonH00_2, the same codes as the
                              ' Asian handicap line "0". Example: the second unlabeled price gets
                              ' loI 2 and enKonH00_2.
                              Select Case loI
                                 Case 1 : enTYP_KUR2 = ENtk.enKonH00_1
                                 Case 2 : enTYP_KUR2 = ENtk.enKonH00_2
                                 Case Else
                                    If boVyvojProstr Then Stop
                                    Continue While
                              End Select

                           ' The side is chosen as in draw no bet, then stHANDvalue picks the code
                           ' pair: the _1 code for home and the _2 code for away.
                           Case enSkupTypKur.enSTK_AsiHand           '2 mozne stavy
                              If InStr(stNAPIS, "HOME", CompareMethod.Text) > 0 Then
                                 loI = 1
                              Else
                                 If InStr(stNAPIS, "AWAY", CompareMethod.Text) > 0 Then
                                    loI = 2
                                 End If
                              End If

                              ' The line text must match exactly, including commas, signs and
                              ' decimal points. Positive lines are accepted with or without a plus
                              ' sign, negative lines only with a minus. Split lines such as
                              ' "0,-0.5" have their own codes. Lines beyond plus or minus 3, or
                              ' lines written any other way, are skipped.
                              Select Case stHANDvalue
                                 ' A level handicap shares its codes with draw no bet.
                                 Case "0"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH00_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH00_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 ' Example: stHANDvalue "0,-0.5" with a label containing HOME
                                 ' gives enKonH0p_1.
                                 Case "0,-0.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0p_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0p_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 ' Both spellings of this positive split line map to the same
                                 ' pair.
                                 Case "0,0.5", "0,+0.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHp0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHp0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-0.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0a_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0a_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 ' Each negative line uses a code shaped H0x and the matching
                                 ' positive line uses Hx0 with the same letter or digit. For
                                 ' example, "-0.5" gives enKonH0a_ and "0.5" gives enKonHa0_.
                                 Case "0.5", "+0.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHa0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHa0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-0.5,-1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0q_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0q_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "0.5,1", "+0.5,+1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHq0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHq0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH01_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH01_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "1", "+1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH10_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH10_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-1,-1.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0r_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0r_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "1,1.5", "+1,+1.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHr0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHr0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-1.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0b_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0b_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "1.5", "+1.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHb0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHb0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-1.5,-2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0s_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0s_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "1.5,2", "+1.5,+2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHs0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHs0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH02_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH02_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "2", "+2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH20_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH20_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-2,-2.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0t_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0t_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "2,2.5", "+2,+2.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHt0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHt0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-2.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0c_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0c_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "2.5", "+2.5"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHc0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHc0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-2.5,-3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH0u_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH0u_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "2.5,3", "+2.5,+3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonHu0_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonHu0_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH03_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH03_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "3", "+3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH30_1
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH30_2
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 ' Any other line text, including an empty one, skips the price.
                                 Case Else
                                    If boVyvojProstr Then Stop
                                    Continue While
                              End Select


                           ' The side is chosen as in plain 1X2, then the handicap picks the code
                           ' triple. Only whole lines from -3 to +3 are listed, excluding 0.
                           Case enSkupTypKur.enSTK_1X2withHand       '3 mozne stavy
                              If InStr(stNAPIS, "HOME", CompareMethod.Text) > 0 Then
                                 loI = 1
                              Else
                                 If InStr(stNAPIS, "DRAW", CompareMethod.Text) > 0 Then
                                    loI = 2
                                 Else
                                    If InStr(stNAPIS, "AWAY", CompareMethod.Text) > 0 Then
                                       loI = 3
                                    End If
                                 End If
                              End If

                              ' Unlike the Asian branch, positive lines here must carry a plus
                              ' sign, so "1" alone falls to Case Else and is skipped. Example:
                              ' "+1" with a DRAW label gives enKonH100.
                              Select Case stHANDvalue
                                 Case "+3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH301
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH300
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH302
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "+2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH201
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH200
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH202
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "+1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH101
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH100
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH102
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-1"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH011
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH010
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH012
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-2"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH021
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH020
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH022
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case "-3"
                                    Select Case loI
                                       Case 1 : enTYP_KUR2 = ENtk.enKonH031
                                       Case 2 : enTYP_KUR2 = ENtk.enKonH030
                                       Case 3 : enTYP_KUR2 = ENtk.enKonH032
                                       Case Else
                                          If boVyvojProstr Then Stop
                                          Continue While
                                    End Select

                                 Case Else
                                    If boVyvojProstr Then Stop
                                    Continue While
                              End Select

                           ' Reached only by a group that passed the filter but has no branch
                           ' here.
                           Case Else
                              If boVyvojProstr Then Stop
                              Continue While
                        End Select

                        ' Every summary price is filed under the fixed book code "maxi", apart
                        ' from the per-bookmaker codes of the first pass. The original code and id
                        ' get the same "???" and -1 as there.
                        SubAddKurzTo_TabKurBo("maxi", enTYP_KUR2, stKURZ, "???", -1)
                     End If
                  End If
            End If

         End While
      End If

   End Function

   ''' <summary>
   ''' Appends one row with ten columns: book code, odds type, an empty column 2, price text,
   ''' original code, id, two composite keys and two Y/N helper flags. Rows are never merged, so
   ''' adding the same book and type twice gives two rows.
   ''' </summary>
   Private Sub SubAddKurzTo_TabKurBo(ByVal stBOOK4 As String, _
         ByVal enTYP_KUR As ENtk, ByVal stKURZ_HODN As String, _
         ByVal stORIG_KOD As String, ByVal loIDaut_LiMa As Long)

      Dim daROZ As wc_PoleSR
      Dim loZAP As Long


      ' daROZ is assigned wcTabKurBo, and every write below goes through it.
      daROZ = wcTabKurBo

      daROZ.AddSR()
      ' The new row is the last one, at index CountSR - 1 after AddSR.
      loZAP = daROZ.CountSR - 1


      ' Column 0 holds the book code and column 1 the odds type.
      daROZ.CellVal(0, loZAP) = stBOOK4
      daROZ.CellVal(1, loZAP) = enTYP_KUR
      ' Column 2 always starts empty here.
      daROZ.CellVal(2, loZAP) = ""              'pro ODDSTONONZERO
      ' The price is kept as its original text and is never converted here.
      daROZ.CellVal(3, loZAP) = stKURZ_HODN
      daROZ.CellVal(4, loZAP) = stORIG_KOD
      ' Callers in this module always pass "???" and -1.
      daROZ.CellVal(5, loZAP) = loIDaut_LiMa


      'RIADENIE:

      daROZ.CellVal(6, loZAP) = RPad(stBOOK4, 4) & Format(enTYP_KUR, "000")
      ' Column 6, set just above, leads with the padded book code followed by the type formatted
      ' with "000"; column 7 holds the same two parts in reverse order.
      daROZ.CellVal(7, loZAP) = Format(enTYP_KUR, "000") & RPad(stBOOK4, 4)

      'POMOCNE VELICINY PRE VYBER A ORDER BY
      daROZ.CellVal(8, loZAP) = IIf(Trim(Replace(Replace(Replace(stKURZ_HODN, "0", ""), ".", ""), ",", "")) = "", "N", "Y")
      ' Column 8, set just above, is N when the price holds nothing but zeros, dots, commas and
      ' spaces, and Y otherwise. So "0.00" or "" give N, "1.85" gives Y, and "10" gives Y because
      ' only the zero is removed. Column 9 always starts as N.
      daROZ.CellVal(9, loZAP) = "N"          'pomocna velicina - nevyplenna promenna
   End Sub

   ''' <summary>
   ''' Market groups returned by FceSkupTypKur. The numbers are not contiguous, and this module only
   ''' compares the values for identity.
   ''' </summary>
   Private Enum enSkupTypKur As Integer
      enSTK_1X2 = 0
      enSTK_DoubleChan = 1
      enSTK_1X2withHand = 2
      enSTK_AsiHand = 3
      enSTK_DrawNoBet = 4
      enSTK_CorrScor = 5
      enSTK_GoalScorer = 7
      enSTK_FirstTeam = 8
      enSTK_HT_FT = 9
      enSTK_HalfWith = 10
      enSTK_HomeAway = 11
      enSTK_Next = 12
      enSTK_NumberOf = 13
      enSTK_OddOrEven = 14
      enSTK_OverUnder = 15
      enSTK_TimeOf = 16
      ''' <summary>
      ''' Returned for a recognized main market whose heading lacks FULL-TIME-EXCLUDING after the
      ''' keyword; the summary pass skips it.
      ''' </summary>
      enSTK_NejdeOfullTime = 18
      ''' <summary>
      ''' Returned when no keyword matched; the summary pass skips it as well.
      ''' </summary>
      enSTK_Neznama = 19
   End Enum
End Module
