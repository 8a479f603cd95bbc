Imports System.Drawing.Printing _
    , System.IO _
    , System.Text.Encoding _
    , ZalteVik.modDataZalteVik _
    , ZalteVik.modDataRutiny _
    , ZalteVik.modJazykyReg _
    , ZalteVik.modLastSaved _
    , ZalteVik.modProgRunSet _
    , ZalteVik.modTabTip _
    , ZalteVik.modBookExchCurr _
    , ZalteVik.modClipDownImpo _
    , ZalteVik.frmMDIeviSazek _
    , ZalteVik.modDataFiles
Imports ICSharpCode.SharpZipLib.Zip _
    , ICSharpCode.SharpZipLib.Core


Partial Public Class frmMDIsureBets
    Inherits System.Windows.Forms.Form


#Region "***** SAVE - *.1X2 *****"


    ''' <summary>
    ''' Builds the form's whole content as semicolon-separated text and writes it to a file. The
    ''' text has a 'SURE' header line, an IN1 line with the match start and ID, an IN2 line with the
    ''' descriptions, and one GB line per bookmaker row. With a non-empty stSaveFile_SPEC it writes
    ''' straight to that path; otherwise the user picks the file in a save dialog. The saved flags
    ''' are set only when a path comes back.
    ''' </summary>
    Private Sub SubUloz_JakoT1X2(ByVal stSaveFile_SPEC As String)
        Dim boCtenaOK As Boolean
        Dim reMeUpDo As Single
        Dim stSaveFile As String
        Dim stSureLastName As String

        stSaveFile = ""

        ' Runs before any field is read, so the text below reflects the form after this call.
        Call SubNulVsazMe_VsazMeVtoOld_0123()

        ' CreateDirectory does nothing if the folder already exists. Calling it here lets the save
        ' dialog open in stAdr_Sure even on first use.
        System.IO.Directory.CreateDirectory(stAdr_Sure)
        ' File name offered in the save dialog. It is not used when an explicit path is passed in.
        stSureLastName = "Sure0000.1X2"
        Dim stOBS_EXP As String

        stOBS_EXP = "'SURE'" & vbCrLf
        ' IN1 fields are day, month, year, hour, minute, the tip setting and the match ID, each
        ' followed by ";". The month is SelectedIndex + 1, so index 2 gives 3, and no selection
        ' (-1) gives 0. The ID loses its "#" prefix, so a label "#57" is written as 57.
        stOBS_EXP = stOBS_EXP & "IN1;" & Me.txtMatchStartDatDD.Text & ";" & CStr(Me.cmbMatchStartDatMes.SelectedIndex + 1) & ";" & Me.txtMatchStartDatYYYY.Text & ";" & Me.txtMatchStartCasHH.Text & ";" & Me.txtMatchStartCasMM.Text & ";" & CStr(inTipVyhratJenVklad_03) & ";" & Replace(Me.lblIDzapasu.Text, "#", "") & ";" & vbCrLf
        ' Semicolons in the description and league become commas, so splitting this line on ";"
        ' keeps its field count. The fourth field is always a single space, which SubImportUdaju
        ' trims to an empty string. This line has no trailing ";", and the last field is read as
        ' the remainder of the line.
        stOBS_EXP = stOBS_EXP & "IN2;" & Me.txtMatchDescr3.Text & ";" _
        & Replace(Me.txtMatchDescr.Text, ";", ",") & "; ;" _
        & Replace(Me.txtLeague50.Text, ";", ",") & vbCrLf
        '--- SOUBĚŽNÍ SÁZKOVÉ KANCELÁŘE ---
        If (shTabTipPocRad >= 1) Then
            ' Each block below writes one bookmaker row. A block runs only when the grid has at
            ' least that many rows, so 3 rows produce GB0, GB1 and GB2, always in that order.
            Dim stSaKa5Tip As String
            With wcTabTip
                ' Second field of the GB line: grid columns 2 and 1, then the five-letter
                ' bookmaker abbreviation looked up from column 0, joined by "~".
                stSaKa5Tip = CStr(.Item(2, 0)) & "~" & CStr(.Item(1, 0)) & "~" & FceSazKanNazZkr5(CShort(.Item(0, 0)))
                boCtenaOK = FceSingleTryParseOK(.Item(5, 0), reMeUpDo)
                ' Odds, own stake and the exchange stake and winnings come from the text boxes.
                ' The stake currency comes from grid column 3 and the exchange currency from
                ' column 15. The checkbox is written as Y or N.
                Call SubExpRadFrmSureBets(stOBS_EXP, "GB0", stSaKa5Tip, Me.txtHodKur0.Text, Me.txtVsazMe0.Text, CStr(.Item(3, 0)), CStr(IIf(Me.chkMeUpDo0.Checked = True, "Y", "N")), CStr(.Item(15, 0)), Me.txtVsazVto0.Text, Me.txtVyhT_Vto0.Text, Me.txtVyhO_Vto0.Text)
            End With
        End If
        If (shTabTipPocRad >= 2) Then
            Dim stSaKa5Tip As String
            With wcTabTip
                stSaKa5Tip = CStr(.Item(2, 1)) & "~" & CStr(.Item(1, 1)) & "~" & FceSazKanNazZkr5(CShort(.Item(0, 1)))
                boCtenaOK = FceSingleTryParseOK(.Item(5, 1), reMeUpDo)
                Call SubExpRadFrmSureBets(stOBS_EXP, "GB1", stSaKa5Tip, Me.txtHodKur1.Text, Me.txtVsazMe1.Text, CStr(.Item(3, 1)), CStr(IIf(Me.chkMeUpDo1.Checked = True, "Y", "N")), CStr(.Item(15, 1)), Me.txtVsazVto1.Text, Me.txtVyhT_Vto1.Text, Me.txtVyhO_Vto1.Text)
            End With
        End If
        If (shTabTipPocRad >= 3) Then
            Dim stSaKa5Tip As String
            With wcTabTip
                stSaKa5Tip = CStr(.Item(2, 2)) & "~" & CStr(.Item(1, 2)) & "~" & FceSazKanNazZkr5(CShort(.Item(0, 2)))
                boCtenaOK = FceSingleTryParseOK(.Item(5, 2), reMeUpDo)
                Call SubExpRadFrmSureBets(stOBS_EXP, "GB2", stSaKa5Tip, Me.txtHodKur2.Text, Me.txtVsazMe2.Text, CStr(.Item(3, 2)), CStr(IIf(Me.chkMeUpDo2.Checked = True, "Y", "N")), CStr(.Item(15, 2)), Me.txtVsazVto2.Text, Me.txtVyhT_Vto2.Text, Me.txtVyhO_Vto2.Text)
            End With
        End If
        If (shTabTipPocRad >= 4) Then
            Dim stSaKa5Tip As String
            With wcTabTip
                stSaKa5Tip = CStr(.Item(2, 3)) & "~" & CStr(.Item(1, 3)) & "~" & FceSazKanNazZkr5(CShort(.Item(0, 3)))
                boCtenaOK = FceSingleTryParseOK(.Item(5, 3), reMeUpDo)
                Call SubExpRadFrmSureBets(stOBS_EXP, "GB3", stSaKa5Tip, Me.txtHodKur3.Text, Me.txtVsazMe3.Text, CStr(.Item(3, 3)), CStr(IIf(Me.chkMeUpDo3.Checked = True, "Y", "N")), CStr(.Item(15, 3)), Me.txtVsazVto3.Text, Me.txtVyhT_Vto3.Text, Me.txtVyhO_Vto3.Text)
            End With
        End If

        ' With an explicit path there is no dialog. A failed write shows an error and clears the
        ' path, so the check below leaves the routine.
        If (stSaveFile_SPEC <> "") Then
            stSaveFile = stSaveFile_SPEC
            If (FceStrToFile(stSaveFile, stOBS_EXP) = False) Then
                Call MsgBox(FceTextJA("NEúspěšný zápis") & " " & FceTextJA("do textového souboru") & " !!!" & vbCrLf & stSaveFile, MsgBoxStyle.Critical, stTitleSureBets)
                stSaveFile = ""
            End If
        Else
            '=== OK ===
            stSaveFile = FceStrToFileSaveDial(stOBS_EXP, stAdr_Sure, stSureLastName, FceTextJA("ZÁPIS OBSAHU FORMULÁŘE") & " " & FceTextJA("do textového souboru"), False, enFileTyp.enFile1X2)
        End If

        ' An empty path ends the routine before the saved flags are touched, so the form stays
        ' marked as changed and the stored input path keeps its old value.
        If (stSaveFile = "") Then Exit Sub

        ' Marks the combination as saved to file and clears the change flag before the buttons are
        ' refreshed, so SubAktuZobrTlac sees the new state.
        boUlozenaKombT1X2 = True
        boZmenaFrm = False
        Call SubAktuZobrTlac()
        Call MsgBox(FceTextJA("Úspěšný zápis") & " " & FceTextJA("do textového souboru") & stSaveFile & " !!!", MsgBoxStyle.Information, stTitleSureBets)
        '================================
        stVstupniSouborSUREsav = stSaveFile
        ' The saved path becomes the current input file, so later reads and saves refer to it.
        txtVstup.Text = stVstupniSouborSUREsav
    End Sub

    ''' <summary>
    ''' Appends one GB line to stOBS_EXP, which is passed ByRef and grows with each call. Field
    ''' order is: row ID, bookmaker/tip, odds, stake, stake currency, fixed flag, exchange currency,
    ''' exchange stake, and the two exchange winnings values. Each field is followed by ";" and the
    ''' line ends with CRLF. Values are appended exactly as passed.
    ''' </summary>
    Private Sub SubExpRadFrmSureBets(ByRef stOBS_EXP As String, ByVal stIDENT_RAD As String, ByVal cmbSAKA_TypKur As String, ByVal txtHod_Kur As String, ByVal txtVsaz_Me As String, ByVal stCastka_KodME As String, ByVal stVsaz_FIXED As String, ByVal stVTO_KodME As String, ByVal txtVsaz_VTO As String, ByVal txtVyhT_VTO As String, ByVal txtVyhO_VTO As String)
        stOBS_EXP = stOBS_EXP & stIDENT_RAD & ";" & cmbSAKA_TypKur & ";" & txtHod_Kur & ";" & txtVsaz_Me & ";" & stCastka_KodME & ";" & stVsaz_FIXED & ";" & stVTO_KodME & ";" & txtVsaz_VTO & ";" & txtVyhT_VTO & ";" & txtVyhO_VTO & ";" & vbCrLf
    End Sub

#End Region


#Region "***** READ - *.1X2 *****"

    ''' <summary>
    ''' If the form has unsaved changes, the user is asked first, and No cancels the load. After a
    ''' successful read the form switches to the T1X2 mode and counts as saved and unchanged,
    ''' because it now matches the file.
    ''' </summary>
    Private Sub butNactiT1X2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNactiT1X2.Click
        If (boZmenaFrm = True) Then
            If (MsgBox(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", MsgBoxStyle.YesNo, stTitleSureBets) = MsgBoxResult.No) Then Exit Sub
        End If
        If (FceNacti_Click("", "", True) = True) Then
            enSUBErezimAkt = enSUBErezim.enSUBErezT1X2
            boUlozenaKombT1X2 = True
            boZmenaFrm = False
            Call SubAktuZobrTlac()
        End If
    End Sub

    ''' <summary>
    ''' Loads a 'SURE' text into the header and the bet rows: stOBSAH itself, else the file stFILE,
    ''' else with boDIALOG the file picked in the open dialog. Both header layouts are read: the one
    ''' SubUloz_JakoT1X2 saves (IN1 with the tip setting before the match ID, IN2 third field blank)
    ''' and the one of FceGenerujHlavickuVstupSouboruSURE (IN1 with the match ID, IN2 with the tip
    ''' setting). Line GBn fills row n of arImpTexty in the order of its fields, which
    ''' SubFillGrBoFrmSureBets turns into a row of the tip table. Returns True once a text is loaded.
    ''' </summary>
    Private Function FceNacti_Click(ByVal stFILE As String, ByVal stOBSAH As String, ByVal boDIALOG As Boolean) As Boolean
        Dim stTAG As String, inIND As Integer
        Dim stDD As String = "", stMES As String = "", stYYYY As String = "", stHH As String = "", stMM As String = "", stIN1a As String = "", stIN1b As String = ""
        Dim stDESCR3 As String = "", stDESCR As String = "", stTIP As String = "", stLEAGUE As String = ""

        If boDIALOG Then
            If Not FceFileToStrOpenDial(stOBSAH, stAdr_Sure, stFILE, FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru"), enFileTyp.enFile1X2) Then Return False
        ElseIf stFILE <> "" AndAlso Not FceFileToStr(stFILE, stOBSAH) Then
            MsgBox(FceTextJA("NAČTENÍ OBSAHU FORMULÁŘE") & " " & FceTextJA("z textového souboru") & " " & FceTextJA("BYLO NEÚSPĚŠNÉ !!!") & vbNewLine & stFILE, vbCritical + vbOKOnly, stTitleSureBets)
            Return False
        End If
        If FceTestSoub1X2(stOBSAH) <> en1X2soub.en1X2sureOK Then
            MsgBox(FceTextJA("NEJDE O VSTUPNÍ SOUBOR") & " " & FceTextJA("pro") & " " & stTitleSureBets.ToUpper & " !!!" & vbNewLine & stFILE, vbCritical + vbOKOnly, stTitleSureBets)
            Return False
        End If

        boFormNaplnen = False
        ReDim arImpTexty(3, 8)
        For Each stRAD As String In Split(Replace(stOBSAH, vbCr, ""), vbLf)
            stTAG = UCase(Mid(stRAD, 1, 3))
            If stTAG = "IN1" Then
                SubImportUdaju(Mid(stRAD, 5), 7, stDD, stMES, stYYYY, stHH, stMM, stIN1a, stIN1b)
            ElseIf stTAG = "IN2" Then
                SubImportUdaju(Mid(stRAD, 5), 4, stDESCR3, stDESCR, stTIP, stLEAGUE)
            ElseIf stTAG Like "GB[0-3]" Then
                inIND = CInt(Mid(stTAG, 3))
                SubImportUdaju(Mid(stRAD, 5), 9, arImpTexty(inIND, 0), arImpTexty(inIND, 1), arImpTexty(inIND, 2), arImpTexty(inIND, 3), arImpTexty(inIND, 4),
                               arImpTexty(inIND, 5), arImpTexty(inIND, 6), arImpTexty(inIND, 7), arImpTexty(inIND, 8))
            End If
        Next
        If stTIP = "" Then stTIP = stIN1a : stIN1a = stIN1b
        Call SubFillHlavFrmSureBets(stDD, stMES, stYYYY, stHH, stMM, stLEAGUE, stDESCR, stDESCR3, stIN1a, stTIP)
        FceIntegerTryParseOK(stTIP, inTipVyhratJenVklad_03, -1)

        Call SubTabTipZRUS()
        Call SubTabTipINIT("")
        shTabTipPocRad = 0
        For inIND = 0 To 3
            Call SubFillGrBoFrmSureBets(Choose(inIND + 1, grbSazka0, grbSazka1, grbSazka2, grbSazka3), inIND)
            ' The slot's parameters as its combo would set them: odds type and base type (0 for an
            ' unused slot), and for a used one bookmaker, BAC/LAY text and short name; the fixed
            ' flag goes to the slot's check box.
            Choose(inIND + 1, chkMeUpDo0, chkMeUpDo1, chkMeUpDo2, chkMeUpDo3).Checked = (UCase(arImpTexty(inIND, 4)) = "Y")
            wcTabCmbSaKaPar(1, inIND) = CInt(FceTextToTypKur(wcTabTip(1, inIND))) : wcTabCmbSaKaPar(5, inIND) = Val(wcTabTip(9, inIND))
            If inIND < shTabTipPocRad Then
                wcTabCmbSaKaPar(0, inIND) = wcTabTip(0, inIND) : wcTabCmbSaKaPar(2, inIND) = wcTabTip(2, inIND)
                wcTabCmbSaKaPar(4, inIND) = FceSazKanNazZkr5(CShort(wcTabTip(0, inIND)))
            End If
        Next
        Call SubRefreshFrmSureBets(-1, wcTabCmbSaKaPar)
        boFormNaplnen = True

        If boDIALOG Then
            stVstupniSouborSUREsav = stFILE
            txtVstup.Text = stFILE
            SubKorigVsazKOEF(1, 0, 0)
            SubKorigujVsazMeToEur(True)
            SubZobAktSta()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Splits stRADEK on ";" into inPOC trimmed fields and writes them in order to the ByRef
    ''' outputs. Only the first nine positions (0–8) are assigned; further passes consume text and
    ''' discard it. Example: "A; b ;c" with inPOC = 4 gives "A", "b", "c", "", because the last
    ''' field takes the remainder and later passes find nothing left.
    ''' </summary>
    Private Sub SubImportUdaju(ByVal stRADEK As String, ByVal inPOC As Integer, ByRef stUDAJ0 As String, Optional ByRef stUDAJ1 As String = "", Optional ByRef stUDAJ2 As String = "", Optional ByRef stUDAJ3 As String = "", Optional ByRef stUDAJ4 As String = "", Optional ByRef stUDAJ5 As String = "", Optional ByRef stUDAJ6 As String = "", Optional ByRef stUDAJ7 As String = "", Optional ByRef stUDAJ8 As String = "")
        Dim I As Integer
        Dim II As Integer
        Dim stAktuRad As String

        ' Each pass cuts one field from the front of the local copy of stRADEK. InStr is 1-based,
        ' so Mid(…, 1, II - 1) is the text before the separator and Mid(…, II + 1) is everything
        ' after it.
        For I = 0 To (inPOC - 1)
            II = InStr(stRADEK, ";")
            ' With no separator left, the whole remainder is the field. Clearing stRADEK makes
            ' every later pass return an empty string.
            If (II = 0) Then
                stAktuRad = Trim(stRADEK)
                stRADEK = ""
            Else
                stAktuRad = Trim(Mid(stRADEK, 1, II - 1))
                stRADEK = Mid(stRADEK, II + 1)
            End If
            ' ***************************
            Select Case I
                Case Is = 0
                    stUDAJ0 = stAktuRad
                Case Is = 1
                    stUDAJ1 = stAktuRad
                Case Is = 2
                    stUDAJ2 = stAktuRad
                Case Is = 3
                    stUDAJ3 = stAktuRad
                Case Is = 4
                    stUDAJ4 = stAktuRad
                Case Is = 5
                    stUDAJ5 = stAktuRad
                Case Is = 6
                    stUDAJ6 = stAktuRad
                Case Is = 7
                    stUDAJ7 = stAktuRad
                Case Is = 8
                    stUDAJ8 = stAktuRad
            End Select
            ' ***************************
        Next I
    End Sub

#End Region

#Region "***** EVI SÁZEK - BET COMBIN *****"
    ''' <summary>
    ''' Copies the form state into frmMDIeviSazek's _ES fields, then has that form store the
    ''' combination. It passes the current record key and gets back a key and a name. The returned
    ''' key replaces loIdAutExist_EVIS, so the next save passes it back as the existing record. The
    ''' returned name is shown in txtMatchDescr3. Date boxes that form no date are reported and
    ''' nothing is stored.
    ''' </summary>
    Private Sub butUlozEVIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUlozEVIS.Click
        Dim loIdAut_Key As Long
        Dim stSaveAs As String = ""

        Try
            Call SubUlozObsahSureBets_ToPromenneEVIS()
        Catch ex As InvalidCastException
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            Exit Sub
        End Try

        Call frmMDIeviSazek.SubAktuBETcombin(False, loIdAutExist_EVIS, loIdAut_Key, stSaveAs)
        loIdAutExist_EVIS = loIdAut_Key
        txtMatchDescr3.Text = stSaveAs
        boUlozenaKombEVIS = True
        boZmenaFrm = False
        Call SubAktuZobrTlac()
        Call frmMDIeviSazek.SubRefreshDataGrid()

    End Sub

    ''' <summary>
    ''' Same steps as butUlozEVIS_Click, except that SubAktuBETcombin receives True instead of False
    ''' as its first argument.
    ''' </summary>
    Private Sub butUlozJakoEVIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUlozJakoEVIS.Click
        Dim loIdAut_Key As Long
        Dim stSaveAs As String = ""

        Try
            Call SubUlozObsahSureBets_ToPromenneEVIS()
        Catch ex As InvalidCastException
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTitleSureBets)
            Exit Sub
        End Try

        Call frmMDIeviSazek.SubAktuBETcombin(True, loIdAutExist_EVIS, loIdAut_Key, stSaveAs)
        loIdAutExist_EVIS = loIdAut_Key
        txtMatchDescr3.Text = stSaveAs
        boUlozenaKombEVIS = True
        boZmenaFrm = False
        Call SubAktuZobrTlac()
        Call frmMDIeviSazek.SubRefreshDataGrid()
    End Sub

    ''' <summary>
    ''' Fills frmMDIeviSazek's fields for up to four bookmaker rows, A to D, from the rows of
    ''' wcTabCmbSaKaPar and wcTabTip with the same index. Rows A and B are always read. C and D are
    ''' read only when the grid has enough rows and are otherwise set to "????", zero or empty
    ''' string. Every field is assigned on each call, so values from an earlier combination never
    ''' remain.
    ''' </summary>
    Private Sub SubUlozObsahSureBets_ToPromenneEVIS()
        Dim stMatchStartDatCasCELY As String
        ' A. CELKOVÁ INFO O ZÁPASU (HOME vs. AWAY)
        stMatchStartDatCasCELY = Format(Me.cmbMatchStartDatMes.SelectedIndex + 1, "00")
        ' Gives text like "yyyy-MM-dd HH:mm", which CDate reads in any culture. The month is padded
        ' to two digits, so SelectedIndex 2 becomes "03".
        stMatchStartDatCasCELY = Me.txtMatchStartDatYYYY.Text & "-" & stMatchStartDatCasCELY & "-" & Me.txtMatchStartDatDD.Text _
                        & " " & Me.txtMatchStartCasHH.Text & ":" & Me.txtMatchStartCasMM.Text
        ' CDate throws InvalidCastException if the assembled text is not a valid date; the save
        ' buttons catch it and store nothing.
        frmMDIeviSazek.daMatchStart_ES = CDate(stMatchStartDatCasCELY)
        frmMDIeviSazek.stLeague50_ES = Me.txtLeague50.Text
        frmMDIeviSazek.stMatchDescr_ES = Me.txtMatchDescr.Text
        frmMDIeviSazek.stMatchDescr3_ES = Me.txtMatchDescr3.Text
        ' The parse helpers write directly into the _ES fields, and their success results are not
        ' checked.
        Call FceSingleTryParseOK(Me.txtCelkVsazEurCom.Text, frmMDIeviSazek.reVkladCelk_ES)
        Call FceSingleTryParseOK(Me.txtCelkKoefZlodCom.Text, frmMDIeviSazek.reKoefSum_ES)
        ' The "#" shown in the label is removed before parsing, as in the file export.
        Call FceIntegerTryParseOK(Replace(Me.lblIDzapasu.Text, "#", ""), frmMDIeviSazek.loIdAutListMatch_ES)

        ' Grid columns used here: 0 is the bookmaker index (turned into its abbreviation), 5 and 1
        ' are numeric types, and 2 is taken as text.
        With wcTabCmbSaKaPar
            frmMDIeviSazek.stSaKa5A_ES = FceSazKanNazZkr5(CShort(.Item(0, 0)))            'cmbSAKA_Tip
            frmMDIeviSazek.inTypKurNumZaklA_ES = CShort(.Item(5, 0))
            frmMDIeviSazek.stBacLay3AktA_ES = .Item(2, 0)
            frmMDIeviSazek.inTypKurNumAktA_ES = CShort(.Item(1, 0))
        End With
        With wcTabTip
            ' Odds are taken from grid column 11 here, while the file export takes them from the
            ' odds text box. Stake is column 5, currency 3, exchange stake 12, exchange winnings
            ' 13 and 14, and exchange currency 15.
            frmMDIeviSazek.reOddTickA_ES = CSng(.Item(11, 0))  'HOD_KUR
            frmMDIeviSazek.dbAmountCurTickA_ES = CDbl(.Item(5, 0))  'VSAZ_ME
            ' The checkbox is stored as a byte, 1 for checked and 0 otherwise.
            frmMDIeviSazek.byCheckUpDoA_ES = CByte(IIf(Me.chkMeUpDo0.Checked = True, 1, 0))
            frmMDIeviSazek.stCodeCurTickA_ES = .Item(3, 0)    'CAST_KMe
            frmMDIeviSazek.dbVsazVTOA_ES = CDbl(.Item(12, 0))  'VSAZ_VTO
            frmMDIeviSazek.stVyhT_VTOA_ES = .Item(13, 0)
            frmMDIeviSazek.stVyhO_VTOA_ES = .Item(14, 0)
            frmMDIeviSazek.stCodeCurVTOA_ES = .Item(15, 0)        'CAST_VTOKMe 
        End With

        With wcTabCmbSaKaPar
            frmMDIeviSazek.stSaKa5B_ES = FceSazKanNazZkr5(CShort(.Item(0, 1)))
            frmMDIeviSazek.inTypKurNumZaklB_ES = CShort(.Item(5, 1))
            frmMDIeviSazek.stBacLay3AktB_ES = .Item(2, 1)
            frmMDIeviSazek.inTypKurNumAktB_ES = CShort(.Item(1, 1))
        End With
        With wcTabTip
            frmMDIeviSazek.reOddTickB_ES = CSng(.Item(11, 1))  'HOD_KUR
            frmMDIeviSazek.dbAmountCurTickB_ES = CDbl(.Item(5, 1))  'VSAZ_ME
            frmMDIeviSazek.byCheckUpDoB_ES = CByte(IIf(Me.chkMeUpDo1.Checked = True, 1, 0))
            frmMDIeviSazek.stCodeCurTickB_ES = .Item(3, 1)    'CAST_KMe
            frmMDIeviSazek.dbVsazVTOB_ES = CDbl(.Item(12, 1))  'VSAZ_VTO
            frmMDIeviSazek.stVyhT_VTOB_ES = .Item(13, 1)
            frmMDIeviSazek.stVyhO_VTOB_ES = .Item(14, 1)
            frmMDIeviSazek.stCodeCurVTOB_ES = .Item(15, 1)        'CAST_VTOKMe 
        End With

        ' Fewer than three rows: row C is filled with fixed empty values instead of grid data.
        If (shTabTipPocRad < 3) Then
            frmMDIeviSazek.stSaKa5C_ES = "????"
            frmMDIeviSazek.inTypKurNumZaklC_ES = 0
            frmMDIeviSazek.stBacLay3AktC_ES = ""
            frmMDIeviSazek.inTypKurNumAktC_ES = 0
            frmMDIeviSazek.reOddTickC_ES = 0
            frmMDIeviSazek.dbAmountCurTickC_ES = 0
            frmMDIeviSazek.byCheckUpDoC_ES = 0
            frmMDIeviSazek.stCodeCurTickC_ES = ""
            frmMDIeviSazek.dbVsazVTOC_ES = 0
            frmMDIeviSazek.stVyhT_VTOC_ES = ""
            frmMDIeviSazek.stVyhO_VTOC_ES = ""
            frmMDIeviSazek.stCodeCurVTOC_ES = ""
        Else
            With wcTabCmbSaKaPar
                frmMDIeviSazek.stSaKa5C_ES = FceSazKanNazZkr5(CShort(.Item(0, 2)))
                frmMDIeviSazek.inTypKurNumZaklC_ES = CShort(.Item(5, 2))
                frmMDIeviSazek.stBacLay3AktC_ES = .Item(2, 2)
                frmMDIeviSazek.inTypKurNumAktC_ES = CShort(.Item(1, 2))
            End With
            With wcTabTip
                frmMDIeviSazek.reOddTickC_ES = CSng(.Item(11, 2))  'HOD_KUR
                frmMDIeviSazek.dbAmountCurTickC_ES = CDbl(.Item(5, 2))  'VSAZ_ME
                frmMDIeviSazek.byCheckUpDoC_ES = CByte(IIf(Me.chkMeUpDo2.Checked = True, 1, 0))
                frmMDIeviSazek.stCodeCurTickC_ES = .Item(3, 2)    'CAST_KMe
                frmMDIeviSazek.dbVsazVTOC_ES = CDbl(.Item(12, 2))  'VSAZ_VTO
                frmMDIeviSazek.stVyhT_VTOC_ES = .Item(13, 2)
                frmMDIeviSazek.stVyhO_VTOC_ES = .Item(14, 2)
                frmMDIeviSazek.stCodeCurVTOC_ES = .Item(15, 2)        'CAST_VTOKMe 
            End With
        End If

        ' Row D is handled the same way, with a threshold of four rows.
        If (shTabTipPocRad < 4) Then
            frmMDIeviSazek.stSaKa5D_ES = "????"
            frmMDIeviSazek.inTypKurNumZaklD_ES = 0
            frmMDIeviSazek.stBacLay3AktD_ES = ""
            frmMDIeviSazek.inTypKurNumAktD_ES = 0
            frmMDIeviSazek.reOddTickD_ES = 0
            frmMDIeviSazek.dbAmountCurTickD_ES = 0
            frmMDIeviSazek.byCheckUpDoD_ES = 0
            frmMDIeviSazek.stCodeCurTickD_ES = ""
            frmMDIeviSazek.dbVsazVTOD_ES = 0
            frmMDIeviSazek.stVyhT_VTOD_ES = ""
            frmMDIeviSazek.stVyhO_VTOD_ES = ""
            frmMDIeviSazek.stCodeCurVTOD_ES = ""
        Else
            With wcTabCmbSaKaPar
                frmMDIeviSazek.stSaKa5D_ES = FceSazKanNazZkr5(CShort(.Item(0, 3)))
                frmMDIeviSazek.inTypKurNumZaklD_ES = CShort(.Item(5, 3))
                frmMDIeviSazek.stBacLay3AktD_ES = .Item(2, 3)
                frmMDIeviSazek.inTypKurNumAktD_ES = CShort(.Item(1, 3))
            End With
            With wcTabTip
                frmMDIeviSazek.reOddTickD_ES = CSng(.Item(11, 3))  'HOD_KUR
                frmMDIeviSazek.dbAmountCurTickD_ES = CDbl(.Item(5, 3))  'VSAZ_ME
                frmMDIeviSazek.byCheckUpDoD_ES = CByte(IIf(Me.chkMeUpDo3.Checked = True, 1, 0))
                frmMDIeviSazek.stCodeCurTickD_ES = .Item(3, 3)    'CAST_KMe
                frmMDIeviSazek.dbVsazVTOD_ES = CDbl(.Item(12, 3))  'VSAZ_VTO
                frmMDIeviSazek.stVyhT_VTOD_ES = .Item(13, 3)
                frmMDIeviSazek.stVyhO_VTOD_ES = .Item(14, 3)
                frmMDIeviSazek.stCodeCurVTOD_ES = .Item(15, 3)        'CAST_VTOKMe 
            End With
        End If
        ' The tip setting is copied along with the row data so that it is stored with the
        ' combination.
        frmMDIeviSazek.inTipVyhratJenVklad_03_ES = inTipVyhratJenVklad_03
    End Sub
#End Region


#Region "***** OBECNĚ - sub *****"

    ''' <summary>
    ''' Resets the header to defaults: day and month 01, year 2001, time 00:00, empty league and
    ''' second description, "Home vs. Away" as the match text, match ID 0 (shown as "#0") and tip
    ''' setting "-1".
    ''' </summary>
    Private Sub SubNullHlavGrBoFrmSureBets()
        Call SubFillHlavFrmSureBets("01", "01", "2001", "00", "00", "", "Home vs. Away", "", "0", "-1")
    End Sub

    ''' <summary>
    ''' Writes the header fields to the form controls. The month is passed as a number string and
    ''' shown as the combo's item text.
    ''' </summary>
    Private Sub SubFillHlavFrmSureBets(ByVal stTXT_MatchStartDatDD As String _
                    , ByVal stCMB_MatchStartDatMes As String _
                    , ByVal stTXT_MatchStartDatYYYY As String _
                    , ByVal stTXT_MatchStartCasHH As String _
                    , ByVal stTXT_MatchStartCasMM As String _
                    , ByVal stTXT_League50 As String _
                    , ByVal stTXT_MatchDescr As String _
                    , ByVal stTXT_MatchDescr3 As String _
                    , ByVal stID_Zapasu As String _
                    , ByVal stTipVyhratJEN_VKLAD_03 As String)
        Dim inCISLO As Integer
        Dim stTEXT As String

        With Me.cmbMatchStartDatMes   '(MĚSÍC)
            ' If the month text is not a valid integer, this whole block is skipped and the combo
            ' keeps its current text.
            If (FceIntegerTryParseOK(stCMB_MatchStartDatMes, inCISLO)) Then
                ' Starts as the number itself. If Items has fewer entries than the month number,
                ' the exception is swallowed and the combo shows, for example, "3".
                stTEXT = CStr(inCISLO)  '(v případě chyby při převodu se ponechá stávající text)
                Try
                    ' Months 1–12 pick the item with index month - 1, so 3 shows the third item.
                    ' 0, negative numbers and values above 12 give an empty text.
                    If (inCISLO > 0 And inCISLO < 13) Then
                        stTEXT = CStr(.Items(inCISLO - 1))
                    Else
                        stTEXT = ""
                    End If
                Catch ex2 As Exception
                End Try
                .Text = stTEXT
            End If
        End With

        txtMatchStartDatDD.Text = stTXT_MatchStartDatDD
        txtMatchStartDatYYYY.Text = stTXT_MatchStartDatYYYY
        txtMatchStartCasHH.Text = stTXT_MatchStartCasHH
        txtMatchStartCasMM.Text = stTXT_MatchStartCasMM
        txtLeague50.Text = stTXT_League50
        txtMatchDescr.Text = stTXT_MatchDescr
        txtMatchDescr3.Text = stTXT_MatchDescr3
        ' The ID is shown with a "#" prefix, which the save routines strip again.
        lblIDzapasu.Text = "#" & stID_Zapasu
        txtTipVyhratJEN_VKLAD_03.Text = stTipVyhratJEN_VKLAD_03
    End Sub

#End Region

End Class
