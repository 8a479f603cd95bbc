Partial Public Class frmMDIsureBets
    Inherits Form

    ''' <summary>
    ''' Appends the quotes for odds type enTK_TypNumPOZ to the table of row shIND_03 in three
    ''' passes: bookmaker slots, then the arBLaExchan slots, then the ar_BlExchan slots. Before
    ''' every insert the registry is checked, so one office and key gives only one table row, and a
    ''' later quote can replace that row's values only when its return is higher.
    ''' </summary>
    Private Sub SubCmdAddItemsBookExch(ByVal shIND_03 As Short, ByVal enTK_TypNumPOZ As modKurzyRutiny.ENtk, ByVal enTK_BASE As modKurzyRutiny.ENtk)

        ' Columns in this table: 0 office index, 1 base type, 2 suffix (empty for bookmakers), 3
        ' numeric odds type, 4 return as padded text, 5 raw odds, filled only when they differ
        ' from the return.
        With arWcTabCmbSaKa(shIND_03)

            Dim enTK_TypSHOW As ENtk
            ' Bookmaker quotes are added only when this value matches enTK_BASE; it is also stored
            ' in column 1 of those rows.
            enTK_TypSHOW = FceTypKurBase(enTK_TypNumPOZ)

            '0. Add HB
            If enTK_TypSHOW = enTK_BASE Then
                Dim shBook_N As Byte
                ' Ten bookmaker slots are scanned for this odds type.
                For shBook_N = 0 To 9
                    ' Slots at or past arKurBookmaMAXprvNEujetyByInd for this type may overwrite
                    ' an existing row; an earlier slot whose key is already registered is skipped.
                    Dim blMovePASS As Boolean = (shBook_N >= arKurBookmaMAXprvNEujetyByInd(enTK_TypNumPOZ))

                    Dim sgKurzHB As Single
                    sgKurzHB = arKurBookma(enTK_TypNumPOZ, shBook_N)
                    ' Empty slots and odds of 1 or less are ignored.
                    If sgKurzHB > 1! Then
                        Dim typKurSHOW As ENtk
                        typKurSHOW = FceTypKurShow(enTK_TypNumPOZ)

                        Dim shIND_02 As Short
                        shIND_02 = arKurBookmaShInBook(enTK_TypNumPOZ, shBook_N)
                        ' Declared Single because it holds the value from arKurBookmaSgCis, which
                        ' is written to column 4 and compared there, while sgKurzHB goes into
                        ' column 5 only when it differs. Example: raw 2.10 with 2.05 here gives
                        ' column 4 "2.050" and column 5 "2.100".
                        Dim shIND_SaKa As Single
                        shIND_SaKa = arKurBookmaSgCis(enTK_TypNumPOZ, shBook_N)

                        Dim vsptrnIndSaKa_enTKshow As String
                        ' The bookmaker key has no suffix after the type, so it cannot match the
                        ' exchange keys, which end in BAC, LAY, ->L or ->B.
                        vsptrnIndSaKa_enTKshow = "|" & shIND_02 & "," & typKurSHOW & ","

                        Dim shPozVstepu As Short
                        shPozVstepu = InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow)

                        If shPozVstepu = 0 Then
                            .AddSR()
                            Dim loIndNewBACK As Long
                            loIndNewBACK = .CountSR - 1
                            ' Mid drops the leading pipe, and the trailing pipe becomes the
                            ' separator that the next lookup needs.
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                            .Value(0, loIndNewBACK) = shIND_02
                            .Value(1, loIndNewBACK) = enTK_TypSHOW
                            .Value(2, loIndNewBACK) = ""
                            .Value(3, loIndNewBACK) = enTK_TypNumPOZ
                            .Value(4, loIndNewBACK) = LPad(Format(shIND_SaKa, "##0.000"), 7)
                            .Value(5, loIndNewBACK) = IIf(sgKurzHB = shIND_SaKa, "", LPad(Format(sgKurzHB, "##0.000"), 7))

                            arPocKurzuToCmb(shIND_03) += 1

                        ElseIf blMovePASS Then

                            ' Moves to the row number stored after the key. Example: registry
                            ' "|7,12,3|" with key "|7,12," found at 1 (length 6) gives position 7;
                            ' the next pipe is at 8, so Mid returns "3".
                            shPozVstepu += Len(vsptrnIndSaKa_enTKshow)
                            Dim shPozKoncovKursor As Short
                            shPozKoncovKursor = InStr(shPozVstepu, stRetIndSaKa_enTKshow_IndRad, "|")
                            Dim ptrnINTEGER_posOBS As String
                            ptrnINTEGER_posOBS = Mid(stRetIndSaKa_enTKshow_IndRad, shPozVstepu, shPozKoncovKursor - shPozVstepu)
                            Dim loIndNewBACK As Long
                            ' A row number that does not parse becomes -1, and the update below is
                            ' skipped.
                            FceIntegerTryParseOK(ptrnINTEGER_posOBS, loIndNewBACK, -1)
                            If loIndNewBACK >= 0 Then
                                ptrnINTEGER_posOBS = .Value(4, loIndNewBACK)

                                Dim sgSumaPosOBSaZAPISuj As Single
                                ' The stored return is read back from its column-4 text. The row
                                ' keeps the higher value; text that does not parse leaves it
                                ' unchanged.
                                If FceSingleTryParseOK(ptrnINTEGER_posOBS, sgSumaPosOBSaZAPISuj, 0) Then
                                    If shIND_SaKa > sgSumaPosOBSaZAPISuj Then
                                        .Value(4, loIndNewBACK) = LPad(Format(shIND_SaKa, "##0.000"), 7)
                                        .Value(5, loIndNewBACK) = IIf(sgKurzHB = shIND_SaKa, "", LPad(Format(sgKurzHB, "##0.000"), 7))
                                    End If
                                End If
                            End If
                        End If
                    End If

                Next
            End If


            'A. Add LA 
            Dim byShINbo_N As Byte
            ' Five exchange slots are scanned in each of the two exchange passes.
            For byShINbo_N = 0 To 4
                Dim sgKurzLA As Single
                sgKurzLA = arBLaExchan(enTK_TypNumPOZ, byShINbo_N)
                If sgKurzLA > 1! Then
                    Dim byShINBook_KtIndexJeTotoTypBASE As Short
                    ' Odds type that the slot was recorded under. If it equals the requested type
                    ' the quote is native (A1); otherwise it is used only when FceDejDoplKurz maps
                    ' it back to the requested type (A2).
                    byShINBook_KtIndexJeTotoTypBASE = arBLaExchanShTyKuOr(enTK_TypNumPOZ, byShINbo_N)

                    Dim enTK_typDopl As modKurzyRutiny.ENtk
                    ' Type number given to the LAY rows that this pass adds.
                    enTK_typDopl = FceDejDoplKurz(enTK_TypNumPOZ)

                    Dim shIND_SaKa As Short
                    shIND_SaKa = arBLaExchanShInExch(enTK_TypNumPOZ, byShINbo_N)


                    'A1.
                    If enTK_TypNumPOZ = byShINBook_KtIndexJeTotoTypBASE Then
                        Dim vsptrnIndSaKa_enTKshow As String
                        ' The suffix is attached straight to the show-type number, e.g.
                        ' "|4,12BAC,".
                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(enTK_TypNumPOZ) & "BAC,"
                        If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow) = 0 Then
                            Dim loIndNewBACK As Long
                            ' SubAddItemBookExch computes the commission-adjusted return, adds or
                            ' updates the row, registers its own key built from the numeric type,
                            ' and returns the row index through loIndNewBACK. The line below
                            ' registers a second key for that row, built from the show type.
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzLA, shIND_SaKa, enTK_TypNumPOZ, "BAC", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                            GoTo LB1
                        End If
                    End If

                    'A2.
                    Dim enTK_typJEDen_nbo_typDALSI As Short
                    ' Type that FceDejDoplKurz gives for the slot's original type; A2ca applies
                    ' only when this equals the requested type.
                    enTK_typJEDen_nbo_typDALSI = FceDejDoplKurz(byShINBook_KtIndexJeTotoTypBASE)



                    'A2ca.
                    If enTK_TypNumPOZ = enTK_typJEDen_nbo_typDALSI Then
                        Dim sgKurzLA_HBpravyMIN As Single
                        ' 9999 serves as "nothing found yet". If no slot of this exchange
                        ' qualifies, the pattern stays empty and no row is added.
                        sgKurzLA_HBpravyMIN = 9999


                        Dim vsptrnIndSaKa_enTKshow As String
                        vsptrnIndSaKa_enTKshow = ""
                        Dim byTkDALSI_NindexPOZ_minKurz_LAYchooser As Byte

                        For byTkDALSI_NindexPOZ_minKurz_LAYchooser = 0 To 4
                            ' Only slots that belong to the same exchange shIND_SaKa are compared.
                            If ar_BlExchanShInExch(byShINBook_KtIndexJeTotoTypBASE, byTkDALSI_NindexPOZ_minKurz_LAYchooser) = shIND_SaKa Then

                                Dim vsptrnIndSaKa_enTKshow_minKurz_LAYchooser As Object
                                vsptrnIndSaKa_enTKshow_minKurz_LAYchooser = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "LAY,"
                                ' The key does not change inside the loop, so it is either already
                                ' registered for every slot or for none.
                                If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow_minKurz_LAYchooser) = 0 Then
                                    Dim sgKurzLA_HBpravyMIN_minKurz_LAYchooser As Single
                                    sgKurzLA_HBpravyMIN_minKurz_LAYchooser = ar_BlExchan(byShINBook_KtIndexJeTotoTypBASE, byTkDALSI_NindexPOZ_minKurz_LAYchooser)
                                    If sgKurzLA_HBpravyMIN_minKurz_LAYchooser < sgKurzLA_HBpravyMIN Then
                                        sgKurzLA_HBpravyMIN = sgKurzLA_HBpravyMIN_minKurz_LAYchooser
                                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "LAY,"
                                    End If
                                End If
                            End If
                        Next
                        If vsptrnIndSaKa_enTKshow <> "" Then
                            Dim loIndNewBACK As Long
                            ' Because the suffix is LAY, SubAddItemBookExch turns odds o into
                            ' o/(o-1) before commission; for example 3.0 becomes 1.5.
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzLA_HBpravyMIN, shIND_SaKa, enTK_typDopl, "LAY", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                        End If

                        ' Once the scan has added a row, this key is registered and the check
                        ' fails. This step therefore adds the FceHrBACtoHrLAY conversion of the
                        ' slot's own quote only when the scan found nothing.
                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "LAY,"
                        If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow) = 0 Then
                            Dim sgKurzLA_HBpravy As Single
                            sgKurzLA_HBpravy = FceHrBACtoHrLAY(sgKurzLA)

                            Dim loIndNewBACK As Long
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzLA_HBpravy, shIND_SaKa, enTK_typDopl, "LAY", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                        End If
                    End If
' Jump target that ends A for this slot after a native BAC row has been added.
LB1:
                End If
            Next

            'B. Add HA 
            For byShINbo_N = 0 To 4
                Dim sgKurzHA As Single
                ' Second exchange pass. It mirrors A with the two arrays swapped: native quotes
                ' become "->L" rows, and cross-type quotes become "->B" rows.
                sgKurzHA = ar_BlExchan(enTK_TypNumPOZ, byShINbo_N)
                If sgKurzHA > 1! Then


                    Dim byShINBook_KtIndexJeTotoTypBASE As Short
                    ' Original type of this ar_BlExchan slot, which picks B1 or B2 as in A.
                    byShINBook_KtIndexJeTotoTypBASE = ar_BlExchanShTyKuOr(enTK_TypNumPOZ, byShINbo_N)

                    Dim enTK_typDopl As modKurzyRutiny.ENtk
                    enTK_typDopl = FceDejDoplKurz(enTK_TypNumPOZ)

                    Dim shIND_SaKa As Short
                    shIND_SaKa = ar_BlExchanShInExch(enTK_TypNumPOZ, byShINbo_N)

                    'B1.
                    If enTK_TypNumPOZ = byShINBook_KtIndexJeTotoTypBASE Then
                        Dim vsptrnIndSaKa_enTKshow As String

                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(enTK_TypNumPOZ) & "->L,"
                        If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow) = 0 Then
                            Dim loIndNewBACK As Long
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzHA, shIND_SaKa, byShINBook_KtIndexJeTotoTypBASE, "->L", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                            GoTo LB2
                        End If
                    End If

                    'B2.
                    Dim enTK_typJEDen_nbo_typDALSI As Short
                    enTK_typJEDen_nbo_typDALSI = FceDejDoplKurz(byShINBook_KtIndexJeTotoTypBASE)

                    'B2a.
                    If enTK_TypNumPOZ = enTK_typJEDen_nbo_typDALSI Then
                        Dim sgKurzHA_HBpravyMIN As Single
                        sgKurzHA_HBpravyMIN = 9999
                        Dim vsptrnIndSaKa_enTKshow As String
                        vsptrnIndSaKa_enTKshow = ""
                        Dim byTkDALSI_NindexPOZ_minKurz_LAYchooser As Byte
                        For byTkDALSI_NindexPOZ_minKurz_LAYchooser = 0 To 4
                            ' Only slots of the same exchange are considered.
                            If arBLaExchanShInExch(byShINBook_KtIndexJeTotoTypBASE, byTkDALSI_NindexPOZ_minKurz_LAYchooser) = shIND_SaKa Then

                                Dim vsptrnIndSaKa_enTKshow_minKurz_LAYchooser As Object
                                vsptrnIndSaKa_enTKshow_minKurz_LAYchooser = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "->B,"
                                If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow_minKurz_LAYchooser) = 0 Then
                                    Dim sgKurzHA_HBpravyMIN_minKurz_LAYchooser As Single
                                    sgKurzHA_HBpravyMIN_minKurz_LAYchooser = arBLaExchan(byShINBook_KtIndexJeTotoTypBASE, byTkDALSI_NindexPOZ_minKurz_LAYchooser)
                                    If sgKurzHA_HBpravyMIN_minKurz_LAYchooser < sgKurzHA_HBpravyMIN Then
                                        sgKurzHA_HBpravyMIN = sgKurzHA_HBpravyMIN_minKurz_LAYchooser
                                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "->B,"
                                    End If
                                End If
                            End If
                        Next

                        If vsptrnIndSaKa_enTKshow <> "" Then
                            Dim loIndNewBACK As Long
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzHA_HBpravyMIN, shIND_SaKa, enTK_typDopl, "->B", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                        End If


                        ' As at the end of A2ca: when nothing is registered under this key, the
                        ' slot's own quote is converted with FceHrBACtoHrLAY and added.
                        vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & FceTypKurShow(byShINBook_KtIndexJeTotoTypBASE) & "->B,"
                        If InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow) = 0 Then
                            Dim sgKurzHA_HBpravy As Single
                            sgKurzHA_HBpravy = FceHrBACtoHrLAY(sgKurzHA)

                            Dim loIndNewBACK As Long
                            SubAddItemBookExch(shIND_03, enTK_BASE, sgKurzHA_HBpravy, shIND_SaKa, enTK_typDopl, "->B", loIndNewBACK)
                            stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                        End If
                    End If
' Jump target that ends B for this slot after a native "->L" row has been added.
LB2:
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Adds one exchange quote to the table of row shIND_03, or updates the row already registered
    ''' under "|office,typeNumSuffix,". The row index goes back to the caller through loIndNewBACK.
    ''' </summary>
    Private Sub SubAddItemBookExch(ByVal shIND_03 As Short, ByVal enTK_BASE As modKurzyRutiny.ENtk, ByVal sgKURZ_HRUnew As Single, ByVal shIND_SaKa As Short, ByVal shTypKur_NUM As Short, ByVal stBAC_LAY3 As String, ByRef loIndNewBACK As Long)


        With arWcTabCmbSaKa(shIND_03)

            Dim enTK_TypSHOW As ENtk
            enTK_TypSHOW = FceTypKurShow(FceTypKurFrom_TKnumBacLay3(shTypKur_NUM, stBAC_LAY3))


            Dim sgRETURNtoPOLE As Single

            Dim sgSazKanTax As Single
            ' Rate for this office from FceSazKanTaxShIn, which FceHrBACtoCiBAC applies to the
            ' odds.
            sgSazKanTax = FceSazKanTaxShIn(shIND_SaKa)

            ' LAY and "->B" odds o are first turned into o/(o-1). If that step throws, the return
            ' keeps its default of 0.
            If stBAC_LAY3 = "LAY" Or stBAC_LAY3 = "->B" Then
                Try
                    sgRETURNtoPOLE = FceHrBACtoCiBAC(sgKURZ_HRUnew / (sgKURZ_HRUnew - 1), sgSazKanTax)
                Catch ex As Exception
                End Try
            Else
                sgRETURNtoPOLE = FceHrBACtoCiBAC(sgKURZ_HRUnew, sgSazKanTax)
            End If


            Dim vsptrnIndSaKa_enTKshow As String
            ' The key uses the numeric type with the suffix attached directly, e.g. "|4,17LAY,".
            ' This is the same registry the caller appends to.
            vsptrnIndSaKa_enTKshow = "|" & shIND_SaKa & "," & shTypKur_NUM & stBAC_LAY3 & ","

            Dim shPozVstepu As Short
            shPozVstepu = InStr(stRetIndSaKa_enTKshow_IndRad, vsptrnIndSaKa_enTKshow)

            If shPozVstepu = 0 Then
                .AddSR()
                ' New rows sit at the end of the table, so the new index is the count minus one.
                loIndNewBACK = .CountSR - 1
                stRetIndSaKa_enTKshow_IndRad &= Mid(vsptrnIndSaKa_enTKshow, 2) & loIndNewBACK & "|"
                .Value(0, loIndNewBACK) = shIND_SaKa
                .Value(1, loIndNewBACK) = enTK_BASE
                .Value(2, loIndNewBACK) = stBAC_LAY3
                .Value(3, loIndNewBACK) = shTypKur_NUM
                .Value(4, loIndNewBACK) = LPad(Format(sgRETURNtoPOLE, "##0.000"), 7)
                ' Column 5 stays empty when the return equals the odds passed in, for example when
                ' commission leaves them unchanged.
                .Value(5, loIndNewBACK) = IIf(sgKURZ_HRUnew = sgRETURNtoPOLE, "", LPad(Format(sgKURZ_HRUnew, "##0.000"), 7))
                arPocKurzuToCmb(shIND_03) += 1

            Else

                ' Reads the stored row number the same way as the bookmaker branch of
                ' SubCmdAddItemsBookExch.
                shPozVstepu += Len(vsptrnIndSaKa_enTKshow)
                Dim shPozKoncovKursor As Short
                shPozKoncovKursor = InStr(shPozVstepu, stRetIndSaKa_enTKshow_IndRad, "|")
                Dim ptrnINTEGER_posOBS As String
                ptrnINTEGER_posOBS = Mid(stRetIndSaKa_enTKshow_IndRad, shPozVstepu, shPozKoncovKursor - shPozVstepu)

                ' When the number cannot be parsed, the caller receives -1 in loIndNewBACK.
                FceIntegerTryParseOK(ptrnINTEGER_posOBS, loIndNewBACK, -1)
                If loIndNewBACK >= 0 Then
                    ptrnINTEGER_posOBS = .Value(4, loIndNewBACK)
                    Dim sgSumaPosOBSaZAPISuj As Single
                    If FceSingleTryParseOK(ptrnINTEGER_posOBS, sgSumaPosOBSaZAPISuj, 0) Then
                        ' A better return also replaces the suffix and the type number, so the row
                        ' shows the quote it came from.
                        If sgRETURNtoPOLE > sgSumaPosOBSaZAPISuj Then
                            .Value(2, loIndNewBACK) = stBAC_LAY3
                            .Value(3, loIndNewBACK) = shTypKur_NUM
                            .Value(4, loIndNewBACK) = LPad(Format(sgRETURNtoPOLE, "##0.000"), 7)
                            .Value(5, loIndNewBACK) = IIf(sgKURZ_HRUnew = sgRETURNtoPOLE, "", LPad(Format(sgKURZ_HRUnew, "##0.000"), 7))
                        End If
                    End If
                End If
            End If
        End With

    End Sub


    ''' <summary>
    ''' Adds unpriced rows to the table of row shIND_03. Which rows are added depends on the range
    ''' of inIND_SAKA. Column 4 gets FceTridSnizCislo of a counter field, and neither the registry
    ''' nor arPocKurzuToCmb is touched.
    ''' </summary>
    Private Sub SubCmdAddItemsBetOpt(ByVal shIND_03 As Short, ByVal inIND_SAKA As Integer, ByVal inTYPkur_numDALS As Integer)
        Dim inTYPkur_num As Integer

        With arWcTabCmbSaKa(shIND_03)


            ' Special indexes of -997 and below add one blank row. -997 shows shAktVetaPoc998 + 1,
            ' and any lower value (for example -998) shows shAktVetaKurzNul.
            If inIND_SAKA <= -997 Then
                .AddSR()
                Dim loIndNewBACK As Long
                loIndNewBACK = .CountSR - 1
                .Value(0, loIndNewBACK) = inIND_SAKA
                .Value(1, loIndNewBACK) = ""
                .Value(2, loIndNewBACK) = ""
                .Value(3, loIndNewBACK) = ""

                .Value(4, loIndNewBACK) = IIf(inIND_SAKA = -997, FceTridSnizCislo(shAktVetaPoc998 + 1), FceTridSnizCislo(shAktVetaKurzNul))
                .Value(5, loIndNewBACK) = ""
            ElseIf inIND_SAKA >= inIndBookmaMin Or (-inIND_SAKA >= inIndNnBookMin And -inIND_SAKA <= inIndNnBookMax) Then 'precti kurzy z Bookmaker
                If FceUsedTypKurzuBook(inTYPkur_numDALS) Then
                    .AddSR()
                    Dim loIndNewBACK As Long
                    loIndNewBACK = .CountSR - 1
                    .Value(0, loIndNewBACK) = inIND_SAKA
                    .Value(1, loIndNewBACK) = FceTypKurBase(inTYPkur_numDALS)
                    .Value(2, loIndNewBACK) = ""
                    .Value(3, loIndNewBACK) = inTYPkur_numDALS
                    .Value(4, loIndNewBACK) = FceTridSnizCislo(shAktVetaKurzNul)
                    .Value(5, loIndNewBACK) = ""
                End If
            ElseIf inIND_SAKA >= 0 Or (-inIND_SAKA >= inIndNnExchMin And -inIND_SAKA <= inIndNnExchMax) Then 'precti BLa co muze byt inTYPkur_balim
                ' The requested type gets two rows, "BAC" and "->L", when FceUsedTypKurzuExchBAC
                ' allows it.
                If FceUsedTypKurzuExchBAC(inTYPkur_numDALS) Then 'precti HBBAC a LAYBAC

                    .AddSR()
                    Dim loIndNewBACK As Long
                    loIndNewBACK = .CountSR - 1
                    .Value(0, loIndNewBACK) = inIND_SAKA
                    .Value(1, loIndNewBACK) = FceTypKurBase(inTYPkur_numDALS)
                    .Value(2, loIndNewBACK) = "BAC"
                    .Value(3, loIndNewBACK) = inTYPkur_numDALS
                    .Value(4, loIndNewBACK) = FceTridSnizCislo(shAktVetaKurzNul)
                    .Value(5, loIndNewBACK) = ""

                    .AddSR()
                    loIndNewBACK = .CountSR - 1
                    .Value(0, loIndNewBACK) = inIND_SAKA
                    .Value(1, loIndNewBACK) = FceTypKurBase(inTYPkur_numDALS)
                    .Value(2, loIndNewBACK) = "->L"
                    .Value(3, loIndNewBACK) = inTYPkur_numDALS
                    .Value(4, loIndNewBACK) = FceTridSnizCislo(shAktVetaKurzNul)
                    .Value(5, loIndNewBACK) = ""


                End If


                'precti doplnky inTYPkur_balim
                inTYPkur_num = FceDejDoplKurz(inTYPkur_numDALS)

                ' The type from FceDejDoplKurz gets "LAY" and "->B" rows; a result of zero or
                ' below adds nothing.
                If inTYPkur_num > 0 Then
                    If FceUsedTypKurzuExchBAC(inTYPkur_num) Then
                        .AddSR()
                        Dim loIndNewBACK As Long
                        loIndNewBACK = .CountSR - 1
                        .Value(0, loIndNewBACK) = inIND_SAKA
                        .Value(1, loIndNewBACK) = FceTypKurBase(inTYPkur_num)
                        .Value(2, loIndNewBACK) = "LAY"
                        .Value(3, loIndNewBACK) = inTYPkur_num
                        .Value(4, loIndNewBACK) = FceTridSnizCislo(shAktVetaKurzNul)
                        .Value(5, loIndNewBACK) = ""

                        .AddSR()
                        loIndNewBACK = .CountSR - 1
                        .Value(0, loIndNewBACK) = inIND_SAKA
                        .Value(1, loIndNewBACK) = FceTypKurBase(inTYPkur_num)
                        .Value(2, loIndNewBACK) = "->B"
                        .Value(3, loIndNewBACK) = inTYPkur_num
                        .Value(4, loIndNewBACK) = FceTridSnizCislo(shAktVetaKurzNul)
                        .Value(5, loIndNewBACK) = ""
                    End If
                End If
            End If
        End With
    End Sub


    ''' <summary>
    ''' Expands a pipe-separated list of odds-type numbers into every type from 3 to 262 that shares
    ''' a show type with one of them, and returns the list as "|n|m|". A type whose base differs
    ''' from enTK_BASE gets a "-" prefix; a type that is its own FcePreferredSHOW goes to the front.
    ''' </summary>
    Private Function FceDoplnTypyKurOdpovidajiciShow(ByVal stVSTUP_TypyKurSHOW As String, ByVal enTK_BASE As modKurzyRutiny.ENtk) As String

        ' The result starts as "|" so that every entry is preceded by a pipe and "|n|" lookups
        ' work. Example: adding 5 gives "|5|", then a preferred 7 gives "|7|5|".
        Dim stSEARCH_2_6Code As String = "|"

        Dim nu_TypKurGroup As Short
        Dim shKoncovPoz As Short
        Dim nu_TypKur As Short
        Dim stExistTypKurs As String
        Do

            ' Takes the text before the first pipe. A last token with no pipe empties the input
            ' and ends the loop, so an empty input returns "|".
            shKoncovPoz = InStr(stVSTUP_TypyKurSHOW, "|")
            If shKoncovPoz > 0 Then
                stExistTypKurs = Trim(Mid(stVSTUP_TypyKurSHOW, 1, shKoncovPoz - 1))
                stVSTUP_TypyKurSHOW = Trim(Mid(stVSTUP_TypyKurSHOW, shKoncovPoz + 1))
            Else
                stExistTypKurs = Trim(stVSTUP_TypyKurSHOW)
                stVSTUP_TypyKurSHOW = ""
            End If
            If stExistTypKurs <> "" Then
                ' Tokens that are not numbers become -1 and, like types below 3, add nothing.
                FceShortTryParseOK(stExistTypKurs, nu_TypKurGroup, -1)
                If nu_TypKurGroup >= 3 Then
                    For nu_TypKur = 3 To 262
                        Dim blUseTypKurz As Boolean
                        ' Types whose base differs from enTK_BASE are stored negated, so the same
                        ' type never appears both with and without the sign.
                        blUseTypKurz = (FceTypKurBase(nu_TypKur) <> enTK_BASE)
                        If FceTypKurShow(nu_TypKur) = FceTypKurShow(nu_TypKurGroup) Then
                            stExistTypKurs = "|" & IIf(blUseTypKurz, "-", "") & nu_TypKur & "|"
                            ' Duplicates are skipped, so two input types with the same show type
                            ' add their group only once.
                            If InStr(stSEARCH_2_6Code, stExistTypKurs) = 0 Then
                                If FcePreferredSHOW(nu_TypKur) = nu_TypKur Then
                                    ' The new entry is put in front and the old leading pipe
                                    ' dropped: "|7|" with "5|" gives "|7|5|".
                                    stSEARCH_2_6Code = stExistTypKurs & Mid(stSEARCH_2_6Code, 2)
                                Else
                                    stSEARCH_2_6Code &= Mid(stExistTypKurs, 2)
                                End If
                            End If
                        End If
                    Next
                End If
            End If

        Loop Until stVSTUP_TypyKurSHOW = ""

        Return stSEARCH_2_6Code
    End Function

    ''' <summary>
    ''' Moves the negative entries of a "|n|m|" list behind the others, each part keeping its order:
    ''' "|7|-9|5|" gives "|7|5|-9|".
    ''' </summary>
    Private Function FceSortZaporneNaKonec(ByVal stTypyKur As String) As String
        Dim stKladne As String = "|", stZaporne As String = ""
        For Each stTyp As String In Split(Mid(stTypyKur, 2), "|")
            If Mid(stTyp, 1, 1) = "-" Then
                stZaporne &= stTyp & "|"
            ElseIf stTyp <> "" Then
                stKladne &= stTyp & "|"
            End If
        Next
        Return stKladne & stZaporne
    End Function


End Class
