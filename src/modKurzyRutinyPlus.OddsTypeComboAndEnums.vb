Partial Module modKurzyRutinyPlus
    ''' <summary>
    ''' Sorts the four codes ascending with repeated swap passes that stop once a pass makes no
    ''' swap, then joins their numbers with commas, so (3,1,2,0) gives "0,1,2,3".
    ''' </summary>
    Private Function FceSezn4xTK(
          enTK0 As modKurzyRutiny.ENtk _
        , enTK1 As modKurzyRutiny.ENtk _
        , enTK2 As modKurzyRutiny.ENtk _
        , enTK3 As modKurzyRutiny.ENtk
        ) As String
        Dim boAscend As Boolean
        Dim enTmp As modKurzyRutiny.ENtk
        Do
            boAscend = True
            If enTK0 > enTK1 Then
                enTmp = enTK0 : enTK0 = enTK1 : enTK1 = enTmp
                boAscend = False
            End If
            If enTK1 > enTK2 Then
                enTmp = enTK1 : enTK1 = enTK2 : enTK2 = enTmp
                boAscend = False
            End If
            If enTK2 > enTK3 Then
                enTmp = enTK2 : enTK2 = enTK3 : enTK3 = enTmp
                boAscend = False
            End If

        Loop Until boAscend
        Return CInt(enTK0) & "," & CInt(enTK1) & "," & _
                CInt(enTK2) & "," & CInt(enTK3)
    End Function
    Public Sub SubNastavSelectIndexComboBoxu( _
          ByVal cmbZAKL_TypKurzu As System.Windows.Forms.ComboBox _
        , ByVal shTypKurzu_PrvPOSL As Short)
        Dim stTypKur As String ' typ kurzu  ! VÁŽNÝ pro dešifrování
        Dim shRadek As Integer

        With cmbZAKL_TypKurzu
            ' Values 0 and 1 are taken as direct indexes, matching the two summary rows added when
            ' boItem0_JEN_VYZNAMNE is set; higher values are searched by type number from row 2
            ' on.
            If shTypKurzu_PrvPOSL <= 1 Then
                .SelectedIndex = shTypKurzu_PrvPOSL
            Else
                For shRadek = 2 To .Items.Count - 1
                    stTypKur = CStr(.Items(shRadek))
                    ' Each row's text is converted back to a type number and compared, so the
                    ' first row whose type matches wins.
                    If modKurzyRutiny.FceTextToTypKur(stTypKur) = shTypKurzu_PrvPOSL Then
                        .SelectedIndex = shRadek
                        Exit Sub
                    End If
                Next
                ' ani na posledním řádku typ. kurzu nenalezen
                '   -> Index = -1
                .SelectedIndex = -1
            End If
        End With
    End Sub


    'Cíl:
    '1) změny v názvech typů kurzu
    '2) menší přehlednost kvůli zobrazení extém. koeficientů SureShops
    '3) zachování migrací na DB z čísel typů koeficientu
    Public Sub SubNaplnComboboxZaklTypKurzu(ByVal cmbZAKL_TypKurzu As System.Windows.Forms.ComboBox _
        , ByVal boPOCTY_GOLU As Boolean _
        , ByVal boVCETNE_REM As Boolean _
        , Optional ByVal boItem0_JEN_VYZNAMNE As Boolean = True _
        )
        Dim lgRad As Long
        Dim stTypKu As String '  pro propojovací funkci na stNazKur
        Dim stNazKurzu As String
        Dim stTypKur3_OLD As String

        Dim enTypKu As modKurzyRutiny.ENtk

        Dim boBezneZdroje As Boolean

        Try
            ' Zero rows or an exception both mean there is no usable imported data, and the fixed
            ' type lists are shown instead.
            lgRad = wcTabPomVaBe.CountSR()  ' !  nekontrolovat na = 0
            boBezneZdroje = (lgRad = 0)     ' podle sec. CIN jsou zdroje nedost.
        Catch ex As Exception
            boBezneZdroje = True
            ' = 0 (. 0: nenalezena chyba -> skutečně k vyvolání na konci)
        End Try
        stTypKur3_OLD = ""

        With cmbZAKL_TypKurzu
            .Items.Clear()
            ' These two rows take indexes 0 and 1, which SubNastavSelectIndexComboBoxu selects
            ' directly.
            If boItem0_JEN_VYZNAMNE Then
                .Items.Add(modJazykyReg.FceTextJA("významné kombinace"))
                .Items.Add(modJazykyReg.FceTextJA("jen velmi významné"))
            End If
            ' The branches are checked in order, so the goals list takes precedence over the other
            ' two lists.
            If boPOCTY_GOLU Then
                For enTypKu = modKurzyRutiny.ENtk.enGoalsM0p To modKurzyRutiny.ENtk.enGoalsKC_Overunder_0C
                    Select Case enTypKu
                        ' The N1_–N9_ codes fall inside the goals range but are left out of the
                        ' list.
                        Case modKurzyRutiny.ENtk.enGoalsN1_, _
                                modKurzyRutiny.ENtk.enGoalsN2_, _
                                modKurzyRutiny.ENtk.enGoalsN3_, _
                                modKurzyRutiny.ENtk.enGoalsN4_, _
                                modKurzyRutiny.ENtk.enGoalsN5_, _
                                modKurzyRutiny.ENtk.enGoalsN6_, _
                                modKurzyRutiny.ENtk.enGoalsN7_, _
                                modKurzyRutiny.ENtk.enGoalsN8_, _
                                modKurzyRutiny.ENtk.enGoalsN9_
                            ' vynehat
                        Case Else
                            .Items.Add(modKurzyRutiny.FceTypKurText(enTypKu))
                    End Select
                Next
            ElseIf boVCETNE_REM Or boBezneZdroje Then
                For enTypKu = modKurzyRutiny.ENtk.enKonP1 To modKurzyRutiny.ENtk.enSRad0
                    stNazKurzu = modKurzyRutiny.FceTypKurText(enTypKu)
                    ' Nezobraz nevyužito dosud
                    If Trim(Replace(stNazKurzu, "?", "")) <> "" Then
                        ' The leading space marks the row as a type name in these lists and in the
                        ' imported list.
                        .Items.Add(" " & stNazKurzu) '!  MEZERA
                    End If
                Next

                ' Every type in this second range is also added only when its text is not blank.
                For enTypKu = modKurzyRutiny.ENtk.enKonH00_1 To modKurzyRutiny.ENtk.enMinu88
                    stNazKurzu = modKurzyRutiny.FceTypKurText(enTypKu)
                    ' Nezobraz nevyužito dosud
                    If Trim(Replace(stNazKurzu, "?", "")) <> "" Then
                        .Items.Add(" " & stNazKurzu) '! MEZERA
                    End If
                Next

                ' object 1-4h
                For enTypKu = modKurzyRutiny.ENtk.enKonH101 To modKurzyRutiny.ENtk.enKonH676__C3
                    ' This third range is listed after the other two, matching the last pass of
                    ' the imported branch.
                    stNazKurzu = modKurzyRutiny.FceTypKurText(enTypKu)
                    ' Nezobraz nevyužito dosud
                    If Trim(Replace(stNazKurzu, "?", "")) <> "" Then
                        .Items.Add(" " & stNazKurzu) '! MEZERA
                    End If
                Next

            Else
                ' Nacti kurzy z importovaného souboru po Typech ********************
                With modClipDownImpo.wcTabPomVaBe
                    ' *****************************************************************************
                    For lgRad = 0 To .CountSR() - 1
                        ' The first three characters of column 0 hold the type number.
                        stTypKu = Mid(.Sa(0, lgRad), 1, 3)
                        ' Three passes over the same rows add the types in ranges 0–43, 116–177,
                        ' then 44–115, giving the same group order as the fixed lists.
                        SubZpracRadPomVaBe(0, 43, stTypKur3_OLD, stTypKu, cmbZAKL_TypKurzu)
                    Next
                    stTypKur3_OLD = ""
                    For lgRad = 0 To .CountSR() - 1
                        stTypKu = Mid(.Sa(0, lgRad), 1, 3)
                        ' stTypKur3_OLD is passed by reference and is cleared before each pass,
                        ' so the first row of this pass is always handled.
                        SubZpracRadPomVaBe(116, 177, stTypKur3_OLD, stTypKu, cmbZAKL_TypKurzu)
                    Next
                    ' object 1 - 4 hodiny
                    stTypKur3_OLD = ""
                    For lgRad = 0 To .CountSR() - 1
                        stTypKu = Mid(.Sa(0, lgRad), 1, 3)
                        SubZpracRadPomVaBe(44, 115, stTypKur3_OLD, stTypKu, cmbZAKL_TypKurzu)
                    Next
                End With
            End If
        End With

    End Sub

    Public Sub SubZpracRadPomVaBe(ByVal inTypKur_MIN As Integer _
        , ByVal inTypKur_MAX As Integer _
        , ByRef stTypKur3_OLD As String _
        , ByVal stTypKur3_AKT As String _
        , ByVal cmbZAKL_TypKurzu As System.Windows.Forms.ComboBox)
        Dim inTypKur3_AKT As Integer
        Dim stNazKurzu As String

        ' Only a change from the previous row's code is handled, so repeats are dropped only when
        ' rows of one type are adjacent; a type that appears again later is added again.
        If stTypKur3_AKT <> stTypKur3_OLD Then
            With cmbZAKL_TypKurzu
                ' CInt raises an InvalidCastException if the three characters are not numeric.
                inTypKur3_AKT = CInt(stTypKur3_AKT)
                If inTypKur3_AKT >= inTypKur_MIN And inTypKur3_AKT <= inTypKur_MAX Then
                    stNazKurzu = modKurzyRutiny.FceTypKurText(inTypKur3_AKT)
                    .Items.Add(" " & stNazKurzu) '! MEZERA
                End If
                ' The previous code is updated even when the type lies outside the range, so the
                ' adjacent-repeat check also covers skipped types.
                stTypKur3_OLD = stTypKur3_AKT
            End With
        End If
    End Sub

    Public Function FceWcTabKurBoEx_TestVyst() As String
        Dim lgRad As Long
        Dim stTest As String
        stTest = ""

        With modClipDownImpo.wcTabKurBo
            ' Each table that has rows starts with a blank line, so empty tables add nothing and
            ' two empty tables return "".
            If .CountSR() > 0 Then
                stTest &= vbCrLf
                For lgRad = 0 To .CountSR() - 1
                    ' Column 1 holds the type number, shown as its text; the other columns are
                    ' joined with fixed separators, one line per row.
                    stTest &= .Sa(0, lgRad) & "," &
                          FceTypKurText(CInt(.Sa(1, lgRad))) & ":" & .Sa(3, lgRad) & " | " &
                          .Sa(4, lgRad) & "->" & .Sa(5, lgRad) & "|" & .Sa(6, lgRad) & " | " &
                          .Sa(2, lgRad) & ";" & .Sa(8, lgRad) & ":" & .Sa(9, lgRad) &
                          vbCrLf
                Next
            End If
        End With
        With modClipDownImpo.wcTabKurEx
            If .CountSR() > 0 Then
                stTest &= vbCrLf
                For lgRad = 0 To .CountSR() - 1
                    ' This table lists columns 0–9 and then 12 and 13 joined directly, while
                    ' columns 10 and 11 are left out.
                    stTest &= .Sa(0, lgRad) & "," &
                          FceTypKurText(CInt(.Sa(1, lgRad))) & ":" & .Sa(3, lgRad) & "/" & .Sa(4, lgRad) & "|" & .Sa(5, lgRad) &
                            " | " & .Sa(6, lgRad) & "/" & .Sa(7, lgRad) & "," &
                          .Sa(8, lgRad) & ":" & .Sa(9, lgRad) & "," &
                          .Sa(12, lgRad) & .Sa(13, lgRad) & vbCrLf
                Next
            End If
        End With
        Return stTest
    End Function

    'aktualizováno 2-2015
    Public Function FceAAtoNum(ByVal stAA As String) As Short
        Dim btA As Byte
        Dim btB As Byte
        Dim shAA As Short

        ' Only the first two characters are read; extra characters are ignored.
        btA = Asc(Mid(stAA, 1, 1))
        btB = Asc(Mid(stAA, 2, 1))
        ' Upper-case letters map to 0–25, and lower-case letters map to 26–51 because "a" minus
        ' "G" is 26; any other character gives a value that does not fit in the Byte.
        btA = IIf(btA <= Asc("Z"), btA - Asc("A"), btA - Asc("G"))
        btB = IIf(btB <= Asc("Z"), btB - Asc("A"), btB - Asc("G"))
        ' The code is read as two base-52 digits, so "BA" gives 52, "Ab" gives 27, and "zz" gives
        ' 2703.
        shAA = 52 * btA + btB
        Return shAA
    End Function

    Public Enum enEXCH01nA_Nabidky_BLtyp As Integer
        enEXCH0_jenNabidkyBAC = 0 ' nabídky BAC  +  prázdný řádek
        enEXCH1_pouzNabidka_BL = 1
        enEXCHn_pouzNabidek_BL = 2
        enEXCHa_vcetNabidek_BL = 3
        obojí = 3
    End Enum

    ''' <summary>
    ''' The values are implicit, 0 through 3 in declaration order.
    ''' </summary>
    Public Enum enSubKombTypSaz_Rezim As Integer
        enSKTS_BEZzapisuJenKomb
        enSKTS_PRVNI_TypKurzu
        enSKTS_PRVNI_TypKurzuVcetKoefZlod
        enSKTS_PRVNI_TypKurzuVcetZapSureBets
        LOAD_of_IniFile = enSKTS_BEZzapisuJenKomb
        enDY_ZERO_puvKury_s_SubZAC_1x2komb = enSKTS_PRVNI_TypKurzu
        enskts_prva_NNekoliko = enSKTS_PRVNI_TypKurzu
        enSubKombTypSaz_Rezim_Filtr = enSKTS_PRVNI_TypKurzu
        enDY_ZERO_puvKURY_nepriprav = enSKTS_PRVNI_TypKurzuVcetKoefZlod
        SUB_KTS = enSKTS_PRVNI_TypKurzuVcetZapSureBets
    End Enum
End Module
