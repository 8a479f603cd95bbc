Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    '***************************************************************************************************

    '================================================================================
    Private Sub butDownload_CalcSureBetsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butDownload_CalcSureBets.Click
        'DOWNLOAD KURZŮ a VÝPOČET SUREBETs jedné SOUTĚŽE nebo jednoho ZÁPASU
        '........................................................................................................................................................
        Dim boDO_1zapasu As Boolean = enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas
        Dim dtCasGMTod As DateTime
        Dim dtCasGMTdo As DateTime
        Dim stLogTXT As String = ""
        Dim stSEZNdvoj_StEventID_idAut As String = ""
        Dim stError As String = ""
        '.........................................................
        If Not frmZalteVikDown.FceDownRegistOK(boDO_1zapasu) Then Exit Sub
        '....................................................................
        Dim boZobrEviSureBets As Boolean
        ' Next-matches mode first lists the upcoming matches and then runs the combined
        ' download-and-calculate routine. When that routine runs, this handler returns early and
        ' skips the per-competition path below.
        If enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy Then
            boStopGlobal = False
            butStop.Enabled = True
            '.................................PROTOKOL : začátek
            SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_0begin, "", "")
            '.................................................................
            SubZjistiPristiZapasyToSezn3(boDO_1zapasu, wcTabIndeDown, -1, stLogTXT, cmbPristiZapasy, txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text _
     , dtCasGMTod, dtCasGMTdo, stSEZNdvoj_StEventID_idAut, stError)
            ' The combined routine runs only when stError holds more than three characters.
            ' Otherwise control falls through to the per-competition path, which uses the selected
            ' competition row.
            If Len(stError) > 3 Then
                SubDownloadyVypoctiEvidujSureBets(frmZalteVikDown.enKurzyDowSlowTurboAkt, boDO_1zapasu, stError, wcTabIndeDown, stLogTXT, dtCasGMTod, dtCasGMTdo _
                        , boZobrEviSureBets, Me)
                ' The evidence form opens only when the combined routine asks for it and Stop was
                ' not pressed during the run.
                If boZobrEviSureBets And Not boStopGlobal Then
                    frmMDIparent.SubMenuEvidenceJistychSazekClick(True, False)
                End If
                ' Clears the stop flag and disables Stop so the next run does not start already
                ' stopped. DoEvents then lets the button repaint before the handler returns.
                boStopGlobal = False
                butStop.Enabled = False
                System.Windows.Forms.Application.DoEvents()
                Exit Sub
            End If
        End If
        '...........................................................................
        Dim loIndexSout As Long = cmbPopisSouteze.SelectedIndex
        '......................................................
        Dim stStP3s As String                                   'typ.ID výrobce kurzů
        Dim stStS5s As String                                   'kód SOUTĚŽE
        Dim stStP3sDir As String                                'podadresář na ROK
        '...........................................................
        With wcTabIndeDown                                      'převzetí DAT z TABULKY INDEX pro DOWNLOAD
            ' In wcTabIndeDown the first argument of Item is the column and the second is the row.
            ' Column 3 gives the odds-provider id, column 0 gives the competition code and column
            ' 4 gives the yearly subdirectory.
            stStP3s = .Item(3, loIndexSout) 'převzetí typ.ID výrobce kurzů
            stStS5s = .Item(0, loIndexSout) 'kód SOUTĚŽE z TABULKY INDEX, název souboru kurzů
            stStP3sDir = .Item(4, loIndexSout)  'dir ROK podadresář na ROK
        End With
        '...................................................................................
        SubZjistiPristiZapasyToSezn3(boDO_1zapasu, wcTabIndeDown, loIndexSout, stLogTXT, cmbPristiZapasy, txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text _
     , dtCasGMTod, dtCasGMTdo, stSEZNdvoj_StEventID_idAut, stError)
        '.................................PROTOKOL : začátek
        SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_0begin, "", "")
        '.................pro ZAČÁTEK SOUBORU LogHTML
        Dim stBODSB_Protok_KurzyOK As String = "|"   'PROTOKOL : STAŽENÍ kurzů
        '.....................................................
        Dim stLogHTMLfile As String
        ' Path.Combine joins the base with the subdirectory using a backslash, and the next line
        ' turns every backslash into a slash to form a URL. For a subdirectory "sub", "base\sub"
        ' becomes "base/sub".
        stLogHTMLfile = System.IO.Path.Combine("http://odds-server.example/LM", stStP3sDir)
        stLogHTMLfile = Replace(stLogHTMLfile, "\", "/") 'převod \ na /
        '.......................................
        boStopGlobal = False
        ' Stop is enabled before any long work starts, so the button can set boStopGlobal while
        ' DoEvents runs inside the download.
        butStop.Enabled = True
        '............................................................................... převod dat z textu do proměnných
        Dim tsXDencDelkaInt As TimeSpan = FceCmbIndToTimeSpan(cmbPristiZapasy)                     'převedení výběru na časový INTERVAL - délka času
        ' Recomputes the GMT from/to window from the HH and MM text boxes and the combo's interval
        ' length. The first argument is True only in single-match download mode. The result
        ' overwrites the window produced by the listing call above.
        frmZalteVikDown.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas _
                                , txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text, tsXDencDelkaInt, dtCasGMTod, dtCasGMTdo) 'propočtení DateTime OD a DO
        '...................................................................
        Dim loIDautListMatch As Long
        Dim stEventIDzapasu As String
        ' Only single-match mode sends a concrete match, taken from the caller-set fields. Every
        ' other mode passes -1 and an empty Event ID.
        If enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas Then
            loIDautListMatch = Me.loBODSB_IDautListMatch
            stEventIDzapasu = Me.stBODSB_Event_ID
        Else
            loIDautListMatch = -1
            stEventIDzapasu = ""
        End If
        '................................................................................................................
        If frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
            ' Only the SLOW provider downloads odds here. The three checkboxes choose which odds
            ' groups to fetch. The success list collects in stBODSB_Protok_KurzyOK, which starts
            ' as "|" and is then passed to the calculation.
            Dim btKurzySpo3Sta3Sou5Wom3OK As Byte = frmZalteVikDown.FceDownKurzSout_ZalteVikOKbyErr(stBODSB_Spo3Sta3Sou5Wom3, stLogHTMLfile, stStP3s, loIDautListMatch, stEventIDzapasu, stSeznStEventID_idAutBODSB _
                             , ProgressBar1, labProbiha, True, dtCasGMTod, dtCasGMTdo, stBODSB_Protok_KurzyOK, chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, False, 0, 0)
            stLogTXT = stBODSB_Protok_KurzyOK                   'počet zápasů výpočtu = zápasy se staženými kurzy
        End If
        '..............................................................

        '-------------------VÝPOČET SUREBETS
        If Not boStopGlobal Then
            Dim shPocZAPasyVdavka As Short
            ' The match count becomes the progress-bar maximum in the calculation. A single match
            ' counts as 1; otherwise the count comes from the pipe-delimited items in stLogTXT
            ' (in SLOW the matches whose odds the download stored).
            If boDO_1zapasu Then
                shPocZAPasyVdavka = 1 ' jediný zápas
            Else
                Dim loPoloNaRad As Long = 1
                shPocZAPasyVdavka = 0
                Do
                    Dim stAktPolo As String = StringBetween12(loPoloNaRad, stLogTXT, "|", "|", False)
                    If stAktPolo <> "" Then
                        shPocZAPasyVdavka += 1S
                        loPoloNaRad -= 1
                    End If
                Loop While loPoloNaRad > 0
            End If
            ' Passed ByRef, so the calculation can report back how far it got.
            Dim shAktZAPasy As Short = 0
            '......................................................
            SubVypoctiEvidujSureBets(True, True, frmZalteVikDown.enKurzyDowSlowTurboAkt, boDO_1zapasu, stBODSB_Protok_KurzyOK, False _
                    , wcTabIndeDown, "|" & loIndexSout & "|", dtCasGMTod, dtCasGMTdo, boBODSB_ZobrFrmEviSureBets, Me, True, shPocZAPasyVdavka, shAktZAPasy)
        End If
        '.............................................. Enablery po dopočítání
        boStopGlobal = False
        butStop.Enabled = False
    End Sub

    '.....BUT JEN VÝPOČET SUREBETs bez downloadu
    Private Sub butJenVypocet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butJenVypocet.Click
        Dim dtCasGMTod As DateTime
        Dim dtCasGMTdo As DateTime
        Dim loPocetZapasu As Long
        Dim boOK_Selects As Boolean
        Dim tabListMatch As New ZalteVikSQLiDataSet.ListMatchDataTable()
        '........................................................................................
        'JEN ZalteVikSLOW!.................................................................................................
        If frmZalteVikDown.enKurzyDowSlowTurboAkt <> frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
            If boVyvojProstr Then
                MsgBox("Tato činnost by v menu měla být jen pro ZalteVikSLOW !", MsgBoxStyle.Critical)
            End If
            Exit Sub
        End If
        '................................................................................................
        Dim shPocitadloZBbTabIndeX As Short
        Dim shPocitadloZAPASy As Short
        ' This value reaches the calculation as shByVal_PocZAP and becomes ProgressBar1.Maximum.
        ' The calc-only label therefore reads like "3/999".
        shPocitadloZBbTabIndeX = 999
        shPocitadloZAPASy = 0
        '.........................................................................................................................
        Dim boDO_1zapasu As Boolean = enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas
        '...............................................................================================1oddíl. NAČTENÍ ZÁPASŮ
        Dim rowAktListMatch As ZalteVikSQLiDataSet.ListMatchRow
        Dim str_SEZN_EventID_idAut As String
        ' Each calc-only branch builds a "|EventID,idAut|EventID,idAut|" list and then calls the
        ' same calculation with "|" as the row list. Because boJenVYPOCET_BEZdownloadu is True, no
        ' download timestamp is written.
        Select Case enBODSB_RezimZapSout
            Case enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy
                Dim tsXDencDelkaIntVyp As TimeSpan = FceCmbIndToTimeSpan(cmbPristiZapasy)                     'převedení výběru na časový INTERVAL - délka času
                frmZalteVikDown.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas, txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text, tsXDencDelkaIntVyp, dtCasGMTod, dtCasGMTdo) 'propočtení DateTime OD a DO
                'načtení zápasů v časovém intervalu
                Try
                    ' Loads every match whose GMT time falls in the window, ordered by the
                    ' stSpo3Sta3Sou5Wom3 code.
                    taListMatch.Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(tabListMatch, dtCasGMTod, dtCasGMTdo)
                    loPocetZapasu = tabListMatch.Count
                    boOK_Selects = True
                Catch exDbA As System.Exception
                    If boVyvojProstr Then Stop
                    boOK_Selects = False
                End Try
                ' A failed query and an empty result both end the handler with one message, before
                ' any protocol or calculation starts.
                If boOK_Selects = False OrElse loPocetZapasu = 0 Then
                    MsgBox(FceTextJA("Nenalezen žádný zápas") & " !!!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                '............................... SEZNAM EventID,idAut všech zápasů
                str_SEZN_EventID_idAut = "|"
                For Each rowAktListMatch In tabListMatch
                    str_SEZN_EventID_idAut = str_SEZN_EventID_idAut & rowAktListMatch.stEvent_ID & "," & rowAktListMatch.idAut & "|"
                Next
                SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_0begin, "", "")
                SubVypoctiEvidujSureBets(True, True, frmZalteVikDown.enKurzyDowSlowTurboAkt, boDO_1zapasu, str_SEZN_EventID_idAut, True _
                    , wcTabIndeDown, "|", dtCasGMTod, dtCasGMTdo, boBODSB_ZobrFrmEviSureBets, Me, True, shPocitadloZBbTabIndeX, shPocitadloZAPASy)
            ' Competition mode reads the same time window as next-matches mode and then filters in
            ' memory by competition code.
            Case enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze
                '...................................................================================================
                Dim tsXDencDelkaIntVyp2 As TimeSpan = FceCmbIndToTimeSpan(cmbPristiZapasy)                     'převedení výběru na časový INTERVAL - délka času
                frmZalteVikDown.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas, txtDownZapasyOdHH.Text, txtDownZapasyOdMM.Text, tsXDencDelkaIntVyp2, dtCasGMTod, dtCasGMTdo) 'propočtení DateTime OD a DO
                'načtení zápasů v časovém intervalu
                Try
                    taListMatch.Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(tabListMatch, dtCasGMTod, dtCasGMTdo)
                    loPocetZapasu = tabListMatch.Count
                    boOK_Selects = True
                Catch exDbS As System.Exception
                    If boVyvojProstr Then Stop
                    boOK_Selects = False
                End Try
                If boOK_Selects = False OrElse loPocetZapasu = 0 Then
                    MsgBox(FceTextJA("Nenalezen žádný zápas") & " !!!", MsgBoxStyle.Critical)
                    Exit Sub
                End If
                Dim loIndexSout As Long = cmbPopisSouteze.SelectedIndex
                ' The code is upper-cased and stripped of spaces, and the next loop normalises
                ' each match's code the same way. So "ab c" and "ABC" compare equal. If nothing
                ' matches, the list stays "|" and the calculation finds no item.
                Dim stStS5s As String = UCase(Replace(wcTabIndeDown(0, loIndexSout), " ", "")) 'kód SOUTĚŽE z TABULKY INDEX bez mezer
                '....................................................................
                ' SEZNAM EventID,idAut jen zápasů zvolené SOUTĚŽE
                str_SEZN_EventID_idAut = "|"
                For Each rowAktListMatch In tabListMatch
                    If UCase(Replace(rowAktListMatch.stSpo3Sta3Sou5Wom3, " ", "")) = stStS5s Then 'porovnání bez mezer
                        str_SEZN_EventID_idAut = str_SEZN_EventID_idAut & rowAktListMatch.stEvent_ID & "," & rowAktListMatch.idAut & "|"
                    End If
                Next
                SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_0begin, "", "")
                SubVypoctiEvidujSureBets(True, True, frmZalteVikDown.enKurzyDowSlowTurboAkt, boDO_1zapasu, str_SEZN_EventID_idAut, True _
                    , wcTabIndeDown, "|", dtCasGMTod, dtCasGMTdo, boBODSB_ZobrFrmEviSureBets, Me, True, shPocitadloZBbTabIndeX, shPocitadloZAPASy)
            ' No time window is computed for a single match, so dtCasGMTod and dtCasGMTdo reach
            ' the calculation at their default DateTime value.
            Case enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas
                SubProt0ujeteKurzy(enCIN_0to9typ.enCIN_0begin, "", "")
                str_SEZN_EventID_idAut = "|" & stBODSB_Event_ID & "," & loBODSB_IDautListMatch & "|"
                SubVypoctiEvidujSureBets(True, True, frmZalteVikDown.enKurzyDowSlowTurboAkt, boDO_1zapasu, str_SEZN_EventID_idAut, True _
                    , wcTabIndeDown, "|", dtCasGMTod, dtCasGMTdo, boBODSB_ZobrFrmEviSureBets, Me, True, shPocitadloZBbTabIndeX, shPocitadloZAPASy)
        End Select
    End Sub

    ''' <summary>
    ''' Computes and records sure bets for the listed matches under one batch number, drives the
    ''' progress bar and label, and checks boStopGlobal. It records the last-download time for
    ''' downloads and can open the evidence form. shByVal_PocZAP sets the progress maximum.
    ''' </summary>
    Private Sub SubVypoctiEvidujSureBets(ByVal boPRVNI_Rad As Boolean, ByVal boPOSLEDNI_Rad As Boolean _
                                         , ByVal enKurzyDow_SlowTURBO As frmZalteVikDown.enKurzyDowSlowTurboTyp, ByVal boJEN_1ZAPAS As Boolean, ByVal stSEZNdvoj_StEventID_idAut As String, ByVal boJenVYPOCET_BEZdownloadu As Boolean _
                                         , ByRef wcTAB_IndeDown As wc_PoleSR, ByVal stSEZNloRADakt_TAB_IndeDown As String _
                                         , ByVal daDatCasGMT_OD As DateTime, ByVal daDatCasGMT_DO As DateTime _
                                         , ByVal boZOBR_FrmEVI_SureBets As Boolean, ByRef frmDIAL As Form _
                                         , ByVal boZVYS_CisDavky As Boolean, ByVal shByVal_PocZAP As Short, ByRef shByRef_AktZAP As Short)
        'výpočet a evidence SUREBETs pro zadané zápasy
        Dim bt1cyklusVypoctu As Byte
        ' Counts matches processed in the SLOW loop and feeds the progress bar value and the
        ' "n/max" label.
        Dim shAktZAP As Short
        '.....................................................
        boStopGlobal = False
        ' The stop flag is reset here as well, so a Stop press that happened before this call does
        ' not cancel the calculation.
        butStop.Enabled = True                                  'STOP běžícího výpočtu
        '.....................................................číslo dávky výpočtu
        Dim intAktTabelVID_idAut_dav1 As Integer
        Try
            ' The batch number is the stored maximum, plus one when boZVYS_CisDavky is set. For
            ' example, a maximum of 41 gives 42. Any exception from the query or the conversion
            ' falls back to batch 1.
            intAktTabelVID_idAut_dav1 = CInt(taSureBetsA.ScalarQueryMAX_inDavkaKomb())
            If boZVYS_CisDavky Then intAktTabelVID_idAut_dav1 += 1
            '........ číslo dávky pro evidenci jednoho výpočtu všech SUREBETs
        Catch exVID_aut As Exception
            intAktTabelVID_idAut_dav1 = 1
        End Try
        '......START...............
        Select Case frmZalteVikDown.enKurzyDowSlowTurboAkt
            ' The switch reads the shared frmZalteVikDown setting, which every shown caller also
            ' passes as enKurzyDow_SlowTURBO. TURBO and SportsPunter share one routine that
            ' receives the row list, the time window, the batch number, the odds-group checkboxes
            ' and the current-odds-only option.
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter
                SubZalteVikTURBO_SportsPunter_ZpracSureBets(boPRVNI_Rad, boPOSLEDNI_Rad, frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter, wcTAB_IndeDown, stSEZNloRADakt_TAB_IndeDown, daDatCasGMT_OD, daDatCasGMT_DO, intAktTabelVID_idAut_dav1, chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, rabKurzyJenAkt.Checked, shByVal_PocZAP, shByRef_AktZAP)
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO
                SubZalteVikTURBO_SportsPunter_ZpracSureBets(boPRVNI_Rad, boPOSLEDNI_Rad, frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, wcTAB_IndeDown, stSEZNloRADakt_TAB_IndeDown, daDatCasGMT_OD, daDatCasGMT_DO, intAktTabelVID_idAut_dav1, chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, rabKurzyJenAkt.Checked, shByVal_PocZAP, shByRef_AktZAP)
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW
                '........................ZalteVikSLOW!
                Dim stTextProbiha As String = FceTextJA("Výpočet") & " " & FceTextJA("jistých sázek") & " " & FceTextJA("pro zápasy") & " ..."
                labProbiha.Text = stTextProbiha
                '...............................................................
                ProgressBar1.Maximum = shByVal_PocZAP
                Dim loPoloNaRad_SEZN_EventID_idAut As Long = 1
                shAktZAP = 0
                Do
                    Application.DoEvents()
                    ' DoEvents just before this check lets a Stop click be processed, so the loop
                    ' can end between matches but never in the middle of one.
                    If boStopGlobal Then Exit Do
                    ' Items are read by position from the pipe-delimited list, and the loop
                    ' continues while the position counter stays above zero.
                    Dim stAktPolo_StEventID_idAut As String = StringBetween12(loPoloNaRad_SEZN_EventID_idAut, stSEZNdvoj_StEventID_idAut, "|", "|", False)
                    If stAktPolo_StEventID_idAut <> "" Then
                        shAktZAP += 1S
                        loPoloNaRad_SEZN_EventID_idAut -= 1
                        ProgressBar1.Value = shAktZAP
                        labProbiha.Text = stTextProbiha & " " & shAktZAP & "/" & ProgressBar1.Maximum
                        Application.DoEvents()
                        '................................................................. EventID a idAut
                        Dim shPozeLoMdruA As Short = InStr(stAktPolo_StEventID_idAut, ",")
                        If shPozeLoMdruA = 0 Then
                            If boVyvojProstr Then Stop
                        Else
                            Dim stEventID As String = Mid(stAktPolo_StEventID_idAut, 1, shPozeLoMdruA - 1)
                            Dim idAutKurzyStrana As String = Mid(stAktPolo_StEventID_idAut, shPozeLoMdruA + 1)
                            ' Every match in the run is recorded under the same batch number, so a
                            ' run's sure bets can be grouped together.
                            SubZalteVikSLOW_ZpracSureBets(stEventID, idAutKurzyStrana, intAktTabelVID_idAut_dav1)
                        End If
                    End If
                    '...............................................................
                Loop While loPoloNaRad_SEZN_EventID_idAut > 0
                '..............................................................
            Case Else
                If boVyvojProstr Then Stop
        End Select
        '..................................... .........  KONEC
        ProgressBar1.Value = 0
        Application.DoEvents()

        'zápis času posledního downloadu
        Dim dtLastDownLoadZAR As String
        ' Calc-only runs leave this branch empty, so the last-download time is never written for
        ' them.
        If boJenVYPOCET_BEZdownloadu Then
        ElseIf Not boRegistUziv And bt1cyklusVypoctu = 0 Then
            Try
                dtLastDownLoadZAR = frmZalteVikDown.FceZAKODUJ_LastDownLoad_DateTime(Now)
                If boJEN_1ZAPAS Then
                    ' Single-match downloads and competition downloads store their time in
                    ' different columns of the row with idAut 1.
                    ta_Ver.UpdateQuerySETstInfoProgram_ZapaWHEREidAutEQ(dtLastDownLoadZAR, 1)
                Else
                    ta_Ver.UpdateQuerySETstInfoDealer_SoutWHEREidAutEQ(dtLastDownLoadZAR, 1)
                End If

            Catch ex As Exception
                ' A failed timestamp update stops only in the development environment; otherwise
                ' it is ignored and the run still finishes.
                If boVyvojProstr Then Stop
            End Try
        End If
        '............................................................
        If boStopGlobal Then
            labProbiha.Text = ""
            'PROTOKOL: STOP !!!
        ElseIf frmDIAL IsNot Nothing Then
            ' When the run was not stopped, the calling dialog is sent to the back so the evidence
            ' form can open in front of it.
            frmDIAL.SendToBack()
            Application.DoEvents()
        End If
        '.............................. zobrazení evidence SUREBETs
        If boZOBR_FrmEVI_SureBets And Not boStopGlobal Then
            frmMDIparent.SubMenuEvidenceJistychSazekClick(True, False)
        End If
        ' Leaves the stop flag cleared and Stop disabled, the same idle state the click handlers
        ' restore.
        boStopGlobal = False
        butStop.Enabled = False
    End Sub
End Class
