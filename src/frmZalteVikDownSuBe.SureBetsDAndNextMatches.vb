Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    'Symbols:

    ''' <summary>
    ''' The members carry explicit values 1 to 6, so anything that stores or compares these numbers
    ''' relies on them staying as they are.
    ''' </summary>
    Public Enum enBODSB_RezimZapSoutTyp As Integer
        enBODSB_DownVypJedinyZapas = 1
        enBODSB_DownVypPristiZapasy = 2
        enBODSB_DownVypZapasySouteze = 3
        enBODSB_VypPristiZapasy = 4
        enBODSB_VypZapasySouteze = 5
        enBODSB_VypJedinyZapas = 6
    End Enum


    'Sub
    Public Sub SubInsertSureBetsD(ByVal stEvent_ID As String, ByVal loIdAut_SureBetsA As Long,
                                  ByVal loWcTAB_SeZa As Long, ByVal stSEZNtypKurNum_BASE As String)

        Dim boJINY_KURZ As Boolean 'True pokud jsou nové parametry TYP nebo KÓD
        Dim loRADakt_TABKurBo, loRADakt_TABKurEx As Long
        Dim loRAD_MAX_TABKurBo, loRAD_MAX_TABKurEx As Long
        Dim loWcTABSeZa_2 As Long
        Dim shTypKurBase, shTypKurBase2, shTypKurBaseThink As Short
        Dim stBUFR_TypKurNum_KURZY As String = ""
        Dim stUdajEX_3, stUdajEX_6 As String
        Dim stExtIDtypKur, stExtIDtypKurThink As String
        Dim stKlicKURZJ As String
        Dim stCasovyKodKUR_CT5OZN_Ck, stCasovyKodKUR_CT5OZN_Bk As String
        Dim stSEZN_TypKurNum_KURZY As String = ""

        ' The Think variables hold the type and ID of the group being collected. A value of -1
        ' means no group has started yet, so the first row never triggers a write.
        stCasovyKodKUR_CT5OZN_Bk = ""
        stExtIDtypKurThink = CStr(-1)
        shTypKurBaseThink = -1

        'spočtení relativně JISTÝCH SÁZEK na základě BOOK0 DATA
        Dim wcTAB_KurzyBook0 As wc_PoleSR = modClipDownImpo.wcTabKurBo
        ' The walk starts at the row FindSR returns for column 2 = loWcTAB_SeZa and continues only
        ' while column 2 keeps that value. The rows for one loWcTAB_SeZa must therefore be
        ' contiguous in wcTabKurBo.
        loRAD_MAX_TABKurBo = wcTAB_KurzyBook0.CountSR()
        loRADakt_TABKurBo = wcTAB_KurzyBook0.FindSR(2, loWcTAB_SeZa)
        Do While loRADakt_TABKurBo >= 0

            stExtIDtypKur = wcTAB_KurzyBook0(2, loRADakt_TABKurBo)
            shTypKurBase2 = CShort(wcTAB_KurzyBook0(1, loRADakt_TABKurBo))
            stKlicKURZJ = wcTAB_KurzyBook0(0, loRADakt_TABKurBo)
            ' The time code is the key from its 5th character on; keys of four characters or fewer
            ' fall back to their first four. Example: "12345678" gives "5678", and "1234" gives
            ' "1234".
            stCasovyKodKUR_CT5OZN_Ck = Mid(stKlicKURZJ, 5)
            If stCasovyKodKUR_CT5OZN_Ck = "" Then
                stCasovyKodKUR_CT5OZN_Ck = Mid(stKlicKURZJ, 1, 4)
            End If

            ' Consecutive rows with the same type (column 1) and ID (column 2) form one group. A
            ' new group is opened as "type|code;odds", and each further matching row appends
            ' "|code;odds". Example: type 3 with rows A;1.9 and B;2.0 gives "3|A;1.9|B;2.0".
            If shTypKurBase2 <> shTypKurBaseThink OrElse _
               stExtIDtypKur <> stExtIDtypKurThink Then
                boJINY_KURZ = True
            Else 'stejné : shoda : podmínka odstranování duplicit
                boJINY_KURZ = False

                stSEZN_TypKurNum_KURZY = stSEZN_TypKurNum_KURZY & "|" & stCasovyKodKUR_CT5OZN_Ck & ";" & wcTAB_KurzyBook0(3, loRADakt_TABKurBo)
            End If

            If boJINY_KURZ Then
                If shTypKurBaseThink <> -1 Then 'kurz i k zapsání a není to to 1.
                    shTypKurBase = FceTypKurBase(shTypKurBaseThink)

                    'shodný buď základní nebo KLASICKÝ nebo BASE(kurz jako KLASICKÝ typ)
                    If InStr(stSEZNtypKurNum_BASE, "|" & CStr(shTypKurBase) & "|") > 0 Then
                        ' A group is buffered only if its base type appears pipe-delimited in
                        ' stSEZNtypKurNum_BASE. Example: base 3 with list "|1|3|" matches "|3|",
                        ' while base 13 does not match "|3|".
                        SubBUFR_SureBetsD_InsertQuery(stEvent_ID, _
                                                      loIdAut_SureBetsA, 0, stSEZN_TypKurNum_KURZY, stBUFR_TypKurNum_KURZY)
                    End If
                End If
            End If

            ' A differing row opens a new group; the group still open when the match's rows end
            ' is buffered after the loop.
            If boJINY_KURZ Then 'je jiný kurz
                shTypKurBaseThink = shTypKurBase2
                stExtIDtypKurThink = stExtIDtypKur
                stSEZN_TypKurNum_KURZY = CStr(shTypKurBase2) & "|" & stCasovyKodKUR_CT5OZN_Ck & ";" & wcTAB_KurzyBook0(3, loRADakt_TABKurBo)
            End If

            stCasovyKodKUR_CT5OZN_Bk = stCasovyKodKUR_CT5OZN_Ck

            ' The loop ends at the table end or at the first row whose column 2 differs from
            ' loWcTAB_SeZa. Setting the index to -1 is the exit signal for the Do While.
            loRADakt_TABKurBo = loRADakt_TABKurBo + 1
            If loRADakt_TABKurBo >= loRAD_MAX_TABKurBo Then
                loRADakt_TABKurBo = -1
            Else
                loWcTABSeZa_2 = CLng(wcTAB_KurzyBook0(2, loRADakt_TABKurBo))
                If loWcTABSeZa_2 <> loWcTAB_SeZa Then loRADakt_TABKurBo = -1
            End If
        Loop
        'poslední kurz zápasu
        If shTypKurBaseThink <> -1 AndAlso InStr(stSEZNtypKurNum_BASE, "|" & CStr(FceTypKurBase(shTypKurBaseThink)) & "|") > 0 Then
            SubBUFR_SureBetsD_InsertQuery(stEvent_ID, loIdAut_SureBetsA, 0, stSEZN_TypKurNum_KURZY, stBUFR_TypKurNum_KURZY)
        End If
        ' After the loop, the call below passes an empty list, which always takes the write branch
        ' of SubBUFR_SureBetsD_InsertQuery. That sends whatever remains in the buffer, even an
        ' empty string, with source flag 0.
        wcTAB_KurzyBook0 = Nothing

        'zápis zbytku bufferu pro BOOK0
        SubBUFR_SureBetsD_InsertQuery(stEvent_ID, loIdAut_SureBetsA, 0, "", stBUFR_TypKurNum_KURZY)

        'spočtení relativně JISTÝCH SÁZEK na základě EXCH DATA
        stBUFR_TypKurNum_KURZY = ""
        ' The buffer and the group state are reset so that no bookmaker text carries over into the
        ' exchange rows, which are written with flag 1.
        stSEZN_TypKurNum_KURZY = ""
        stCasovyKodKUR_CT5OZN_Bk = ""
        stExtIDtypKurThink = CStr(-1)
        shTypKurBaseThink = -1

        ' The exchange pass repeats the bookmaker walk on wcTabKurEx. Each entry appends columns 3
        ' and 6 after the code, as in "code;col3;col6", in place of a single odds value.
        Dim wcTAB_KurzyExt As wc_PoleSR = modClipDownImpo.wcTabKurEx
        loRAD_MAX_TABKurEx = wcTAB_KurzyExt.CountSR()
        loRADakt_TABKurEx = wcTAB_KurzyExt.FindSR(2, loWcTAB_SeZa)
        Do While loRADakt_TABKurEx >= 0

            stExtIDtypKur = wcTAB_KurzyExt(2, loRADakt_TABKurEx)
            shTypKurBase2 = CShort(wcTAB_KurzyExt(1, loRADakt_TABKurEx))
            stUdajEX_3 = wcTAB_KurzyExt(3, loRADakt_TABKurEx)
            stUdajEX_6 = wcTAB_KurzyExt(6, loRADakt_TABKurEx)
            stKlicKURZJ = wcTAB_KurzyExt(0, loRADakt_TABKurEx)
            stCasovyKodKUR_CT5OZN_Ck = Mid(stKlicKURZJ, 5)
            If stCasovyKodKUR_CT5OZN_Ck = "" Then
                stCasovyKodKUR_CT5OZN_Ck = Mid(stKlicKURZJ, 1, 4)
            End If

            If shTypKurBase2 <> shTypKurBaseThink OrElse _
                   stExtIDtypKur <> stExtIDtypKurThink Then
                boJINY_KURZ = True
            Else 'stejné : shoda : podmínka odstranování duplicit
                boJINY_KURZ = False

                stSEZN_TypKurNum_KURZY = stSEZN_TypKurNum_KURZY & "|" & stCasovyKodKUR_CT5OZN_Ck & ";" & stUdajEX_3 & ";" & stUdajEX_6
            End If

            If boJINY_KURZ Then
                If shTypKurBaseThink <> -1 Then 'kurz i k zapsání a není to to 1.
                    shTypKurBase = FceTypKurBase(shTypKurBaseThink)

                    'shodný buď základní nebo KLASICKÝ nebo BASE(kurz jako KLASICKÝ typ)
                    If InStr(stSEZNtypKurNum_BASE, "|" & CStr(shTypKurBase) & "|") > 0 Then
                        SubBUFR_SureBetsD_InsertQuery(stEvent_ID, _
                                                      loIdAut_SureBetsA, 1, stSEZN_TypKurNum_KURZY, stBUFR_TypKurNum_KURZY)
                    End If
                End If
            End If

            If boJINY_KURZ Then 'je jiný kurz
                shTypKurBaseThink = shTypKurBase2
                stExtIDtypKurThink = stExtIDtypKur
                stSEZN_TypKurNum_KURZY = CStr(shTypKurBase2) & "|" & stCasovyKodKUR_CT5OZN_Ck & ";" & stUdajEX_3 & ";" & stUdajEX_6
            End If

            stCasovyKodKUR_CT5OZN_Bk = stCasovyKodKUR_CT5OZN_Ck

            loRADakt_TABKurEx = loRADakt_TABKurEx + 1
            If loRADakt_TABKurEx >= loRAD_MAX_TABKurEx Then
                loRADakt_TABKurEx = -1
            Else
                loWcTABSeZa_2 = CLng(wcTAB_KurzyExt(2, loRADakt_TABKurEx))
                If loWcTABSeZa_2 <> loWcTAB_SeZa Then loRADakt_TABKurEx = -1
            End If
        Loop
        'poslední kurz zápasu
        If shTypKurBaseThink <> -1 AndAlso InStr(stSEZNtypKurNum_BASE, "|" & CStr(FceTypKurBase(shTypKurBaseThink)) & "|") > 0 Then
            SubBUFR_SureBetsD_InsertQuery(stEvent_ID, loIdAut_SureBetsA, 1, stSEZN_TypKurNum_KURZY, stBUFR_TypKurNum_KURZY)
        End If
        wcTAB_KurzyExt = Nothing

        'zápis zbytku bufferu pro EXCH
        SubBUFR_SureBetsD_InsertQuery(stEvent_ID, loIdAut_SureBetsA, 1, "", stBUFR_TypKurNum_KURZY)

        'HLÁŠENÍ post-konec
        labProbiha.Text = FceTextJA("Konec zápisu") & " " & FceTextJA("jistých sázek") & " ..."
        ' DoEvents lets the label repaint before control returns, since the whole pass runs on the
        ' UI thread.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' This method batches group strings into the byref buffer and writes a row only when the next
    ''' group would not fit. Callers must end with an empty list to flush the remainder.
    ''' </summary>
    Private Sub SubBUFR_SureBetsD_InsertQuery(ByVal stEventID_SpoPun As String, ByVal loIdAut_SureBetsA As Long,
                                              ByVal byBOOK0_EXCH1 As Byte,
                                              ByVal stSEZN_TypKurNum_KURZY As String, ByRef stBUFR_TypKurNum_KURZY As String)


        ' The limit counts only the list and the buffer, not the 3-character "|~|" separator.
        ' Example: a 200-character buffer plus a 50-character list gives 250, below 255, so the
        ' new buffer holds 253 characters. A 60-character list instead gives 260, so the 200
        ' characters are written and the buffer becomes the 60-character list.
        If stSEZN_TypKurNum_KURZY <> "" AndAlso _
           Len(stSEZN_TypKurNum_KURZY) + Len(stBUFR_TypKurNum_KURZY) < 255 Then
            stBUFR_TypKurNum_KURZY = stBUFR_TypKurNum_KURZY & _
                                     IIf(stBUFR_TypKurNum_KURZY = "", "", "|~|") & _
                                     stSEZN_TypKurNum_KURZY
        Else
            ' A single list of 255 characters or more arriving on an empty buffer writes an empty
            ' row first, then becomes the buffer by itself.
            Try
                taSureBetsD.InsertQueryXYZ(stEventID_SpoPun, _
                                           loIdAut_SureBetsA, stBUFR_TypKurNum_KURZY, CByte(byBOOK0_EXCH1))
            Catch ex As Exception
                If boVyvojProstr Then Stop
            End Try
            ' The buffer is replaced even when InsertQueryXYZ throws, so a failed batch is not
            ' retried. The Stop above only breaks into the debugger when boVyvojProstr is set.
            stBUFR_TypKurNum_KURZY = stSEZN_TypKurNum_KURZY
        End If

    End Sub


    Private Sub chkSkupKurSco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkupKurSco.CheckedChanged
        If Not boFormLoaded Then Return
        boBODSB_SkupKurSco = chkSkupKurSco.Checked
    End Sub

    Private Sub chkSkupKurKon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkupKurKon.CheckedChanged
        If Not boFormLoaded Then Return
        boBODSB_SkupKurKon = chkSkupKurKon.Checked
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both the button losing and the button gaining the check. Reading all
    ''' three buttons keeps the flags consistent whichever event runs last.
    ''' </summary>
    Private Sub optKOMBjenKLAS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKOMBjenKLAS.CheckedChanged
        If Not boFormLoaded Then Return
        boBODSB_KOMBjenKLAS = optKOMBjenKLAS.Checked
        boBODSB_KOMBvyznHand = optKOMBvyznHand.Checked
        boBODSB_KOMBvcetHand = optKOMBvcetHand.Checked
    End Sub

    Private Sub optKOMBvyznHand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKOMBvyznHand.CheckedChanged
        If Not boFormLoaded Then Return
        boBODSB_KOMBjenKLAS = optKOMBjenKLAS.Checked
        boBODSB_KOMBvyznHand = optKOMBvyznHand.Checked
        boBODSB_KOMBvcetHand = optKOMBvcetHand.Checked
    End Sub

    Private Sub optKOMBvcetHand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKOMBvcetHand.CheckedChanged
        If Not boFormLoaded Then Return
        boBODSB_KOMBjenKLAS = optKOMBjenKLAS.Checked
        boBODSB_KOMBvyznHand = optKOMBvyznHand.Checked
        boBODSB_KOMBvcetHand = optKOMBvcetHand.Checked
    End Sub


    ''' <summary>
    ''' Each of these four handlers writes its own button's mode into the shared
    ''' enEXCH01nA_nabidky_BLfrm without testing Checked, so it runs whether the button is being
    ''' checked or unchecked.
    ''' </summary>
    Private Sub optEXCH0_jenNabidkyBAC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEXCH0_jenNabidkyBAC.CheckedChanged
        If Not boFormLoaded Then Return
        enEXCH01nA_nabidky_BLfrm = modKurzyRutinyPlus.enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
    End Sub
    Private Sub optEXCH1_pouzNabidka_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEXCH1_pouzNabidka_BL.CheckedChanged
        If Not boFormLoaded Then Return
        enEXCH01nA_nabidky_BLfrm = modKurzyRutinyPlus.enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL
    End Sub
    Private Sub optEXCHn_pouzNabidek_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEXCHn_pouzNabidek_BL.CheckedChanged
        If Not boFormLoaded Then Return
        enEXCH01nA_nabidky_BLfrm = modKurzyRutinyPlus.enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL
    End Sub
    Private Sub optEXCHy_vcetNabidek_BL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optEXCHa_vcetNabidek_BL.CheckedChanged
        If Not boFormLoaded Then Return
        enEXCH01nA_nabidky_BLfrm = modKurzyRutinyPlus.enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
    End Sub


    ''' <summary>
    ''' This method fills three delimited lists for the matches in the chosen time window. The first
    ''' is "eventID,idAut|" pairs, the second holds IndeDown row numbers, and the third holds
    ''' "key~~row;name~code|~|" zones. The window dates are returned through the byref parameters.
    ''' </summary>
    Public Sub SubZjistiPristiZapasyToSezn3(ByVal boJEN_1ZAPAS As Boolean, _
                                            ByRef wcTAB_IndeDown As wc_PoleSR, ByVal loRADakt_TAB_IndeDown As Long,
                                            ByRef stSEZNdvoj_stEventID_idAutLIMA As String,
                                            ByRef cmbPRISTI_ZAPASY As ComboBox,
                                            ByVal stTxtDownZapOD_HH As String, ByVal stTxtDownZapOD_MM As String,
                                            ByRef daDatTIM_Match_GmtOD As Date, _
                                            ByRef daDatTIM_Match_GmtDO As Date, _
                                            ByRef stSEZNjedn_loRadTAB_IndeDown As String, _
                                            ByRef stSEZNsloz_UdajeTAB_IndeDown As String)
        'Doplnek k SUB:pusSearchDOWN_Limit (frmZalteVikDown)

        Dim boTableAdapterGMT As Boolean
        Dim dtListMatch As New ZalteVikSQLiDataSet.ListMatchDataTable
        Dim loCtLimitCOUNT As Long
        Dim loRADakt_TAB_ListMatch, loRAD_MAXListMatch As Long
        Dim stDOWNspo3Sta3Sou5Wom3_IN As String
        Dim stDOWNspo3Sta3Sou5Wom3_TAB_IndeDown As String
        Dim loCt5RayI_TAB_IndeDown As Long

        ' Each list starts with its delimiter, so every entry is enclosed on both sides. The lists
        ' are returned in this state when no match is found.
        stSEZNdvoj_stEventID_idAutLIMA = "|" 'DVOJITÝ SEZNAM
        stSEZNjedn_loRadTAB_IndeDown = "|" 'JEDNODUCHÝ   "
        stSEZNsloz_UdajeTAB_IndeDown = "|~|" 'SLOŽENÝ     "

        '----------------------------------------------------------------------------------------------------------------
        'ZÁPISY PŘISTÍHO LIMITU do [stSEZNdvoj_stEventID_idAutLIMA],[stSEZNjedn_loRadTAB_IndeDown] a [stSEZNsloz_UdajeTAB_IndeDown]

        Dim ts_ComboBoxDIFF_GmtOD_DO As System.TimeSpan
        ' The window length comes from the combo box's selection. The start is built from the HH
        ' and MM text, and both GMT bounds are written back through the byref dates.
        ts_ComboBoxDIFF_GmtOD_DO = FceCmbIndToTimeSpan(cmbPRISTI_ZAPASY)

        frmZalteVikDown.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(boJEN_1ZAPAS, stTxtDownZapOD_HH, stTxtDownZapOD_MM, ts_ComboBoxDIFF_GmtOD_DO, _
                                 daDatTIM_Match_GmtOD, daDatTIM_Match_GmtDO)
        Try
            ' A fill failure is treated the same as an empty result. Both show a message and leave
            ' before any list gets an entry.
            taListMatch.Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(dtListMatch, daDatTIM_Match_GmtOD, daDatTIM_Match_GmtDO)
            loRAD_MAXListMatch = dtListMatch.Count
            boTableAdapterGMT = True
        Catch ex As Exception
            If boVyvojProstr Then Stop
            boTableAdapterGMT = False
        End Try
        If Not boTableAdapterGMT OrElse loRAD_MAXListMatch = 0 Then
            MsgBox(FceTextJA("Nenalezen žádný zápas") & " !!!", vbCritical, Nothing)
            Exit Sub
        End If

        loCtLimitCOUNT = 0
        loRADakt_TAB_ListMatch = 0
        stDOWNspo3Sta3Sou5Wom3_TAB_IndeDown = ""

        ' The bar counts processed rows. Math.Min keeps the value from exceeding the Maximum set
        ' here.
        ProgressBar1.Maximum = loRAD_MAXListMatch
        ProgressBar1.Value = 0

        For Each wcTAB_ListMatch As ZalteVikSQLiDataSet.ListMatchRow In dtListMatch
            loCtLimitCOUNT = loCtLimitCOUNT + 1
            ProgressBar1.Value = Math.Min(loCtLimitCOUNT, loRAD_MAXListMatch)
            System.Windows.Forms.Application.DoEvents()

            stDOWNspo3Sta3Sou5Wom3_IN = wcTAB_ListMatch.stSpo3Sta3Sou5Wom3
            ' The IndeDown lookup runs only when the key differs from the previous row's key. Rows
            ' sharing a key must therefore be adjacent in dtListMatch, or the same key gets
            ' several zones.
            If stDOWNspo3Sta3Sou5Wom3_IN <> stDOWNspo3Sta3Sou5Wom3_TAB_IndeDown Then
                loCt5RayI_TAB_IndeDown = -999
                stDOWNspo3Sta3Sou5Wom3_TAB_IndeDown = stDOWNspo3Sta3Sou5Wom3_IN
                'zjištění z T:IndeDown
                Dim wcTAB_IndeDownSR As wc_PoleSR = modSearchCom.wcTabIndeDown
                Dim stDOWN5indeTAB_COM_KEY As String
                Dim stDOWN2spo3Sta03zacatTIM_GMT As String = ""
                Dim stDOWN3Nazev As String = ""
                Dim stDOWN4Typ5_BO3KOD As String = ""
                ' The scan covers the whole table and does not stop at a match, so the last
                ' matching row wins. Comparison ignores spaces: for key "ABC", both "A BC" and
                ' "ABC" match.
                Dim loDOWNctFirstRayI As Long = wcTAB_IndeDownSR.CountSR()
                For loCt5RayI As Long = 0 To loDOWNctFirstRayI - 1
                    stDOWN5indeTAB_COM_KEY = Replace(wcTAB_IndeDownSR(0, loCt5RayI), " ", "")
                    If stDOWN5indeTAB_COM_KEY = Replace(stDOWNspo3Sta3Sou5Wom3_IN, " ", "") Then
                        stDOWN2spo3Sta03zacatTIM_GMT = CStr(loCt5RayI)
                        stDOWN3Nazev = wcTAB_IndeDownSR(4, loCt5RayI)
                        stDOWN4Typ5_BO3KOD = wcTAB_IndeDownSR(5, loCt5RayI)
                        loCt5RayI_TAB_IndeDown = loCt5RayI
                    End If
                Next

                ' Only found rows go into the simple list, but the zone below is added even
                ' without a match. In that case it carries an empty row, name and code.
                If stDOWN2spo3Sta03zacatTIM_GMT <> "" Then
                    stSEZNjedn_loRadTAB_IndeDown = stSEZNjedn_loRadTAB_IndeDown & stDOWN2spo3Sta03zacatTIM_GMT & "|"
                End If

                ' Zone layout, which SubRozdelZonuSEZNsloz relies on: key, "~~", row number, ";",
                ' name, "~", code, then "|~|". Example: key K, row 7, name N, code C gives
                ' "K~~7;N~C|~|".
                stSEZNsloz_UdajeTAB_IndeDown = stSEZNsloz_UdajeTAB_IndeDown & stDOWNspo3Sta3Sou5Wom3_IN & _
                                               "~~" & stDOWN2spo3Sta03zacatTIM_GMT & ";" & stDOWN3Nazev & _
                                               "~" & stDOWN4Typ5_BO3KOD & "|~|"
                wcTAB_IndeDownSR = Nothing
            End If

            ' A negative loRADakt_TAB_IndeDown takes every match. Otherwise only matches whose key
            ' resolved to that IndeDown row are taken. The -999 marker for an unmatched key never
            ' equals a valid row.
            If loRADakt_TAB_IndeDown < 0 OrElse _
               loCt5RayI_TAB_IndeDown = loRADakt_TAB_IndeDown Then
                Try
                    stSEZNdvoj_stEventID_idAutLIMA = stSEZNdvoj_stEventID_idAutLIMA & wcTAB_ListMatch.stEvent_ID & "," & CStr(wcTAB_ListMatch.idAut) & "|"
                Catch ex As Exception
                    If boVyvojProstr Then Stop
                End Try
            End If

        Next

    End Sub


    ''' <summary>
    ''' This method processes each zone of the composite list built by SubZjistiPristiZapasyToSezn3,
    ''' handing each to SubVypoctiEvidujSureBets one at a time.
    ''' </summary>
    Private Sub SubDownloadyVypoctiEvidujSureBets(ByVal enKurzyDow_SlowTURBO As frmZalteVikDown.enKurzyDowSlowTurboTyp, _
                                                  ByVal boJEN_1ZAPAS As Boolean, ByRef stSEZNsloz_UdajeTAB_IndeDown As String, ByRef wcTAB_IndeDown As wc_PoleSR, ByVal stSEZNdvoj_StEventID_IdAut As String, _
                                                  ByVal daDatTIM_Match_GmtOD As Date, ByVal daDatTIM_Match_GmtDO As Date, _
                                                  ByRef boZpracASPON_1zapas As Boolean, _
                                                  ByRef frmDIAL As System.Windows.Forms.Form)
        'Doplnek k SUB:pusSearchDOWN_Limit (frmZalteVikDown)
        boZpracASPON_1zapas = False
        ' When boStopGlobal is set, the method returns with boZpracASPON_1zapas still False.
        If boStopGlobal Then Exit Sub

        Dim boTYP_KurZAKL_IFOTYP_KurDatCZ As Boolean
        Dim loRADakt_TabInDown_DatCZ As Long
        Dim loRADakt_SEZNdvoj As Long = 1
        Dim stTabInDown_DatCZ As String
        Dim byBaseTyp As Short = 0
        Dim stBaseTyp As String
        Dim shTypKurBase As Short


        ' byBaseTyp counts how many times StringBetween12 returns a non-empty item. Each hit also
        ' steps the position back by one, and the loop stops once the position is no longer
        ' positive.
        Do
            stBaseTyp = StringBetween12(loRADakt_SEZNdvoj, stSEZNdvoj_StEventID_IdAut, "|", "|", False)
            If stBaseTyp <> "" Then
                byBaseTyp = byBaseTyp + 1
                loRADakt_SEZNdvoj = loRADakt_SEZNdvoj - 1
            End If
        Loop While loRADakt_SEZNdvoj > 0

        shTypKurBase = 0
        loRADakt_TabInDown_DatCZ = 1
        boTYP_KurZAKL_IFOTYP_KurDatCZ = True
        Do
            stTabInDown_DatCZ = StringBetween12(loRADakt_TabInDown_DatCZ, stSEZNsloz_UdajeTAB_IndeDown, "|~|", "|~|", False)

            If stTabInDown_DatCZ <> "" Then

                Dim boPOSLEDNI_KURZ_TABKUREX As Boolean
                ' A zone counts as last when the position has reached 0 or lies within the final
                ' three characters of the list, the length of one "|~|".
                If (loRADakt_TabInDown_DatCZ <> 0 AndAlso _
                    loRADakt_TabInDown_DatCZ < (Len(stSEZNsloz_UdajeTAB_IndeDown) - 3)) Then
                    boPOSLEDNI_KURZ_TABKUREX = False
                Else
                    boPOSLEDNI_KURZ_TABKUREX = True
                End If

                Dim stSpo3Sta3_Sou5Wom3 As String = ""
                Dim loRadTAB_IndeDown As Long
                Dim stNazevEXT_Down As String = ""
                Dim stKodyDOW_Sum As String = ""

                SubRozdelZonuSEZNsloz(stTabInDown_DatCZ, stSpo3Sta3_Sou5Wom3, loRadTAB_IndeDown, stNazevEXT_Down, stKodyDOW_Sum)

                ' Only the last zone may show the evidence form, and only if
                ' boBODSB_ZobrFrmEviSureBets allows it. frmDIAL is handed over only with that last
                ' zone, and earlier zones receive Nothing.
                SubVypoctiEvidujSureBets( _
                  boTYP_KurZAKL_IFOTYP_KurDatCZ, boPOSLEDNI_KURZ_TABKUREX, enKurzyDow_SlowTURBO, _
                  boJEN_1ZAPAS, stSEZNdvoj_StEventID_IdAut, False, wcTAB_IndeDown, _
                  "|" & loRadTAB_IndeDown & "|", daDatTIM_Match_GmtOD, daDatTIM_Match_GmtDO, _
                  boBODSB_ZobrFrmEviSureBets And boPOSLEDNI_KURZ_TABKUREX, IIf(boPOSLEDNI_KURZ_TABKUREX, frmDIAL, Nothing), _
                  boTYP_KurZAKL_IFOTYP_KurDatCZ, byBaseTyp, shTypKurBase)

                boTYP_KurZAKL_IFOTYP_KurDatCZ = False

            End If

            ' The position moves back by 3, the length of "|~|", and the loop ends once it is 0 or
            ' below.
            If loRADakt_TabInDown_DatCZ <= 0 Then Exit Do
            loRADakt_TabInDown_DatCZ = loRADakt_TabInDown_DatCZ - 3 'Zapas
        Loop
        ' This is set after the loop whether or not any zone was non-empty.
        boZpracASPON_1zapas = True
    End Sub


    ''' <summary>
    ''' This method splits one zone, "key~~row;name~code", into its parts. Example: "K~~7;N~C" gives
    ''' key "K", row 7, name "N" and codes "C". Any part that cannot be found keeps its default: an
    ''' empty string, or -1 for the row.
    ''' </summary>
    Sub SubRozdelZonuSEZNsloz(ByVal stZona_SEZNsloz As String, _
                              ByRef stSpo3Sta3_Sou5Wom3 As String, ByRef loRadTAB_IndeDown As Long, ByRef stNazevEXT_Down As String, ByRef stKodyDOW_Sum As String)
        'Rozdeleni zóny na jednotlivé položky s rozdělením zbytku na stNazevEXT_Down a stKodyDOW_Sum

        Dim shPOZICEdelic As Short
        Dim lolongIN As Long

        stSpo3Sta3_Sou5Wom3 = ""
        loRadTAB_IndeDown = -1

        stNazevEXT_Down = ""
        stKodyDOW_Sum = ""

        ' Without "~~" nothing is parsed, and all outputs stay at their defaults.
        shPOZICEdelic = InStr(stZona_SEZNsloz, "~~")
        If shPOZICEdelic = 0 Then
            If boVyvojProstr Then Stop
        Else
            stSpo3Sta3_Sou5Wom3 = Mid(stZona_SEZNsloz, 1, shPOZICEdelic - 1)
            stZona_SEZNsloz = Mid(stZona_SEZNsloz, shPOZICEdelic + 2)

            'radek
            shPOZICEdelic = InStr(stZona_SEZNsloz, ";")
            ' An unmatched zone has an empty row number, so parsing fails and the row stays -1.
            ' The name and code are then left empty even if text follows.
            If shPOZICEdelic <> 0 Then

                Dim stNumIN As String = (Mid(stZona_SEZNsloz, 1, shPOZICEdelic - 1))
                stZona_SEZNsloz = Mid(stZona_SEZNsloz, shPOZICEdelic + 1)

                If Not FceLongTryParseOK(stNumIN, lolongIN, -1) Then
                    If boVyvojProstr AndAlso stNumIN <> "" Then Stop
                Else
                    loRadTAB_IndeDown = lolongIN

                    ' Only the first "~" splits the name from the codes, so the codes may
                    ' themselves contain "~".
                    shPOZICEdelic = InStr(stZona_SEZNsloz, "~")
                    If shPOZICEdelic <> 0 Then
                        stNazevEXT_Down = (Mid(stZona_SEZNsloz, 1, shPOZICEdelic - 1))
                        stKodyDOW_Sum = (Mid(stZona_SEZNsloz, shPOZICEdelic + 1))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtDownZapasyOdHH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDownZapasyOdHH.TextChanged
        If Not boFormLoaded Then Return
    End Sub
    Private Sub txtDownZapasyOdHH_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdHH.Validating
        Dim inHH As Integer
        Dim boHH_OK As Boolean, stHH_NEW As String = ""
        ' The hour box accepts 0 to 9999, not just 0 to 23. SubCasAdd folds larger values into one
        ' day only when a spinner is used.
        boHH_OK = FceTextBox_NumCharIntOdDoOK(sender, stTitleZalteVikDownSuBe, 0, 9999, inHH, stHH_NEW)
        If Not boHH_OK Then
            ' Cancelling keeps focus in the box, and the text is replaced with the value suggested
            ' by the helper.
            e.Cancel = True
            CType(sender, TextBox).Text = stHH_NEW
        End If
    End Sub
    Private Sub txtDownZapasyOdMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDownZapasyOdMM.TextChanged
        If Not boFormLoaded Then Return
    End Sub
    Private Sub txtDownZapasyOdMM_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdMM.Validating
        Dim inMM As Integer
        Dim boMM_OK As Boolean, stMM_NEW As String = ""
        boMM_OK = FceTextBox_NumCharIntOdDoOK(sender, stTitleZalteVikDownSuBe, 0, 59, inMM, stMM_NEW)
        If Not boMM_OK Then
            e.Cancel = True

            CType(sender, TextBox).Text = stMM_NEW
        End If
    End Sub

    ''' <summary>
    ''' The spinner works as a pair of arrow buttons around a resting value of 1. A value of 2 means
    ''' up (+15 minutes) and 0 means down (-15 minutes). Resetting to 1 raises ValueChanged again,
    ''' which then does nothing.
    ''' </summary>
    Private Sub numDownZapasyOd15minUpDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDownZapasyOd15minUpDo.ValueChanged
        If Not boFormLoaded Then Return
        With numDownZapasyOd15minUpDo
            If .Value = 2 Then SubCasAdd(+15)
            If .Value = 0 Then SubCasAdd(-15)
            .Value = 1
        End With
    End Sub
    Private Sub numDownZapasyOd1minUpDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDownZapasyOd1minUpDo.ValueChanged
        If Not boFormLoaded Then Return
        With numDownZapasyOd1minUpDo
            If .Value = 2 Then SubCasAdd(+1)
            If .Value = 0 Then SubCasAdd(-1)
            .Value = 1
        End With
    End Sub

    ''' <summary>
    ''' This method shifts the start time by inDIF_MIN minutes and wraps it within one day, then
    ''' writes the result back as two-digit HH and MM.
    ''' </summary>
    Private Sub SubCasAdd(ByVal inDIF_MIN As Integer)

        Dim inHH As Integer, inMM As Integer
        Dim inSUM_ADD_DIF_MIN As Integer 'jen integer,abych nemusel přinutit ostatní(minulé) použití longu

        ' Text that fails to parse is treated as the fallback 0 passed here.
        FceIntegerTryParseOK(txtDownZapasyOdHH.Text, inHH, 0)
        FceIntegerTryParseOK(txtDownZapasyOdMM.Text, inMM, 0)
        inSUM_ADD_DIF_MIN = inHH * 60 + inMM + inDIF_MIN

        ' Only one day is added or removed. Example: 23:50 + 15 gives 1445, which becomes 5, shown
        ' as 00:05. 00:00 - 1 gives -1, which becomes 1439, shown as 23:59. Hour 30 + 15 gives
        ' 1815, which becomes 375, shown as 06:15.
        If inSUM_ADD_DIF_MIN >= 1440 Then
            inSUM_ADD_DIF_MIN = inSUM_ADD_DIF_MIN - 1440
        ElseIf inSUM_ADD_DIF_MIN < 0 Then
            inSUM_ADD_DIF_MIN = inSUM_ADD_DIF_MIN + 1440
        End If

        ' Integer division splits the minutes: 375 \ 60 = 6, and 375 - 360 = 15.
        inHH = inSUM_ADD_DIF_MIN \ 60
        inMM = inSUM_ADD_DIF_MIN - 60 * inHH
        txtDownZapasyOdHH.Text = Format(inHH, "00")
        txtDownZapasyOdMM.Text = Format(inMM, "00")
    End Sub

End Class
