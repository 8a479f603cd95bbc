Imports ZalteVik.modDataRutiny

Partial Module modKurzyRutinyPlus


    'informace o Bookmaker params.3.charakteru, aby se to ddalo cíleně zpracovávat v procedurách pro kalkulace
    'viz cnConstVypLayDele
    'novinka (duben 2010)
    'konec novinky (duben 2010)

    '-----------MUJ (jím získaný) BLAGER kurz od daných Bookmaker pro daný zápas
    '   - indexován pravděpodobně indexem arKurBook... 
    '   - pokud indexováno pravděpodobně indexem arKurBook, některé buňky (jak už je tím nastaveno) budou vždycky prázdné

    '   - sg.číslo kurzu
    '   - index typu burzy

    '----------





    Sub SubMaxKurzBookExchBASE_ToTypKurKURZ(ByVal boVCETNE_UJETYCHkurzu As Boolean, ByVal enTK_BASE As modKurzyRutiny.ENtk, ByRef shIND_BookExch_Back As Short, ByRef enTK_Back As modKurzyRutiny.ENtk, ByRef stBAC_LAY3_Back As String, ByRef sgKurzHRUorig_Back As Single, ByRef sgKurzCISmax_Back As Single, ByRef sgKurzCISmaxBez_BLback As Single, ByVal boVCET_Nabidek_BL As Boolean, ByRef shIND_BookExch_Back_BL As Short, ByRef enTK_Back_BL As modKurzyRutiny.ENtk, ByRef stBAC_LAY3_Back_BL As String, ByRef sgKurzHRUorig_Back_BL As Single, ByRef sgKurzCISmax_Back_BL As Single, ByVal boSEZN_UBook4koef As Boolean)

        'NA ZAKLADE maximalni Backovaci kurzu pro dany druh sazky tceho zápasu vypocte kalkulace Lay nabidek: if Sg >= Sg.Back, then.. (Sg.Back se ale bere bez ohledu na to, kdo je Lay a kdo Back )
        'vrati typ kurzu BACK (bez ohledu na to kde byl nalezen) a info o sg.cisle kurzu a druh Kurzu
        Dim sgRater, sgRaterMax As Single, sgRater99 As Single, stAr2 As String, stKoef As String, shInB5, in1 As Short
        Dim shTypKuDB As Short, sgBest As Single, sgBestKurzu As Single, shInExchanLOWand As Short, shBK As Short, stkznej As String
        Dim stBookIn As String, stHomeJmen As String, sgSg_BACKin As Single, lgStart As Long

        ' -999 marks that nothing was found. enTK_Back_BL and the other _BL outputs are not reset,
        ' so they keep the caller's values unless an after-bonus offer is accepted.
        shIND_BookExch_Back = -999 'při nalezení 'back' ukládám, že nenalezen
        enTK_Back = 0
        stBAC_LAY3_Back = ""
        sgKurzHRUorig_Back = 0
        sgRaterMax = 0
        sgBest = 0
        sgKurzCISmax_Back = 0

        '---------------------Kurzy od bookmakera normální (nejlepší vzhledem) BACK i+ Exchange LAY 
        For shTypKuDB = 3 To shTypKursuMaxAkt
            ' Only rows from 3 upward whose base type equals enTK_BASE compete, and only slot 0 of
            ' each row is compared.
            If FceTypKurBase(shTypKuDB) <> enTK_BASE Then GoTo dalsiCyklusShTypKuDB
            sgRater = arBLaExchanSgCis(shTypKuDB, 0)
            ' AndAlso binds tighter than OrElse, so a row wins if it is strictly higher, or if it
            ' is equal and FcePreferredSHOW maps the row to itself. For example, with 2.10 already
            ' held, another 2.10 replaces it only for a preferred row.
            If sgRater > sgRaterMax OrElse sgRater = sgRaterMax AndAlso FcePreferredSHOW(shTypKuDB) = shTypKuDB Then
                ' The winner's index and type are taken even when the rate is 1 or less; the side
                ' text and the maximum output are filled only above 1.
                sgRaterMax = sgRater : sgBest = arBLaExchan(shTypKuDB, 0) : shInExchanLOWand = arBLaExchanShTyKuOr(shTypKuDB, 0) : shIND_BookExch_Back = arBLaExchanShInExch(shTypKuDB, 0) : enTK_Back = shInExchanLOWand
                If sgRaterMax > 1 Then
                    sgKurzCISmax_Back = sgRaterMax

                    ' The counterpart type equals the row itself, so the original odds come
                    ' straight from arBLaExchan.
                    If shInExchanLOWand = shTypKuDB Then
                        stBAC_LAY3_Back = "BAC" : sgKurzHRUorig_Back = arBLaExchan(shTypKuDB, 0)
                    Else
                        stBAC_LAY3_Back = "LAY" : sgKurzHRUorig_Back = 0
                        ' Looks in the counterpart row for the same exchange index. The first
                        ' match above 1 is kept, and the GoTo skips the derived value.
                        For shBK = 0 To 4
                            If ar_BlExchanShInExch(shInExchanLOWand, shBK) = arBLaExchanShInExch(shTypKuDB, 0) Then
                                sgKurzHRUorig_Back = ar_BlExchan(shInExchanLOWand, shBK)
                                If sgKurzHRUorig_Back > 1 Then GoTo dalsiCyklusShTypKuDB
                            End If
                        Next shBK
                        ' If no match was found, the value is derived from sgBest by passing it
                        ' through FceHrBACtoHrLAY and then FceDejZaokKurzBEFA.
                        sgKurzHRUorig_Back = FceDejZaokKurzBEFA(FceHrBACtoHrLAY(sgBest))

                    End If
                End If
            End If
dalsiCyklusShTypKuDB:
        Next shTypKuDB
        '---------------------

        '----------------------kurzy, které si uživatel jeste nevyplnil
        'As "posledni" (Exchange nemají smysl, protoze je prodruzuje Exchnage LAY ( i+ BACK (s KURZY-It.CS= v databazi, pokud jich  )

        '-----------------------
        If boVCETNE_UJETYCHkurzu Then
            ' The stored maximum replaces the loop result only when strictly greater, so on a tie
            ' the exchange result stands.
            If arKurBookmaMAXbaseKurzCiALLku(enTK_BASE) > sgRaterMax Then
                sgRaterMax = arKurBookmaMAXbaseKurzCiALLku(enTK_BASE)  'zapovidam tento kurz byt "best" pri porovnapvanipribeznem z cyklu na-sobky-Exchange
                ' The side text is cleared because a stored maximum carries no back or lay side.
                stBAC_LAY3_Back = "" 'LAY nelze: protoze je to vycet kurzu pro typ Sazky nikoliv second.side kdy je zobrazeno všední sk.(B/L), ale je to celkové zobrazení nejlepších kurzů první druh TK   
                shIND_BookExch_Back = arKurBookmaMAXbaseShInBook(enTK_BASE)
                enTK_Back = arKurBookmaMAXbaseShTyKu(enTK_BASE)
                ' Searches the 10 slots of the winning type for the winning bookmaker to recover
                ' its original odds.
                For shInB5 = 0 To 9
                    If arKurBookmaShInBook(enTK_Back, shInB5) = shIND_BookExch_Back Then
                        sgBest = arKurBookma(enTK_Back, shInB5)
                        sgKurzCISmax_Back = sgRaterMax

                        sgKurzHRUorig_Back = sgBest
                        Exit For
                    End If
                Next shInB5
                ' When the loop ends without Exit For, shInB5 is 10. All three outputs then fall
                ' back to the maximum itself.
                If shInB5 > 9 Then sgBest = sgRaterMax : sgKurzHRUorig_Back = sgRaterMax : sgKurzCISmax_Back = sgRaterMax
            End If
        ElseIf arKurBookmaMAXbaseKurzCiNEuje(enTK_BASE) > sgRaterMax Then
            ' This is the same replacement as the previous branch, but it uses the maximum kept
            ' for the other setting of boVCETNE_UJETYCHkurzu.
            sgRaterMax = arKurBookmaMAXbaseKurzCiNEuje(enTK_BASE)  'zapovidam tento kurz byt "best" pri porovnapvanipribeznem z cyklu na-sobky-Exchange
            stBAC_LAY3_Back = "" 'LAY nelze: protoze je to vycet kurzu pro typ Sazky nikoliv second.side kdy je zobrazeno všední sk.(B/L), ale je to celkové zobrazení nejlepších kurzů první druh TK   
            shIND_BookExch_Back = arKurBookmaMAXbaseShInBook(enTK_BASE)
            enTK_Back = arKurBookmaMAXbaseShTyKu(enTK_BASE)
            For shInB5 = 0 To 9
                If arKurBookmaShInBook(enTK_Back, shInB5) = shIND_BookExch_Back Then
                    sgBest = arKurBookma(enTK_Back, shInB5)
                    sgKurzCISmax_Back = sgRaterMax

                    sgKurzHRUorig_Back = sgBest
                    Exit For
                End If
            Next shInB5
            If shInB5 > 9 Then
                sgBest = sgRaterMax : sgKurzHRUorig_Back = sgRaterMax : sgKurzCISmax_Back = sgRaterMax
            End If
            '--------------------------------
        End If


        ' Holds the maximum before any after-bonus offer is weighed, so the caller can tell how
        ' much the bonus pass added.
        sgKurzCISmaxBez_BLback = sgRaterMax

        '-------------- pitom - ted navic zvazim, zda neni lepsi BACK nabidka v nejakem prichazejicim typu kurzu + exchange
        shIND_BookExch_Back_BL = -999 'při nalezení 'back' ukládám, že nenalezen

        ' This pass continues from sgRaterMax, so an after-bonus offer wins only if it beats
        ' everything so far or ties on a preferred row.
        If boVCET_Nabidek_BL Then
            '---------------------Kurzy od bookmakera normální (nejlepší vzhledem) BACK i+ Exchange LAY 
            For shTypKuDB = 3 To shTypKursuMaxAkt
                If FceTypKurBase(shTypKuDB) <> enTK_BASE Then GoTo dalsiCyklusShTypKuDB_bl
                sgRater = ar_BlExchanSgCis(shTypKuDB, 0)
                If sgRater > sgRaterMax OrElse sgRater = sgRaterMax AndAlso FcePreferredSHOW(shTypKuDB) = shTypKuDB Then
                    If ar_BLExchanBoPouNab(shTypKuDB, 0) Then
                        sgRaterMax = sgRater : sgBest = ar_BlExchan(shTypKuDB, 0) : shInExchanLOWand = ar_BlExchanShTyKuOr(shTypKuDB, 0) : shIND_BookExch_Back_BL = ar_BlExchanShInExch(shTypKuDB, 0) : enTK_Back_BL = shInExchanLOWand
                        If sgRaterMax > 1 Then
                            sgKurzCISmax_Back_BL = sgRaterMax

                            If shInExchanLOWand = shTypKuDB Then
                                ' When the counterpart type is the row itself, the offer is marked
                                ' "->L" and its odds come from ar_BlExchan. This marking mirrors
                                ' the first pass with the labels swapped.
                                stBAC_LAY3_Back_BL = "->L" : sgKurzHRUorig_Back_BL = ar_BlExchan(shTypKuDB, 0)
                            Else
                                stBAC_LAY3_Back_BL = "->B" : sgKurzHRUorig_Back_BL = 0
                                For shBK = 0 To 4
                                    ' This mirrors the lay search above but reads arBLaExchan,
                                    ' keeping the first matching odds above 1.
                                    If arBLaExchanShInExch(shInExchanLOWand, shBK) = ar_BlExchanShInExch(shTypKuDB, 0) Then
                                        sgKurzHRUorig_Back_BL = arBLaExchan(shInExchanLOWand, shBK)
                                        If sgKurzHRUorig_Back_BL > 1 Then
                                            GoTo dalsiCyklusShTypKuDB_bl
                                        End If
                                    End If
                                Next shBK
                                ' If no matching odds were found, the value is derived from sgBest
                                ' through the same two functions as in the first pass.
                                sgKurzHRUorig_Back_BL = FceDejZaokKurzBEFA(FceHrBACtoHrLAY(sgBest))

                            End If
                        End If
                    End If
                End If
dalsiCyklusShTypKuDB_bl:
            Next shTypKuDB
            '---------------------
        End If
        '-----------------

        If boSEZN_UBook4koef AndAlso arSEZN_BookKoefSniz(enTK_BASE) = "" Then 'pokud ještě není vypočteno v měně první strany
            'a nyní přepočtu dolů K ORIG MENE a kurz CIS do nového seznamu arSEZN_BookKoefSniz, aby se mohlo přepočístat dolů
            stkznej = "|"
            ' stkznej starts as "|", so every entry is framed by pipes. This framing lets the
            ' lookup and Replace match whole entries only.
            For shTypKuDB = 3 To shTypKursuMaxAkt
                If FceTypKurBase(shTypKuDB) <> enTK_BASE Then GoTo dalsiCyklusShTypKuDB4
                ' Slots below the start index stored for each type are skipped.
                For in1 = arKurBookmaMAXprvNEujetyByInd(shTypKuDB) To 9
                    stBookIn = UCase(arKurBookmaStBook4(shTypKuDB, in1))
                    If stBookIn = "" Then GoTo dalsi_in1
                    sgSg_BACKin = arKurBookmaSgCis(shTypKuDB, in1)
                    If sgSg_BACKin > 0 Then
                        lgStart = 1   'START hledání
                        stHomeJmen = "|" & stBookIn & ";"
                        ' The lookup runs from position 1 for "|NAME;". An empty result is taken
                        ' to mean the name is not listed yet.
                        stAr2 = StringBetween12(lgStart, stkznej, stHomeJmen, "|", False)
                        If stAr2 = "" Then
                            Try
                                ' The relative distance from the maximum is computed. For example,
                                ' a value of 1.90 against a maximum of 2.00 gives -0.05, which
                                ' "###.###" formats as "-.05".
                                stKoef = Format((sgSg_BACKin - sgRaterMax) / sgRaterMax, "###.###")
                            Catch ex As Exception
                                stKoef = "-,99"
                            End Try
                            ' "###.###" renders zero as an empty string, for example when the
                            ' value equals the maximum, so "0" is written instead.
                            If stKoef = "" Then stKoef = "0"
                            stkznej = stkznej & stBookIn & ";" & stKoef & "|"
                        Else
                            'jestliže skutečná hodnota je větší než již zapsaná, pak přepiš
                            Try
                                sgRater99 = (sgSg_BACKin - sgRaterMax) / sgRaterMax
                            Catch ex As Exception
                                sgRater99 = -0.99
                            End Try
                            ' The entry is replaced only when the stored text parses, the new
                            ' coefficient is higher, and the value does not exceed the maximum.
                            ' For example, a stored -0.1 is replaced by -0.05.
                            If FceSingleTryParseOK(stAr2, sgBestKurzu, 0) AndAlso sgRater99 > sgBestKurzu AndAlso sgSg_BACKin <= sgRaterMax Then
                                'máte tady druhý a dál oddělovací (přepisovací) znak "|", protože jinak by se stalo, že pro součást ";" = ";1.9" dojde k přepisu i následné součásti ";1.9;" jako certransakce z "|" =>"|"
                                stKoef = Format(sgRater99, "###.###")
                                If stKoef = "" Then stKoef = "0"
                                ' Names are unique in the list, because a new entry is appended
                                ' only when the lookup fails.
                                stkznej = Replace(stkznej, "|" & stBookIn & ";" & stAr2 & "|", "|" & stBookIn & ";" & stKoef & "|")
                            End If
                        End If
                    End If
dalsi_in1:
                Next in1
dalsiCyklusShTypKuDB4:
            Next shTypKuDB
            ' The list and the maximum it was measured against are stored together under the same
            ' base type.
            arSEZN_BookKoefSniz(enTK_BASE) = stkznej : arKurzCisMax(enTK_BASE) = sgRaterMax
        End If

        'Lay->Back nabidky se v jinem modulu uskuteci


    End Sub

End Module
