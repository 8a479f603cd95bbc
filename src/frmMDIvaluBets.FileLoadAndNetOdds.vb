Partial Public Class frmMDIvaluBets
    Inherits System.Windows.Forms.Form

#Region "SUB ..."

    ''' <summary>
    ''' Appends one export line to stOBS_EXP, which is ByRef so a caller can build a whole text
    ''' block by calling once per row. The line holds ten fields, each closed by ";": the row
    ''' identifier, then a type-text, odds and commission triple for each of bets A, B and C. The
    ''' line ends with vbCrLf. Blank B or C bets still emit their type text and empty odds and
    ''' commission fields, so every line keeps the same column count.
    ''' </summary>
    Private Sub SubExpRadFrmValuBets(ByRef stOBS_EXP As String, _
                                     ByVal stIDENT_RAD As String, _
                                     ByVal inTYPkurzu_A As Integer, ByVal txtKURZ_A As String, ByVal cmbKOMIS_A As String, _
                                     ByVal inTYPkurzu_B As Integer, ByVal txtKURZ_B As String, ByVal cmbKOMIS_B As String, _
                                     ByVal inTYPkurzu_C As Integer, ByVal txtKURZ_C As String, ByVal cmbKOMIS_C As String)

        ' Integer type codes are cast to ENtk only to look up their display text. Per bet the
        ' order is type, odds, commission, the same order as the column triples 0-2, 3-5 and 6-8
        ' that SubFillGrBoFrmValuBets reads from arImpTexty.
        stOBS_EXP &= stIDENT_RAD & ";" _
            & modKurzyRutiny.FceTypKurText(CType(inTYPkurzu_A, modKurzyRutiny.ENtk)) & ";" & txtKURZ_A & ";" & cmbKOMIS_A & ";" _
            & modKurzyRutiny.FceTypKurText(CType(inTYPkurzu_B, modKurzyRutiny.ENtk)) & ";" & txtKURZ_B & ";" & cmbKOMIS_B & ";" _
            & modKurzyRutiny.FceTypKurText(CType(inTYPkurzu_C, modKurzyRutiny.ENtk)) & ";" & txtKURZ_C & ";" & cmbKOMIS_C & ";" & vbCrLf

    End Sub


    Private Sub butNacti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNacti.Click

        ' Delegates the whole load to SubNacti_Click, passing an empty string and True. This
        ' handler adds no logic of its own.
        SubNacti_Click("", True)

    End Sub


    ''' <summary>
    ''' Loads a 'VALU' file, the path stFILE or with boDIALOG the file picked in the open dialog.
    ''' The form is rebuilt for the file's base type in the imported-text mode, the IN, BAC and LAY
    ''' lines fill the header, and each GBn line, its odds-type texts turned back into numbers, goes
    ''' as row 0 of arImpTexty through SubFillGrBoFrmValuBets into group box n. Without a file
    ''' nothing is loaded; the group boxes follow once a base type is picked.
    ''' </summary>
    Private Sub SubNacti_Click(ByVal stFILE As String, ByVal boDIALOG As Boolean)
        Dim stOBSAH As String = "", stTAG As String = ""
        Dim stTYP As String = "", stZAKL As String = "", stBAC As String = "", stKomBAC As String = "", stLAY As String = "", stKomLAY As String = ""

        If boDIALOG Then
            If Not FceFileToStrOpenDial(stOBSAH, stAdr_Valu, stFILE, FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru"), enFileTyp.enFile1X2) Then Exit Sub
        ElseIf stFILE <> "" AndAlso Not FceFileToStr(stFILE, stOBSAH) Then
            MsgBox(FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru") & " " & FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & vbNewLine & stFILE, vbCritical + vbOKOnly, stTitleValuBets)
            Exit Sub
        End If
        If stOBSAH <> "" AndAlso FceTestSoub1X2(stOBSAH) <> en1X2soub.en1X2valuOK Then
            MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & FceTextJA("pro") & " " & FceTextJA("Výhodné sázky").ToUpper & " !!!" & vbNewLine & stFILE, vbCritical + vbOKOnly, stTitleValuBets)
            Exit Sub
        End If

        ReDim arSaveTypKurzu(7, 2)
        If stOBSAH = "" Then Exit Sub

        Dim arRADKY() As String = Split(Replace(stOBSAH, vbCr, ""), vbLf)
        For Each stRAD As String In arRADKY
            Select Case UCase(Mid(stRAD, 1, InStr(stRAD & ";", ";") - 1))
                Case "IN" : SubImportUdaju(stRAD, 3, stTAG, stTYP, stZAKL)
                Case "BAC" : SubImportUdaju(stRAD, 3, stTAG, stBAC, stKomBAC)
                Case "LAY" : SubImportUdaju(stRAD, 3, stTAG, stLAY, stKomLAY)
            End Select
        Next
        Me.enRezPocKurzyAkt = enRezimPocKurzy.enRezPocKurzy_ImpTex1X2
        Call SubRefreshFrmValuBets(stTYP, stZaklTypKurzuOld, Me.enRezPocKurzyAkt)
        Call SubFillHlavFrmValuBets(stTYP, stZAKL, stBAC, stKomBAC, stLAY, stKomLAY)

        For Each stRAD As String In arRADKY
            stTAG = UCase(Mid(stRAD, 1, 3))
            If stTAG Like "GB[0-7]" Then
                ReDim arImpTexty(7, 8)
                SubImportUdaju(Mid(stRAD, 5), 9, arImpTexty(0, 0), arImpTexty(0, 1), arImpTexty(0, 2), arImpTexty(0, 3), arImpTexty(0, 4),
                               arImpTexty(0, 5), arImpTexty(0, 6), arImpTexty(0, 7), arImpTexty(0, 8))
                For inSl As Integer = 0 To 6 Step 3
                    arImpTexty(0, inSl) = CStr(CInt(modKurzyRutiny.FceTextToTypKur(arImpTexty(0, inSl))))
                Next
                Call SubFillGrBoFrmValuBets(Me.Controls.Find("GroupBox" & Mid(stTAG, 3), True)(0), CInt(Mid(stTAG, 3)))
            End If
        Next
        Call SubVypZobFrmValuBetsBacLay()
        Call SubVypZobFrmValuBetsKOMB(9, -1, 0)
    End Sub


    ''' <summary>
    ''' Splits a ";"-separated line into its first inPOC trimmed fields and writes field k into
    ''' stUDAJk. stRADEK is ByVal, so the consuming below never changes the caller's string. Only
    ''' stUDAJ0 is required; unused optional slots just receive their defaults.
    ''' </summary>
    Private Sub SubImportUdaju(ByVal stRADEK As String, ByVal inPOC As Integer, ByRef stUDAJ0 As String, _
                               Optional ByRef stUDAJ1 As String = "", Optional ByRef stUDAJ2 As String = "", _
                               Optional ByRef stUDAJ3 As String = "", Optional ByRef stUDAJ4 As String = "", _
                               Optional ByRef stUDAJ5 As String = "", Optional ByRef stUDAJ6 As String = "", _
                               Optional ByRef stUDAJ7 As String = "", Optional ByRef stUDAJ8 As String = "")

        Dim inPOZIC As Integer
        Dim inPOZIC_T As Integer
        Dim stUDAJ As String

        ' Each pass cuts off the text before the next ";". For example, "1; 2.5 ;5" with inPOC = 4
        ' yields "1", "2.5", "5" and "". The fourth field is empty because the line ran out.
        For inPOZIC = 0 To inPOC - 1

            inPOZIC_T = InStr(stRADEK, ";")
            ' With no separator left, the rest of the line is the last field and the line is
            ' emptied. Every later pass therefore yields "", so short lines never raise an error
            ' and just leave trailing fields empty.
            If inPOZIC_T = 0 Then
                stUDAJ = Trim(stRADEK)
                stRADEK = ""
            Else
                stUDAJ = Trim(Mid(stRADEK, 1, inPOZIC_T - 1))
                stRADEK = Mid(stRADEK, inPOZIC_T + 1)
            End If

            ' Only positions 0 to 8 have a target. With inPOC above 9, the extra fields are still
            ' consumed but discarded.
            Select Case inPOZIC
                Case 0
                    stUDAJ0 = stUDAJ
                Case 1
                    stUDAJ1 = stUDAJ
                Case 2
                    stUDAJ2 = stUDAJ
                Case 3
                    stUDAJ3 = stUDAJ
                Case 4
                    stUDAJ4 = stUDAJ
                Case 5
                    stUDAJ5 = stUDAJ
                Case 6
                    stUDAJ6 = stUDAJ
                Case 7
                    stUDAJ7 = stUDAJ
                Case 8
                    stUDAJ8 = stUDAJ
            End Select
        Next inPOZIC

    End Sub

    ''' <summary>
    ''' Resets the header group to the given base odds type. Base value and BAC/LAY odds are passed
    ''' empty, so SubFillHlavFrmValuBets recomputes them, while both commission combos keep their
    ''' current text.
    ''' </summary>
    Private Sub SubNullHlavGrBoFrmValuBets(ByVal stCmbZaklTyp_KURZU As String)

        SubFillHlavFrmValuBets(stCmbZaklTyp_KURZU, "", "", cmbProcKomisBAC.Text, "", cmbProcKomisLAY.Text)

    End Sub

    ''' <summary>
    ''' Fills the header group: the BAC and LAY commission combos, the base odds type combo, the
    ''' base value and the BAC/LAY odds. Empty inputs are not written as-is. An empty base value is
    ''' derived from the chosen type, and empty BAC and LAY odds are recalculated by
    ''' SubZmenaZaklHodnKurzu_ShowBacLay.
    ''' </summary>
    Private Sub SubFillHlavFrmValuBets(ByVal stCmbZaklTyp_KURZU As String, _
                                       ByVal stTxtZaklHodn_KURZU As String, _
                                       ByVal stTxtHodKURZU_BAC As String, _
                                       ByVal stCmbProcKOMIS_BAC As String, _
                                       ByVal stTxtHodKURZU_LAY As String, _
                                       ByVal stCmbProcKOMIS_LAY As String)

        Dim inPOZIC As Integer
        Dim soEXACT_TEXT As Single
        Dim stNUM_TEXT As String

        stNUM_TEXT = stCmbProcKOMIS_BAC
        ' A numeric commission is reformatted to two decimals so short values can match the list
        ' entries. For example, "5" becomes "5.00" and "2.5" becomes "2.50", with chOddelDMer
        ' swapped for chOddelDMok. Text that does not parse is left unchanged for the matching
        ' below.
        If modDataRutiny.FceSingleTryParseOK(stNUM_TEXT, soEXACT_TEXT, 0) Then
            ' ========================================================================================================================== 
            ' spolu s nacitanim ze souboru je mozne nacitat i komisi, ktere budou kratsi a nebudou v listu pripustnych komisi, 
            ' proto je nejprve provadena konverze na dve desetinna mista
            stNUM_TEXT = Replace(Format(soEXACT_TEXT, "0.00"), chOddelDMer, chOddelDMok)
            ' ========================================================================================================================== 
        End If
        stCmbProcKOMIS_BAC = ""
        If cmbProcKomisBAC.Visible Then
            ' Selection and text are cleared first so a value from an earlier row cannot remain
            ' when nothing in the list matches.
            With cmbProcKomisBAC
                .SelectedItem = ""
                .SelectedIndex = 0
                .Text = ""
                ' Items are compared uppercased and trimmed against the normalised text. The loop
                ' does not stop at a hit, so if entries repeat, the last matching item is the one
                ' selected.
                For inPOZIC = 0 To .Items.Count - 1
                    If UCase(Trim(.Items(inPOZIC))) = stNUM_TEXT Then
                        .SelectedIndex = inPOZIC
                        .SelectedItem = .Items(inPOZIC)
                        .Text = .Items(inPOZIC)
                    End If
                Next inPOZIC
                ' A commission missing from the list is still shown as typed free text rather than
                ' dropped.
                If .Text = "" Then .Text = stNUM_TEXT
            End With
        End If

        stNUM_TEXT = stCmbProcKOMIS_LAY
        ' Same two-decimal normalisation as for BAC, so imported LAY commissions can match the
        ' list entries.
        If modDataRutiny.FceSingleTryParseOK(stNUM_TEXT, soEXACT_TEXT, 0) Then
            stNUM_TEXT = Replace(Format(soEXACT_TEXT, "0.00"), chOddelDMer, chOddelDMok)
        End If
        If cmbProcKomisLAY.Visible Then
            With cmbProcKomisLAY
                .SelectedItem = ""
                .SelectedIndex = 0
                .Text = ""
                For inPOZIC = 0 To .Items.Count - 1
                    If UCase(Trim(.Items(inPOZIC))) = stNUM_TEXT Then
                        .SelectedIndex = inPOZIC
                        .SelectedItem = .Items(inPOZIC)
                        .Text = .Items(inPOZIC)
                    End If
                Next inPOZIC
                If .Text = "" Then .Text = stCmbProcKOMIS_LAY
            End With
        End If

        ' The base type is matched case-insensitively against the combo items. If nothing matches,
        ' the combo stays on index 0, and the base value below is then derived from that first
        ' item.
        With cmbZaklTypKurzu
            .SelectedItem = ""
            .SelectedIndex = 0
            stNUM_TEXT = UCase(Trim(CStr(stCmbZaklTyp_KURZU)))
            For inPOZIC = 0 To .Items.Count - 1
                If UCase(Trim(.Items(inPOZIC))) = stNUM_TEXT Then
                    .SelectedIndex = inPOZIC
                    .SelectedItem = .Items(inPOZIC)
                    .Text = .Items(inPOZIC)
                End If
            Next inPOZIC
        End With

        ' An explicit base value wins. Otherwise the value comes from FceKurTestORarKurBookma for
        ' the type now selected, so the combo must be set before this step.
        If stTxtZaklHodn_KURZU <> "" Then
            txtZaklHodnKurzu.Text = stTxtZaklHodn_KURZU
        Else
            txtZaklHodnKurzu.Text = FceKurTestORarKurBookma(modKurzyRutiny.FceTextToTypKur(CStr(cmbZaklTypKurzu.SelectedItem)))
        End If

        ' If either BAC or LAY odds is given, both boxes are overwritten, so a missing partner is
        ' shown blank. Only when both are empty are they recalculated from the base value.
        If stTxtHodKURZU_BAC <> "" Or stTxtHodKURZU_LAY <> "" Then
            txtHodKurzuBAC.Text = stTxtHodKURZU_BAC
            txtHodKurzuLAY.Text = stTxtHodKURZU_LAY
        Else
            SubZmenaZaklHodnKurzu_ShowBacLay()
        End If

    End Sub


    ''' <summary>
    ''' Copies imported odds and commissions from arImpTexty into the controls of form row inIND
    ''' inside GROUP_BOX. Import rows 0 to 7 are read in order, as long as each row's three bet
    ''' types agree with the types saved for that row in arSaveTypKurzu. Matching goes through
    ''' FceDejBaseShowTypKurViceEX: the first value it returns for the saved type must equal the one
    ''' for the imported type.
    ''' </summary>
    Private Sub SubFillGrBoFrmValuBets(ByVal GROUP_BOX As GroupBox, ByVal inIND As Integer)

        Dim inPOZIC As Integer
        Dim inTYP_KURZ As Integer
        Dim inTYP_KURZ2 As Integer
        Dim stZvolTYP_KURZ_A As modKurzyRutiny.ENtk
        Dim stZvolTYP_KURZ_B As modKurzyRutiny.ENtk
        Dim stZvolTYP_KURZ_C As modKurzyRutiny.ENtk
        Dim stName As String
        Dim stNameUC As String
        Dim txtKURZZ As Control

        ' horizontalne vsechny POL tohoto radku
        ' --------------------------------------
        inPOZIC = 0
        ' The scan has no skip. The first import row whose types fail a check ends the whole scan,
        ' so matching rows after a mismatch are never used.
        Do While True

            ' ===========================================================================================================================
            ' zde je na vstupu chybne nactene inTYP_KURZ = 0 - pozor !!! (pri nastavem typu kurzu se testuje proti RYZIMU kurzu bookmakera)
            If Not modDataRutiny.FceIntegerTryParseOK(CStr(arSaveTypKurzu(inIND, 0)), inTYP_KURZ, 0) Then
                inTYP_KURZ = 0
            End If
            If Not modDataRutiny.FceIntegerTryParseOK(CStr(arImpTexty(inPOZIC, 0)), inTYP_KURZ2, 0) Then
                inTYP_KURZ2 = 0
            End If
            ' A type code that does not parse, or is 0 or negative, on either side stops the scan.
            ' As the note above says, a code badly read as 0 must never be compared.
            If inTYP_KURZ <= 0 Or inTYP_KURZ2 <= 0 Then Exit Do
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ, modKurzyRutiny.ENtk), stZvolTYP_KURZ_A, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ2, modKurzyRutiny.ENtk), stZvolTYP_KURZ_C, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            ' Bet A is accepted only when both types map to the same base type. Bets B and C are
            ' then checked the same way using columns 3 and 6, where a bet unused on both sides passes.
            If stZvolTYP_KURZ_A <> stZvolTYP_KURZ_C Then Exit Do
            ' ===========================================================================================================================

            ' vertikalne vsechny KURZY jednoho POL tj. 3 krat pro jeden ind. cislo
            ' --------------------------------------------------------------------
            inTYP_KURZ = arSaveTypKurzu(inIND, 1)
            inTYP_KURZ2 = arImpTexty(inPOZIC, 3)
            If (inTYP_KURZ <= 0) <> (inTYP_KURZ2 <= 0) Then Exit Do
            ' ===========================================================================================================================
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ, modKurzyRutiny.ENtk), stZvolTYP_KURZ_A, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ2, modKurzyRutiny.ENtk), stZvolTYP_KURZ_C, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            If stZvolTYP_KURZ_A <> stZvolTYP_KURZ_C Then Exit Do
            ' ===========================================================================================================================
            inTYP_KURZ = arSaveTypKurzu(inIND, 2)
            inTYP_KURZ2 = arImpTexty(inPOZIC, 6)
            If (inTYP_KURZ <= 0) <> (inTYP_KURZ2 <= 0) Then Exit Do
            ' ===========================================================================================================================
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ, modKurzyRutiny.ENtk), stZvolTYP_KURZ_A, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            modKurzyRutiny.FceDejBaseShowTypKurViceEX(CType(inTYP_KURZ2, modKurzyRutiny.ENtk), stZvolTYP_KURZ_C, stZvolTYP_KURZ_B, CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk), CType(-1, modKurzyRutiny.ENtk))
            If stZvolTYP_KURZ_A <> stZvolTYP_KURZ_C Then Exit Do
            ' ===========================================================================================================================

            With GROUP_BOX
                ' Controls are found by uppercased name, for example TXTKURZ2A and CMBKOMIS2A for
                ' row 2. Every accepted import row writes the same six controls, so the last
                ' accepted row is the one left on screen.
                For Each txtKURZZ In .Controls
                    stNameUC = txtKURZZ.Name.ToUpper()
                    ' Any exception while setting a control's text is swallowed, so one failing
                    ' control does not stop the other controls or rows.
                    Try
                        stName = "TXTKURZ" & CStr(inIND) & "A"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 1)
                        End If
                        stName = "CMBKOMIS" & CStr(inIND) & "A"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 2)
                        End If

                        stName = "TXTKURZ" & CStr(inIND) & "B"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 4)
                        End If
                        stName = "CMBKOMIS" & CStr(inIND) & "B"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 5)
                        End If

                        stName = "TXTKURZ" & CStr(inIND) & "C"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 7)
                        End If
                        stName = "CMBKOMIS" & CStr(inIND) & "C"
                        If stNameUC = stName Then
                            txtKURZZ.Text = arImpTexty(inPOZIC, 8)
                        End If

                    Catch
                    End Try
                Next
            End With

            ' horizontalne vsechny POL tohoto radku
            ' --------------------------------------
            inPOZIC += 1
            ' At most eight import rows, 0 to 7, are examined.
            If inPOZIC > 7 Then Exit Do

        Loop

    End Sub
    ''' <summary>
    ''' Recalculates the header's net BAC and LAY odds from the entered odds and commission through
    ''' FceHrBACtoCiBAC and FceHrBACtoCiLAY. Each result box is cleared first, so an invalid input
    ''' leaves it empty instead of showing an old figure.
    ''' </summary>
    Private Sub SubVypZobFrmValuBetsBacLay()

        Dim soHODNOTA_1 As Single
        Dim soHODNOTA_2 As Single
        Dim soCOMMISION As Single

        '  ===================
        ' prepocet BAC
        txtCistyKurzBAC.Text = ""
        If txtCistyKurzBAC.Visible Then
            If modDataRutiny.FceSingleTryParseOK(txtHodKurzuBAC.Text, soHODNOTA_1, 0) Then
                ' Only odds above 1 are converted. An entry of 1 or below, or a commission that
                ' does not parse, leaves the net box blank.
                If soHODNOTA_1 > 1 Then
                    If modDataRutiny.FceSingleTryParseOK(cmbProcKomisBAC.Text, soCOMMISION, 0) Then
                        soHODNOTA_2 = modKurzyRutiny.FceHrBACtoCiBAC(soHODNOTA_1, soCOMMISION)
                        txtCistyKurzBAC.Text = modDataRutiny.FceNumToStr4N(soHODNOTA_2)
                    End If
                End If
            End If
        End If

        ' prepocet LAY
        txtCistyKurzLAY.Text = ""
        ' The same rules apply to LAY, using FceHrBACtoCiLAY. A hidden box is cleared but never
        ' filled.
        If txtCistyKurzLAY.Visible Then
            If modDataRutiny.FceSingleTryParseOK(txtHodKurzuLAY.Text, soHODNOTA_1, 0) Then
                If soHODNOTA_1 > 1 Then
                    If modDataRutiny.FceSingleTryParseOK(cmbProcKomisLAY.Text, soCOMMISION, 0) Then
                        soHODNOTA_2 = modKurzyRutiny.FceHrBACtoCiLAY(soHODNOTA_1, soCOMMISION)
                        txtCistyKurzLAY.Text = modDataRutiny.FceNumToStr4N(soHODNOTA_2)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Chooses which of rows 0 to 7 get their combined net odds recomputed. inIND_07_9 names one
    ''' row, or all rows when it is 9 or more. Extra rows come from a bit mask: bit k stands for row
    ''' k.
    ''' </summary>
    Private Sub SubVypZobFrmValuBetsKOMB(ByVal inIND_07_9 As Integer, ByVal inIND_02 As Integer, _
                                         Optional ByVal inZMENA0_255POC As Integer = 0)

        Dim inMASK As Integer = 0
        Dim inPOZIC As Integer

        ' Only with both indexes non-negative can SubAktuVsechnyOdpTextBoxy update the dependent
        ' boxes and report further rows in inMASK. With a negative index it is skipped and the
        ' mask starts at 0.
        If inIND_02 >= 0 And inIND_07_9 >= 0 Then
            SubAktuVsechnyOdpTextBoxy(inIND_07_9, inIND_02, inMASK)
        End If
        ' The eight checks merge bits 0 to 7 of inZMENA0_255POC into the mask; higher bits are
        ' ignored. For example, inZMENA0_255POC = 5 adds rows 0 and 2.
        If (inZMENA0_255POC And CInt(2 ^ 0)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 0)
        If (inZMENA0_255POC And CInt(2 ^ 1)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 1)
        If (inZMENA0_255POC And CInt(2 ^ 2)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 2)
        If (inZMENA0_255POC And CInt(2 ^ 3)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 3)
        If (inZMENA0_255POC And CInt(2 ^ 4)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 4)
        If (inZMENA0_255POC And CInt(2 ^ 5)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 5)
        If (inZMENA0_255POC And CInt(2 ^ 6)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 6)
        If (inZMENA0_255POC And CInt(2 ^ 7)) <> 0 Then inMASK = inMASK Or CInt(2 ^ 7)

        ' With 9 or more every row is recomputed, because each pass of the loop matches one row by
        ' index.
        If inIND_07_9 >= 9 Then

            For inPOZIC = 0 To 7
                If inPOZIC = 0 Or (inMASK And 1) > 0 Then SubVypZobFrmValuBetsKomb1(0, txtCistyKurz0)
                If inPOZIC = 1 Or (inMASK And 2) > 0 Then SubVypZobFrmValuBetsKomb1(1, txtCistyKurz1)
                If inPOZIC = 2 Or (inMASK And 4) > 0 Then SubVypZobFrmValuBetsKomb1(2, txtCistyKurz2)
                If inPOZIC = 3 Or (inMASK And 8) > 0 Then SubVypZobFrmValuBetsKomb1(3, txtCistyKurz3)
                If inPOZIC = 4 Or (inMASK And 16) > 0 Then SubVypZobFrmValuBetsKomb1(4, txtCistyKurz4)
                If inPOZIC = 5 Or (inMASK And 32) > 0 Then SubVypZobFrmValuBetsKomb1(5, txtCistyKurz5)
                If inPOZIC = 6 Or (inMASK And 64) > 0 Then SubVypZobFrmValuBetsKomb1(6, txtCistyKurz6)
                If inPOZIC = 7 Or (inMASK And 128) > 0 Then SubVypZobFrmValuBetsKomb1(7, txtCistyKurz7)
            Next inPOZIC

        Else
            ' For a single row plus mask, inIND_07_9 = 3 with mask 5 recomputes rows 0, 2 and 3.
            ' An index of 8 with an empty mask recomputes nothing.
            If inIND_07_9 = 0 Or (inMASK And 1) > 0 Then SubVypZobFrmValuBetsKomb1(0, txtCistyKurz0)
            If inIND_07_9 = 1 Or (inMASK And 2) > 0 Then SubVypZobFrmValuBetsKomb1(1, txtCistyKurz1)
            If inIND_07_9 = 2 Or (inMASK And 4) > 0 Then SubVypZobFrmValuBetsKomb1(2, txtCistyKurz2)
            If inIND_07_9 = 3 Or (inMASK And 8) > 0 Then SubVypZobFrmValuBetsKomb1(3, txtCistyKurz3)
            If inIND_07_9 = 4 Or (inMASK And 16) > 0 Then SubVypZobFrmValuBetsKomb1(4, txtCistyKurz4)
            If inIND_07_9 = 5 Or (inMASK And 32) > 0 Then SubVypZobFrmValuBetsKomb1(5, txtCistyKurz5)
            If inIND_07_9 = 6 Or (inMASK And 64) > 0 Then SubVypZobFrmValuBetsKomb1(6, txtCistyKurz6)
            If inIND_07_9 = 7 Or (inMASK And 128) > 0 Then SubVypZobFrmValuBetsKomb1(7, txtCistyKurz7)
        End If

    End Sub

    ''' <summary>
    ''' Computes one row's combined net odds into txtCISTY_KURZ. It opens a fresh tip table, loads
    ''' the row's two or three bets through FceFillWcTabTipPosl03, equalises them, then always
    ''' closes the table with SubTabTipZRUS. The ordering matters because the fill step reads back
    ''' table rows by position.
    ''' </summary>
    Private Sub SubVypZobFrmValuBetsKomb1(ByVal inIND_07 As Integer, ByVal txtCISTY_KURZ As TextBox)

        Dim inVYPOCET As Integer
        Dim inTipVYHRAT_JenVKLAD As Integer
        Dim inPocPSC As Single = 100
        Dim tlKOEFZLOD As Single

        ' Starts the tip table before any bet is added. Without this, bets from a previous row's
        ' calculation could mix into this one.
        SubTabTipINIT("")
        Select Case inIND_07
            Case 0
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(0, _
                    arSaveTypKurzu(0, 0), txtKurz0a, cmbKomis0a, _
                    arSaveTypKurzu(0, 1), txtKurz0b, cmbKomis0b, _
                    arSaveTypKurzu(0, 2), txtKurz0c, cmbKomis0c, inTipVYHRAT_JenVKLAD)

            Case 1
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(1, _
                    arSaveTypKurzu(1, 0), txtKurz1a, cmbKomis1a, _
                    arSaveTypKurzu(1, 1), txtKurz1b, cmbKomis1b, _
                    arSaveTypKurzu(1, 2), txtKurz1c, cmbKomis1c, inTipVYHRAT_JenVKLAD)

            Case 2
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(2, _
                    arSaveTypKurzu(2, 0), txtKurz2a, cmbKomis2a, _
                    arSaveTypKurzu(2, 1), txtKurz2b, cmbKomis2b, _
                    arSaveTypKurzu(2, 2), txtKurz2c, cmbKomis2c, inTipVYHRAT_JenVKLAD)

            Case 3
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(3, _
                    arSaveTypKurzu(3, 0), txtKurz3a, cmbKomis3a, _
                    arSaveTypKurzu(3, 1), txtKurz3b, cmbKomis3b, _
                    arSaveTypKurzu(3, 2), txtKurz3c, cmbKomis3c, inTipVYHRAT_JenVKLAD)

            Case 4
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(4, _
                    arSaveTypKurzu(4, 0), txtKurz4a, cmbKomis4a, _
                    arSaveTypKurzu(4, 1), txtKurz4b, cmbKomis4b, _
                    arSaveTypKurzu(4, 2), txtKurz4c, cmbKomis4c, inTipVYHRAT_JenVKLAD)

            Case 5
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(5, _
                    arSaveTypKurzu(5, 0), txtKurz5a, cmbKomis5a, _
                    arSaveTypKurzu(5, 1), txtKurz5b, cmbKomis5b, _
                    arSaveTypKurzu(5, 2), txtKurz5c, cmbKomis5c, inTipVYHRAT_JenVKLAD)

            Case 6
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(6, _
                    arSaveTypKurzu(6, 0), txtKurz6a, cmbKomis6a, _
                    arSaveTypKurzu(6, 1), txtKurz6b, cmbKomis6b, _
                    arSaveTypKurzu(6, 2), txtKurz6c, cmbKomis6c, inTipVYHRAT_JenVKLAD)

            Case 7
                ' ----
                inVYPOCET = FceFillWcTabTipPosl03(7, _
                    arSaveTypKurzu(7, 0), txtKurz7a, cmbKomis7a, _
                    arSaveTypKurzu(7, 1), txtKurz7b, cmbKomis7b, _
                    arSaveTypKurzu(7, 2), txtKurz7c, cmbKomis7c, inTipVYHRAT_JenVKLAD)
        End Select

        ' A negative result means the row's odds failed validation, so the box is cleared instead
        ' of showing a figure.
        If inVYPOCET < 0 Then
            txtCISTY_KURZ.Text = ""
        Else
            ' ================================================
            ' pripraveno Vyrovnani tipovani na zlodeje 
            ' ================================================
            arProVkl_ShTypKurNum(0) = 0
            arProVkl_ShTypKurNum(1) = 0
            arProVkl_ShTypKurNum(2) = 0
            arProVkl_ShTypKurNum(3) = 0
            SubNapln_arProVkl_()
            ' The four arProVkl_ShTypKurNum slots are zeroed before SubNapln_arProVkl_ refills
            ' them, so nothing from an earlier row leaks in. The equalisation then gets 1000, the
            ' two-or-three-bet code and the slot of the original first bet.
            tlKOEFZLOD = FceVyrovnatTabTip_ToKoefZlod(1000, inVYPOCET, inTipVYHRAT_JenVKLAD)
            ' ================================================
            txtCISTY_KURZ.Text = modDataRutiny.FceNumToStr4N(tlKOEFZLOD * 0.01)
        End If
        ' Runs on both paths, so the tip table is released even when the row was rejected.
        SubTabTipZRUS()

    End Sub
    ''' <summary>
    ''' Validates one row's odds and adds them as tips to the shared table wcTabTip. It returns -1
    ''' when rejected, 1 for two bets and 2 for three. The ByRef argument reports which slot, 0 to
    ''' 2, the row's first bet ended up in when the base type passes FceAsi2wayBACK_TypKurzu, and -1
    ''' otherwise.
    ''' </summary>
    Private Function FceFillWcTabTipPosl03(ByVal inIND_03 As Integer, _
                                  ByVal inTypKURZU_NumA As Integer, ByVal txtKURZ_A As TextBox, ByVal cmbKOMIS_A As ComboBox, _
                                  ByVal inTypKURZU_NumB As Integer, ByVal txtKURZ_B As TextBox, ByVal cmbKOMIS_B As ComboBox, _
                                  ByVal inTypKURZU_NumC As Integer, ByVal txtKURZ_C As TextBox, ByVal cmbKOMIS_C As ComboBox, _
                                  ByRef inTipVYHRAT_JenVKLAD_03 As Integer) As Integer

        Dim inTypKUR_A As Integer = 0
        Dim stTypKUR_A As String = ""
        Dim stKurz_A As String = ""
        Dim stKomis_A As String = ""
        Dim inTypKUR_B As Integer = 0
        Dim stTypKUR_B As String = ""
        Dim stKurz_B As String = ""
        Dim stKomis_B As String = ""
        Dim inTypKUR_C As Integer = 0
        Dim stTypKUR_C As String = ""
        Dim stKurz_C As String = ""
        Dim stKomis_C As String = ""
        Dim boTIP_NEBO_DVOJITY_C As Boolean = False
        Dim boKURZY_OK As Boolean = False
        Dim soHODNOTA_1 As Single = 0
        Dim soHODNOTA_2 As Single = 0
        Dim soHODNOTA_3 As Single = 0
        Dim soEXACT_TEXT As Single = 0
        Dim soKOMIS As Single
        Dim fbKOEF_ZLOCINU As Single
        Dim stZaklTypKURZU As modKurzyRutiny.ENtk
        Dim inVYPOC_TIPOVANI As Integer

        ' Both outputs start at -1, so every early return reports a rejected row.
        stZaklTypKURZU = modKurzyRutiny.FceTextToTypKur(cmbZaklTypKurzu.SelectedItem)
        inVYPOC_TIPOVANI = -1
        inTipVYHRAT_JenVKLAD_03 = -1

        ' Without boZaklTypKurDom, bets keep their on-screen order. B and C are included only when
        ' their saved type is positive, and a 2-way base type puts the first bet at slot 0.
        If Not boZaklTypKurDom Then
            ' ----------------------
            inTypKUR_A = inTypKURZU_NumA
            stKurz_A = txtKURZ_A.Text
            stKomis_A = cmbKOMIS_A.Text
            inTypKUR_B = 0
            If inTypKURZU_NumB > 0 Then
                ' -------------------
                inTypKUR_B = inTypKURZU_NumB
                stKurz_B = txtKURZ_B.Text
                stKomis_B = cmbKOMIS_B.Text
            End If
            inTypKUR_C = 0
            If inTypKURZU_NumC > 0 Then
                ' -------------------
                inTypKUR_C = inTypKURZU_NumC
                stKurz_C = txtKURZ_C.Text
                stKomis_C = cmbKOMIS_C.Text
            End If
            If modKurzyRutiny.FceAsi2wayBACK_TypKurzu(stZaklTypKURZU) Then
                ' -------------------------------------------------------
                inTipVYHRAT_JenVKLAD_03 = 0
            End If

        ElseIf inTypKURZU_NumC <= 0 Then
            ' With boZaklTypKurDom and no third bet, A and B are swapped, so the row's first bet
            ' lands in slot 1.
            inTypKUR_A = inTypKURZU_NumB
            stKurz_A = txtKURZ_B.Text
            stKomis_A = cmbKOMIS_B.Text
            inTypKUR_B = inTypKURZU_NumA
            stKurz_B = txtKURZ_A.Text
            stKomis_B = cmbKOMIS_A.Text
            inTypKUR_C = 0
            If modKurzyRutiny.FceAsi2wayBACK_TypKurzu(stZaklTypKURZU) Then
                ' -------------------------------------------------------
                inTipVYHRAT_JenVKLAD_03 = 1
            End If

        Else
            ' With boZaklTypKurDom and a third bet, the order is reversed to C, B, A, so the first
            ' bet lands in slot 2.
            inTypKUR_A = inTypKURZU_NumC
            stKurz_A = txtKURZ_C.Text
            stKomis_A = cmbKOMIS_C.Text
            inTypKUR_B = inTypKURZU_NumB
            stKurz_B = txtKURZ_B.Text
            stKomis_B = cmbKOMIS_B.Text
            inTypKUR_C = inTypKURZU_NumA
            stKurz_C = txtKURZ_A.Text
            stKomis_C = cmbKOMIS_A.Text
            If modKurzyRutiny.FceAsi2wayBACK_TypKurzu(stZaklTypKURZU) Then
                ' -------------------------------------------------------
                inTipVYHRAT_JenVKLAD_03 = 2
            End If

        End If

        ' ===============================
        ' test korektniho Kurzu
        ' ===============================
        boKURZY_OK = True
        ' Every bet taken into the row must have odds of at least 1.01. A single value such as
        ' 1.00 rejects the whole row.
        modDataRutiny.FceSingleTryParseOK(stKurz_A, soHODNOTA_1, 0)
        If soHODNOTA_1 < 1.01 Then boKURZY_OK = False
        modDataRutiny.FceSingleTryParseOK(stKurz_B, soHODNOTA_2, 0)
        If soHODNOTA_2 < 1.01 Then boKURZY_OK = False
        ' A third bet exists only when its slot got a positive type. For rows with two bets, the C
        ' text is never parsed.
        boTIP_NEBO_DVOJITY_C = inTypKUR_C > 0
        If boTIP_NEBO_DVOJITY_C Then
            modDataRutiny.FceSingleTryParseOK(stKurz_C, soHODNOTA_3, 0)
            If soHODNOTA_3 < 1.01 Then boKURZY_OK = False
        End If

        If boKURZY_OK = False Then
            inVYPOC_TIPOVANI = -1
            Return (inVYPOC_TIPOVANI)
        End If

        ' A leg with a commission counts with its net odds, as the back row computes them.
        modDataRutiny.FceSingleTryParseOK(stKomis_A, soKOMIS, 0) : soHODNOTA_1 = modKurzyRutiny.FceHrBACtoCiBAC(soHODNOTA_1, soKOMIS)
        modDataRutiny.FceSingleTryParseOK(stKomis_B, soKOMIS, 0) : soHODNOTA_2 = modKurzyRutiny.FceHrBACtoCiBAC(soHODNOTA_2, soKOMIS)
        modDataRutiny.FceSingleTryParseOK(stKomis_C, soKOMIS, 0) : soHODNOTA_3 = modKurzyRutiny.FceHrBACtoCiBAC(soHODNOTA_3, soKOMIS)

        ' Each tip is added with 33 when the row has three bets and with 50 when it has two.
        fbKOEF_ZLOCINU = CType(IIf(boTIP_NEBO_DVOJITY_C, 33, 50), Single)
        modTabTip.SubTabTipPripojTip(modBookExchCurr.inBookDef, FceTypKurText(inTypKUR_A), "", soHODNOTA_1, fbKOEF_ZLOCINU, "EUR", 0, "", "", "EUR", 0)
        ' Column 5 of table row n is copied into arTabTipVsazEurSkut(n) right after the nth tip is
        ' added. This relies on the table having started empty, which SubTabTipINIT in the caller
        ' provides.
        arTabTipVsazEurSkut(0) = wcTabTip(5, 0)
        modTabTip.SubTabTipPripojTip(modBookExchCurr.inBookDef, FceTypKurText(inTypKUR_B), "", soHODNOTA_2, fbKOEF_ZLOCINU, "EUR", 0, "", "", "EUR", 0)
        arTabTipVsazEurSkut(1) = wcTabTip(5, 1)

        ' For two bets the function returns 1 without adding a third tip. For three bets the C tip
        ' is added and 2 is returned.
        If Not boTIP_NEBO_DVOJITY_C Then
            ' ===========================================
            ' ZADANO jen DVOJITE tipovani pro 2 udalosti
            ' hromadne je pridano vice celkoveho vyhry
            ' ===========================================
            inVYPOC_TIPOVANI = 1

        Else
            ' =================================
            ' zadano TROJNASOBNE tipovani
            ' =================================
            inVYPOC_TIPOVANI = 2
            modTabTip.SubTabTipPripojTip(modBookExchCurr.inBookDef, FceTypKurText(inTypKUR_C), "", soHODNOTA_3, fbKOEF_ZLOCINU, "EUR", 0, "", "", "EUR", 0)
            arTabTipVsazEurSkut(2) = wcTabTip(5, 2)
        End If
        Return (inVYPOC_TIPOVANI)

    End Function

#End Region
    ''' <summary>
    ''' Each button hands its row index, that row's saved bet types and its odds and commission
    ''' controls to SubButCalcVkla_Click. The six buttons differ only in the row they pass.
    ''' </summary>
    Private Sub butCalcVkla0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla0.Click
        SubButCalcVkla_Click(0, arSaveTypKurzu(0, 0), txtKurz0a, cmbKomis0a, arSaveTypKurzu(0, 1), txtKurz0b, cmbKomis0b, arSaveTypKurzu(0, 2), txtKurz0c, cmbKomis0c)
    End Sub
    Private Sub butCalcVkla1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla1.Click
        SubButCalcVkla_Click(1, arSaveTypKurzu(1, 0), txtKurz1a, cmbKomis1a, arSaveTypKurzu(1, 1), txtKurz1b, cmbKomis1b, arSaveTypKurzu(1, 2), txtKurz1c, cmbKomis1c)
    End Sub
    Private Sub butCalcVkla2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla2.Click
        SubButCalcVkla_Click(2, arSaveTypKurzu(2, 0), txtKurz2a, cmbKomis2a, arSaveTypKurzu(2, 1), txtKurz2b, cmbKomis2b, arSaveTypKurzu(2, 2), txtKurz2c, cmbKomis2c)
    End Sub
    Private Sub butCalcVkla3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla3.Click
        SubButCalcVkla_Click(3, arSaveTypKurzu(3, 0), txtKurz3a, cmbKomis3a, arSaveTypKurzu(3, 1), txtKurz3b, cmbKomis3b, arSaveTypKurzu(3, 2), txtKurz3c, cmbKomis3c)
    End Sub
    Private Sub butCalcVkla4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla4.Click
        SubButCalcVkla_Click(4, arSaveTypKurzu(4, 0), txtKurz4a, cmbKomis4a, arSaveTypKurzu(4, 1), txtKurz4b, cmbKomis4b, arSaveTypKurzu(4, 2), txtKurz4c, cmbKomis4c)
    End Sub
    Private Sub butCalcVkla5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla5.Click
        SubButCalcVkla_Click(5, arSaveTypKurzu(5, 0), txtKurz5a, cmbKomis5a, arSaveTypKurzu(5, 1), txtKurz5b, cmbKomis5b, arSaveTypKurzu(5, 2), txtKurz5c, cmbKomis5c)
    End Sub
    Private Sub butCalcVkla6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCalcVkla6.Click
        SubButCalcVkla_Click(6, arSaveTypKurzu(6, 0), txtKurz6a, cmbKomis6a, arSaveTypKurzu(6, 1), txtKurz6b, cmbKomis6b, arSaveTypKurzu(6, 2), txtKurz6c, cmbKomis6c)
    End Sub


End Class
