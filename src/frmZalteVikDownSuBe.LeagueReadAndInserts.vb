Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form

    'TURBO, SportsPunter
    Function FceZalteVikTURBO_SportsPunter_CtiSoutez(ByVal boPRVNI_Rad As Boolean, ByVal boPOSLEDNI_Rad As Boolean,
                                                     ByVal enKurzyDow_SlowTURBO As frmZalteVikDown.enKurzyDowSlowTurboTyp,
                                                     ByRef wcTAB_IndeDown As wc_PoleSR,
                                                     ByVal loRadAkt_wcTAB_IndeDown As Long,
                                                     Optional ByVal daDatCasGMT_OD As Date = #1/1/0001#, Optional ByVal daDatCasGMT_DO As Date = #12/31/9999 11:59:59 PM#,
                                                     Optional ByVal boSKUP_KurKON As Boolean = True, Optional ByVal boSKUP_KurSCO As Boolean = True, Optional ByVal boSKUP_KurGOL As Boolean = True,
                                                     Optional ByVal boJenAKT_SaKa As Boolean = False,
                                                     Optional ByRef lab_PROBIHA As System.Windows.Forms.Label = Nothing,
                                                     Optional ByVal stSpo3STA3_Sou5WOM3hledSOUT As String = "", Optional ByVal st_EventId_OR_ZkrDomHosGMT_hledZAP As String = "",
                                                     Optional ByRef loNALEZ_RadSeZaZAPAS As Long = -1) As Boolean


        Dim stLeagURL As String
        Dim stSpoCode As String, stLeagCode As String, stLeagPara As String
        Dim stClipFile As String = ""
        Dim shTabKurDowClick As Byte
        Dim boOK As Boolean = False
        Dim byErrTYP As Byte

        Dim loEventID_DownSoutez As Long
        Dim loEventID_PREVIOUS As Long
        Dim loRadSouTab As Long

        ' Picks the odds source. The TURBO case downloads a text feed for the selected league row,
        ' and the SportsPunter case reads one of two local XML files. Any other value leaves boOK
        ' False, so the match search is skipped and the function returns False with
        ' loNALEZ_RadSeZaZAPAS set to -1.
        Select Case enKurzyDow_SlowTURBO
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO
                ' The label is optional. When one is given, its text changes and DoEvents lets the
                ' form repaint while the slow download runs on the same thread.
                If Not lab_PROBIHA Is Nothing Then
                    lab_PROBIHA.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " *.TXT ..."
                    Application.DoEvents()
                End If

                ' The TURBO feed is built from columns of the selected row, so a negative row
                ' index ends the function at once with False. Because this exit comes before the
                ' reset to -1 further down, loNALEZ_RadSeZaZAPAS keeps whatever value the caller
                ' passed in.
                If loRadAkt_wcTAB_IndeDown < 0 Then
                    If boVyvojProstr Then
                        Debugger.Break()
                    End If
                    boOK = False
                    Exit Function
                End If

                ' From the selected row: column 0 gives the sport code with spaces removed, and
                ' column 4 gives the league code. Path.Combine joins the league code to the base
                ' URL with a backslash, so the backslashes are then turned into forward slashes.
                stSpoCode = Replace(wcTAB_IndeDown.s(0, loRadAkt_wcTAB_IndeDown), " ", "")
                stLeagCode = wcTAB_IndeDown.s(4, loRadAkt_wcTAB_IndeDown)
                'odcitani bude vzdy na PRVNI stanku
                stLeagURL = Replace(System.IO.Path.Combine("http://www.sportodds.example/LM", stLeagCode), "\", "/") 'IO.Path.Combine: "D:\A\B\C" & "D\B\C" ==> "D:\A\B\C\D\B\C"
                stLeagPara = wcTAB_IndeDown.s(3, loRadAkt_wcTAB_IndeDown)


                ' The download returns an error code, and only 0 counts as success. It receives
                ' the full match list for all dates, the GMT window daDatCasGMT_OD to
                ' daDatCasGMT_DO, and the three market-group flags. Two event-ID variables that the
                ' call can fill follow, and last the bookmaker choice: all unless boJenAKT_SaKa.
                boOK = (frmZalteVikDown.FceDownKurzSout_ZalteVikOKbyErr(stSpoCode, stLeagURL, stLeagPara, -1, "", FceSeznListMatch(Date.MinValue, Date.MaxValue),
                               Nothing, Nothing, False,
                               daDatCasGMT_OD, daDatCasGMT_DO,
                               stClipFile, boSKUP_KurKON, boSKUP_KurSCO, boSKUP_KurGOL, False, loEventID_DownSoutez, loEventID_PREVIOUS, Not boJenAKT_SaKa) = 0)
            Case frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter 'SLOW
                If Not lab_PROBIHA Is Nothing Then
                    lab_PROBIHA.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " *.XML ..."
                    Application.DoEvents()
                End If

                ' Column 5 holds a comma-separated list of codes, with spaces removed here. With
                ' no row the list is empty, so both flags below come out False.
                If loRadAkt_wcTAB_IndeDown >= 0 Then
                    stLeagPara = Replace(wcTAB_IndeDown.s(5, loRadAkt_wcTAB_IndeDown), " ", "")
                Else
                    If boVyvojProstr Then
                        Debugger.Break()
                    End If
                    stLeagPara = ""
                End If

                ' Wrapping the list in commas makes InStr match whole entries only. For the list
                ' "1,88" the test string ",1,88," contains both ",1," and ",88,", but a list "11"
                ' gives ",11," and does not contain ",1,".
                Dim boCzLeag As Boolean = InStr("," & Trim(stLeagPara) & ",", ",1,") > 0
                Dim boSkLeag As Boolean = InStr("," & Trim(stLeagPara) & ",", ",88,") > 0

                ' Only the first and the last row of a run read a file. A middle row returns True
                ' straight away through L_End, which skips the search and leaves
                ' loNALEZ_RadSeZaZAPAS unchanged. When both flags or neither flag is set, the
                ' first row reads the Bra file and the last row reads the Eng file.
                If boPRVNI_Rad Then
                    If boCzLeag And Not boSkLeag Then
                        stClipFile = "D:\ZalteVik\ZalteVik\_a\__FooEng1L121023.XML" 'cesky
                    Else
                        stClipFile = "D:\ZalteVik\ZalteVik\_a\__FooBra1L121023.xml" 'prvni predloha = SkLeag
                    End If
                ElseIf boPOSLEDNI_Rad Then
                    If boSkLeag And Not boCzLeag Then
                        stClipFile = "D:\ZalteVik\ZalteVik\_a\__FooBra1L121023.xml" 'prvni predloha = SkLeag
                    Else
                        stClipFile = "D:\ZalteVik\ZalteVik\_a\__FooEng1L121023.XML" 'cesky
                    End If
                Else
                    boOK = True
                    GoTo L_End
                End If
                If Not lab_PROBIHA Is Nothing Then
                    lab_PROBIHA.Text = FceTextJA("Zpracování") & " " & FceTextJA("kurzů") & " *.XML ..."
                    Application.DoEvents()
                End If
                ' boOK is still False at this point on every path into here, so the XML reader
                ' always runs on the chosen file. A result byte of 0 means success.
                If Not boOK Then
                    byErrTYP = FunctionXmlReaderZpracINFObyOK_SpoPun(stClipFile, daDatCasGMT_OD, daDatCasGMT_DO, boSKUP_KurKON, boSKUP_KurSCO, boSKUP_KurGOL, shTabKurDowClick, boJenAKT_SaKa)
                    boOK = (byErrTYP = 0)
                End If
            Case Else
                If boVyvojProstr Then
                    Debugger.Break()
                End If
        End Select

        ' The result is reset only after the source has been handled. Every path that reaches the
        ' search and finds nothing therefore returns -1, and the search runs only after a
        ' successful load.
        loNALEZ_RadSeZaZAPAS = -1
        If boOK Then
            If Not lab_PROBIHA Is Nothing Then
                lab_PROBIHA.Text = FceTextJA("Zpracování") & " " & FceTextJA("kurzů") & " *.TXT ..."
                Application.DoEvents()
            End If

            With wcTabSeZa
                loRadSouTab = .CountSR
                ' A key that starts with "|H" in any letter case and contains "|GMT" is a
                ' team-and-time key of the form "|H<home>|A<away>|GMT<time>|", and it goes to the
                ' scored search. Any other non-empty key is treated as an event ID.
                If UCase(Mid(st_EventId_OR_ZkrDomHosGMT_hledZAP, 1, 2)) = "|H" And InStr(st_EventId_OR_ZkrDomHosGMT_hledZAP, "|GMT", CompareMethod.Text) > 0 Then
                    ' For the scored search, the sport string comes from column 0 of the selected
                    ' row of wcTabIndeDown. With no row, it is the caller's search string instead.
                    If loRadAkt_wcTAB_IndeDown >= 0 Then
                        stSpoCode = wcTabIndeDown.s(0, loRadAkt_wcTAB_IndeDown)
                    Else
                        stSpoCode = stSpo3STA3_Sou5WOM3hledSOUT 'S3T3
                    End If
                    loNALEZ_RadSeZaZAPAS = FceHledejZapasWCtabSeZa_ZkrDomHosGMT(st_EventId_OR_ZkrDomHosGMT_hledZAP, stSpoCode)
                Else
                    ' An empty key skips the loop and leaves -1. The loop bound is read once from
                    ' CountSR, and the first row whose column 0 equals the key exactly wins.
                    If st_EventId_OR_ZkrDomHosGMT_hledZAP <> "" Then
                        For loRadSouTab = 0 To loRadSouTab - 1
                            If .s(0, loRadSouTab) = st_EventId_OR_ZkrDomHosGMT_hledZAP Then
                                loNALEZ_RadSeZaZAPAS = loRadSouTab
                                Exit For
                            End If
                        Next
                    End If
                End If
            End With
        End If
L_End:

        FceZalteVikTURBO_SportsPunter_CtiSoutez = boOK
    End Function

    ''' <summary>
    ''' Scores every row of wcTabSeZa against a "|H...|A...|GMT...|" key and returns the index of
    ''' the best row, or -1. The points are 10, 20 or 30 for kick-off closeness, 20 for the
    ''' competition, 25 for the home team and 25 for the away team, so 100 at most. A row needs at
    ''' least 65 points to be returned.
    ''' </summary>
    Private Function FceHledejZapasWCtabSeZa_ZkrDomHosGMT(ByVal stZkrDomHosGMT_hledZAP As String, ByVal stSpo3STA3_Sou5WOM3hled As String) As Long

        Dim loNalez_RadStahClip As Long = -1
        Dim shSkor_RadStahClipMAX As Short = -1
        Dim loRadStahClip As Long
        Dim loIDX As Long
        Dim stGMT As String
        Dim shSkorCas As Short, shSkorSou As Short, shSkorDom As Short, shSkorDomHos As Short, shSkorZap As Short
        Dim stSou_SR, stWom_SR As String
        Dim stDomHosGMT_SR_DOM As String
        Dim stDomHosGMT_SR_HOS As String
        Dim dtGMT_DATCAS As String
        Dim stDomHosAwaLeag_norm, stDomHosAwaLeag_normALT As String
        Dim stHome, stAway, stLeag, stCountrySTATUS_LongEn, stCountry3 As String

        ' With an empty table no row is searched, and -1 is returned.
        If wcTabSeZa.CountSR() <> 0 Then

            loRadStahClip = 1
            ' The position is set back to 1 before each extraction, so every part is searched from
            ' the start of the key whatever the previous call left there. The team parts are
            ' uppercased to match the codes built below. The time part is not uppercased, because
            ' CDate parses it.
            Dim stDomHosGMT_d_DOM_UCA As String = UCase(StringBetween12(loRadStahClip, stZkrDomHosGMT_hledZAP, "|H", "|A", False))

            loRadStahClip = 1
            Dim stDomHosGMT_d_HOS_UCA As String = UCase(StringBetween12(loRadStahClip, stZkrDomHosGMT_hledZAP, "|A", "|GMT", False))

            loRadStahClip = 1
            Dim stDomHosGMT_d_GMT_UCA As String = StringBetween12(loRadStahClip, stZkrDomHosGMT_hledZAP, "|GMT", "|", False)

            Dim daDatCas_hled As Date
            ' If the searched time can't be parsed, the whole search gives up and returns -1.
            Try
                daDatCas_hled = CDate(stDomHosGMT_d_GMT_UCA)
            Catch ex As Exception
                If boVyvojProstr Then
                    Debugger.Break()
                End If
                GoTo L_End
            End Try

            Dim Aawa_Away_stSou As String
            Dim stCountrySTATUS_LongEn_Home As String, stCountrySTATUS_LongEn_Away As String
            Dim boHOSL As Boolean

            With wcTabSeZa
                ' loRadStahClip is reused here to hold the row count.
                loRadStahClip = .CountSR
                If loRadStahClip > 0 Then
                    For loIDX = 0 To loRadStahClip - 1
                        ' Column 5 holds the row's kick-off time. A row whose time doesn't parse
                        ' is skipped and gets no score.
                        stGMT = .s(5, loIDX)
                        Dim daDatCas_KLIP As Date
                        Try
                            daDatCas_KLIP = CDate(stGMT)
                        Catch ex2 As Exception
                            If boVyvojProstr Then
                                Debugger.Break()
                            End If
                            Continue For
                        End Try

                        ' Rows more than 25 hours from the searched time are dropped. The score is
                        ' then 30 within 15 minutes (limits included), 20 within 2 hours and 10
                        ' otherwise. For a search at 18:00, a row at 18:10 scores 30, a row at
                        ' 19:30 scores 20, and a row 23 hours away scores 10.
                        If daDatCas_hled < daDatCas_KLIP - New TimeSpan(25, 0, 0) Then
                            Continue For
                        End If
                        If daDatCas_hled > daDatCas_KLIP + New TimeSpan(25, 0, 0) Then
                            Continue For
                        End If
                        If daDatCas_hled < daDatCas_KLIP - New TimeSpan(2, 0, 0) Then
                            shSkorCas = 10
                        ElseIf daDatCas_hled > daDatCas_KLIP + New TimeSpan(2, 0, 0) Then
                            shSkorCas = 10
                        ElseIf daDatCas_hled < daDatCas_KLIP - New TimeSpan(0, 15, 0) Then
                            shSkorCas = 20
                        ElseIf daDatCas_hled > daDatCas_KLIP + New TimeSpan(0, 15, 0) Then
                            shSkorCas = 20
                        Else
                            shSkorCas = 30
                        End If

                        stCountrySTATUS_LongEn_Home = ""
                        stCountrySTATUS_LongEn_Away = ""
                        ' Column 3 is normalised by FceUCaseNahradDiakritOdd and turned into a
                        ' country. The home-side result is used only when the lookup reports
                        ' success; otherwise the country stays empty.
                        stDomHosAwaLeag_norm = modSearchCom.FceUCaseNahradDiakritOdd(.s(3, loIDX))
                        stCountrySTATUS_LongEn = ""


                        If FceSpoStaSouTeamToStatZkr3(stDomHosAwaLeag_norm, "", stCountrySTATUS_LongEn_Home, stCountrySTATUS_LongEn_Away) Then
                            stCountrySTATUS_LongEn = stCountrySTATUS_LongEn_Home
                        End If

                        stHome = ""
                        stLeag = ""

                        ' A column 1 value of "HOC" sets boHOSL, which is passed to each of the
                        ' lookups below. Column 2 is passed on as the date for FceStaSouWomNorm.
                        boHOSL = .s(1, loIDX) = "HOC"
                        dtGMT_DATCAS = .s(2, loIDX)

                        stDomHosAwaLeag_norm = modSearchCom.FceUCaseNahradDiakritOdd(.s(4, loIDX))


                        ' Column 4 is resolved into a competition code, which may also fill
                        ' stHome. When no code comes back, the competition string is built from
                        ' the country and the date alone, and no alternative name is used for the
                        ' team lookups.
                        stCountry3 = FceSpoStaSouLeagToZkr35(boHOSL, stCountrySTATUS_LongEn, "", stDomHosAwaLeag_norm, stCountrySTATUS_LongEn_Away, stHome, stCountrySTATUS_LongEn_Away, stLeag)


                        If stCountry3 = "" Then
                            stDomHosAwaLeag_normALT = ""
                            Aawa_Away_stSou = FceStaSouWomNorm(stCountrySTATUS_LongEn, "", "", dtGMT_DATCAS)
                        Else
                            stDomHosAwaLeag_normALT = stHome
                            Aawa_Away_stSou = FceStaSouWomNorm(stCountrySTATUS_LongEn, stCountry3, stHome, dtGMT_DATCAS)
                        End If


                        stWom_SR = ""
                        stSou_SR = ""
                        ' The team lookups take stAway as context: the text of stCountry3 from
                        ' character 5 on, or else 5 characters of the competition string from
                        ' character 5. For a value "ABC DEFGH", Mid from 5 gives "DEFGH".
                        If stCountry3 <> "" Then
                            stAway = Mid$(stCountry3, 5)
                        Else
                            stAway = Mid$(Aawa_Away_stSou, 5, 5)
                        End If

                        ' Columns 7 and 8 are the home and away names. Each is normalised and
                        ' converted into the code form that is compared with the key's home and
                        ' away parts.
                        stDomHosAwaLeag_norm = modSearchCom.FceUCaseNahradDiakritOdd(.s(7, loIDX))
                        stDomHosGMT_SR_DOM = FceSpoStaSouTeamTo_Zkr5(boHOSL, stCountrySTATUS_LongEn, stAway, stDomHosAwaLeag_normALT, stDomHosAwaLeag_norm, stWom_SR, stSou_SR)
                        stDomHosAwaLeag_norm = modSearchCom.FceUCaseNahradDiakritOdd(.s(8, loIDX))
                        stDomHosGMT_SR_HOS = FceSpoStaSouTeamTo_Zkr5(boHOSL, stCountrySTATUS_LongEn, stAway, stDomHosAwaLeag_normALT, stDomHosAwaLeag_norm, stWom_SR, stSou_SR)


                        ' The competition matches when the row's competition string equals the
                        ' searched string from character 5 on, with spaces removed from both.
                        shSkorSou = IIf(Replace(Aawa_Away_stSou, " ", "") = Replace(Mid$(stSpo3STA3_Sou5WOM3hled, 5), " ", ""), 20, 0)


                        ' Team codes must equal the uppercased key parts exactly, for 25 points
                        ' each.
                        shSkorDom = IIf(stDomHosGMT_SR_DOM = stDomHosGMT_d_DOM_UCA, 25, 0)
                        shSkorDomHos = IIf(stDomHosGMT_SR_HOS = stDomHosGMT_d_HOS_UCA, 25, 0)

                        shSkorZap = shSkorCas + shSkorSou + shSkorDom + shSkorDomHos
                        ' A strictly greater score is needed, so an earlier row keeps its place on
                        ' a tie. Time plus competition reach 50 at most, so at least one team must
                        ' match. For example, 20+20+25 = 65 passes, but 10+20+25 = 55 fails. 100
                        ' is the highest possible score, so the loop stops there.
                        If shSkorZap > shSkor_RadStahClipMAX AndAlso shSkorZap >= 65 Then
                            loNalez_RadStahClip = loIDX
                            shSkor_RadStahClipMAX = shSkorZap
                            If shSkorZap >= 100 Then
                                Exit For
                            End If
                        End If
                    Next
                End If
            End With

        End If

L_End:
        FceHledejZapasWCtabSeZa_ZkrDomHosGMT = loNalez_RadStahClip

    End Function


    ''' <summary>
    ''' Walks the combination rows of wcTabZapSuBe from last to first. For each one it inserts a
    ''' SureBetsB row, into the book table or the plain table according to bo1_BOOK. When the walk
    ''' ends, it writes four return coefficients and a repeat combination type to the event's
    ''' SureBetsA row. It also returns, ByRef, a "|"-delimited list of the base odds types it met,
    ''' in the form that SubInsertSureBetsC filters on.
    ''' </summary>
    Public Sub SubInsertSureBetsB_UpdateSureBetsA(ByVal bo1_BOOK As Boolean, ByVal st_EventID As String,
                                                  ByVal loIdAut_SureBetsA As Long, ByVal loIdAut_SureBetsAbook As Long,
                                                  ByRef stSEZNtypKurNum_BASE As String)

        Dim stTYPKURBASE As String = ""
        Dim boSQLif_Combophones As Boolean
        Dim stTypKomb As String

        ' The list starts as "|" so that every entry is enclosed as "|n|". Base types 3, 7 and 3
        ' give "|3|7|", because a repeat is skipped by the InStr check.
        stSEZNtypKurNum_BASE = "|"
        boSQLif_Combophones = False

        Dim stKur12d_sort As String, stKur13d_sort As String
        Dim stKur12a_orig As String, stKur13a_orig As String, stKur23a_orig As String, stKur34a_orig As String
        Dim stKurSEZN As String
        Dim ntkTyp11 As Short, ntkTyp12 As Short, ntkTyp13 As Short, ntkTyp14 As Short
        Dim ntkTypBase As Short
        Dim sgKur1n As Single, sgKur1s As Single, sgKur2n As Single, sgKur2s As Single
        Dim sgKur3n As Single, sgKur3s As Single, sgKur4n As Single, sgKur4s As Single
        Dim shSkorNemal As Single, shSkorMax As Single
        Dim chTypKomb3 As Char
        Dim loRadZapSuBe As Long
        With wcTabZapSuBe
            Dim shTypKurRad As Short
            shTypKurRad = 0
            ' The table is sorted only when it has two or more rows. The loop then walks from the
            ' last row back to the first.
            If .CountSR > 1 Then
                .SortSR(0, 0, -999)
            End If
            Dim sgKoefReturnMAX As Single = 0
            Dim sgKoefReturn2nd As Single = 0
            Dim sgKoefReturn3th As Single = 0
            Dim sgKoefReturn4th As Single = 0
            Dim stTypRepeatSureBets_PodleDomKur As String = ""
            For loRadZapSuBe = .CountSR - 1 To 0 Step -1

                stKur12d_sort = .s(0, loRadZapSuBe)
                stKur13d_sort = .s(1, loRadZapSuBe)

                stKur12a_orig = .s(3, loRadZapSuBe)
                ' Each of the four combinations takes four columns: a type number (2, 6, 10, 14),
                ' its text (3, 7, 11, 15) and two numbers (4-5, 8-9, 12-13, 16-17). The type
                ' string is converted to Short when assigned.
                ntkTyp11 = .s(2, loRadZapSuBe)
                ntkTypBase = FceTypKurBase(ntkTyp11)
                If InStr(stSEZNtypKurNum_BASE, "|" & ntkTypBase & "|") = 0 Then
                    stSEZNtypKurNum_BASE = stSEZNtypKurNum_BASE & ntkTypBase & "|"
                End If
                ' Each number is parsed with 0 passed as the fallback value.
                FceSingleTryParseOK(.s(4, loRadZapSuBe), sgKur1n, 0)
                FceSingleTryParseOK(.s(5, loRadZapSuBe), sgKur1s, 0)


                stKur13a_orig = .s(7, loRadZapSuBe)
                ntkTyp12 = .s(6, loRadZapSuBe)
                ntkTypBase = FceTypKurBase(ntkTyp12)
                If InStr(stSEZNtypKurNum_BASE, "|" & ntkTypBase & "|") = 0 Then
                    stSEZNtypKurNum_BASE = stSEZNtypKurNum_BASE & ntkTypBase & "|"
                End If
                FceSingleTryParseOK(.s(8, loRadZapSuBe), sgKur2n, 0)
                FceSingleTryParseOK(.s(9, loRadZapSuBe), sgKur2s, 0)


                stKur23a_orig = .s(11, loRadZapSuBe)
                ntkTyp13 = .s(10, loRadZapSuBe)
                ntkTypBase = FceTypKurBase(ntkTyp13)
                If InStr(stSEZNtypKurNum_BASE, "|" & ntkTypBase & "|") = 0 Then
                    stSEZNtypKurNum_BASE = stSEZNtypKurNum_BASE & ntkTypBase & "|"
                End If
                FceSingleTryParseOK(.s(12, loRadZapSuBe), sgKur3n, 0)
                FceSingleTryParseOK(.s(13, loRadZapSuBe), sgKur3s, 0)


                stKur34a_orig = .s(15, loRadZapSuBe)
                ntkTyp14 = .s(14, loRadZapSuBe)
                ntkTypBase = FceTypKurBase(ntkTyp14)
                If InStr(stSEZNtypKurNum_BASE, "|" & ntkTypBase & "|") = 0 Then
                    stSEZNtypKurNum_BASE = stSEZNtypKurNum_BASE & ntkTypBase & "|"
                End If
                FceSingleTryParseOK(.s(16, loRadZapSuBe), sgKur4n, 0)
                FceSingleTryParseOK(.s(17, loRadZapSuBe), sgKur4s, 0)

                stKurSEZN = .s(18, loRadZapSuBe)

                ' Column 0 is parsed into the row's main score and column 1 into its second score.
                ' A failed parse only breaks into the debugger in the development environment, and
                ' processing goes on.
                If Not FceSingleTryParseOK(stKur12d_sort, shSkorMax, 0) Then
                    If boVyvojProstr Then
                        Debugger.Break()
                    End If
                End If
                If Not FceSingleTryParseOK(stKur13d_sort, shSkorNemal, 0) Then
                    If boVyvojProstr Then
                        Debugger.Break()
                    End If
                End If

                Dim stKoefReturn As String = ""
                Dim shTypKomb_L3 As Byte = 0
                Dim shTypKomb_L2 As Byte = 0
                '------------------------------===================-------------------------
                Dim stTypPROD_SKOR_typSHOW_12 As String
                Dim stTypPROD_SKOR_typSHOW_13 As String
                Dim stTypPROD_SKOR_typSHOW_23 As String
                Dim stTypPROD_SKOR_typSHOW_34 As String
                '------------------------------===================-------------------------
                If bo1_BOOK Then
                    ' With one book, the first character of column 20 selects which combination's
                    ' preferred text replaces the first display string. Without a book, the
                    ' character is Nothing and no letter matches.
                    chTypKomb3 = CChar(.s(20, loRadZapSuBe))
                Else
                    chTypKomb3 = Nothing
                End If

                '------------------------------===================-------------------------
                stTypPROD_SKOR_typSHOW_12 = stKur12a_orig
                If chTypKomb3 = "A" Then
                    stTypPROD_SKOR_typSHOW_12 = FcePreferredSHOW(ntkTyp11)
                End If
                ' shTypKomb_L2 counts the combinations whose type is above 0. shTypKomb_L3 counts
                ' those among them whose display text contains "->".
                If ntkTyp11 > 0 Then
                    shTypKomb_L2 = shTypKomb_L2 + 1
                    If InStr(stTypPROD_SKOR_typSHOW_12, "->") > 0 Then
                        shTypKomb_L3 = shTypKomb_L3 + 1
                    End If
                End If
                stTypPROD_SKOR_typSHOW_13 = stKur13a_orig
                If chTypKomb3 = "B" Then
                    stTypPROD_SKOR_typSHOW_12 = FcePreferredSHOW(ntkTyp12)
                End If
                If ntkTyp12 > 0 Then
                    shTypKomb_L2 = shTypKomb_L2 + 1
                    If InStr(stTypPROD_SKOR_typSHOW_13, "->") > 0 Then
                        shTypKomb_L3 = shTypKomb_L3 + 1
                    End If
                End If
                stTypPROD_SKOR_typSHOW_23 = stKur23a_orig
                If chTypKomb3 = "C" Then
                    stTypPROD_SKOR_typSHOW_12 = FcePreferredSHOW(ntkTyp13)
                End If
                If ntkTyp13 > 0 Then
                    shTypKomb_L2 = shTypKomb_L2 + 1
                    If InStr(stTypPROD_SKOR_typSHOW_23, "->") > 0 Then
                        shTypKomb_L3 = shTypKomb_L3 + 1
                    End If
                End If
                stTypPROD_SKOR_typSHOW_34 = stKur34a_orig
                If chTypKomb3 = "D" Then
                    stTypPROD_SKOR_typSHOW_12 = FcePreferredSHOW(ntkTyp14)
                End If
                If ntkTyp14 > 0 Then
                    shTypKomb_L2 = shTypKomb_L2 + 1
                    If InStr(stTypPROD_SKOR_typSHOW_34, "->") > 0 Then
                        shTypKomb_L3 = shTypKomb_L3 + 1
                    End If
                End If
                stTypKomb = FceTypKomb(stTypPROD_SKOR_typSHOW_12, stTypPROD_SKOR_typSHOW_13, stTypPROD_SKOR_typSHOW_23, stTypPROD_SKOR_typSHOW_34)
                '------------------------------===================-------------------------

                If bo1_BOOK Then
                    ' In the book case, shTypKomb_L3 is counted again from column 19: one for each
                    ' character that sorts at or below "D". For example, "ADX" gives 2.
                    stTYPKURBASE = .s(19, loRadZapSuBe)
                    shTypKomb_L3 = 0
                    For shSS As Int16 = 1 To Len(stTYPKURBASE)
                        If Mid(stTYPKURBASE, shSS, 1) <= "D" Then
                            shTypKomb_L3 = shTypKomb_L3 + 1
                        End If
                    Next shSS
                Else
                    stTYPKURBASE = ""
                    ' Without a book, when no "->" was found, the length of the column 18 list
                    ' stands in for the count.
                    If shTypKomb_L3 = 0 Then
                        shTypKomb_L3 = Len(stKurSEZN)
                    End If
                End If

                ' sgKoefReturn2nd keeps the highest second score seen. The combination type of the
                ' row that set it becomes the event's repeat type.
                If shSkorNemal > sgKoefReturn2nd Then
                    sgKoefReturn2nd = shSkorNemal
                    stTypRepeatSureBets_PodleDomKur = stTypKomb
                End If
                '------------------------------===================-------------------------
                Select Case shTypKomb_L3
                    Case 0
                        stKoefReturn = "0"
                        If shSkorMax > sgKoefReturn2nd Then
                            sgKoefReturn2nd = shSkorMax
                            stTypRepeatSureBets_PodleDomKur = stTypKomb
                        Else
                        End If
                    Case 1
                        stKoefReturn = "1"
                        If shSkorMax > sgKoefReturn3th Then
                            sgKoefReturn3th = shSkorMax
                        Else
                        End If
                    Case 2
                        stKoefReturn = "2"
                        If shSkorMax > sgKoefReturn4th Then
                            sgKoefReturn4th = shSkorMax
                        Else
                        End If
                    Case Else
                        If shTypKomb_L3 < shTypKomb_L2 Then
                            stKoefReturn = CStr(shTypKomb_L3)
                            If shSkorMax > sgKoefReturn4th Then
                                sgKoefReturn4th = shSkorMax
                            End If
                        ElseIf enEXCH01nA_nabidky_BLfrm = enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL Then
                            stKoefReturn = "A"
                        Else
                            stKoefReturn = "n"
                        End If
                End Select


                ' The overall maximum takes every inserted row into account, whatever its code.
                If shSkorMax > sgKoefReturnMAX Then
                    sgKoefReturnMAX = shSkorMax
                End If
                ' The flag latches on the first row with code "0". The loop can stop early only
                ' after that.
                If Not boSQLif_Combophones Then
                    If stKoefReturn = "0" Then
                        boSQLif_Combophones = True
                    End If
                End If

                ' A failed insert breaks into the debugger only in development. It doesn't count
                ' toward shTypKurRad, and the loop carries on.
                Try
                    If bo1_BOOK Then
                        taSureBetsBbook.InsertQueryZY(st_EventID, loIdAut_SureBetsAbook, ntkTyp11, stKur12a_orig, sgKur1n, sgKur1s,
                                             ntkTyp12, stKur13a_orig, sgKur2n, sgKur2s, ntkTyp13, stKur23a_orig, sgKur3n, sgKur3s,
                                             ntkTyp14, stKur34a_orig, sgKur4n, sgKur4s,
                                             stTypKomb, stKoefReturn, stKurSEZN, stTYPKURBASE,
                                               shSkorMax, shSkorNemal)
                    Else
                        taSureBetsB.InsertQueryZYX(st_EventID, loIdAut_SureBetsA, ntkTyp11, stKur12a_orig, sgKur1n, sgKur1s,
                                             ntkTyp12, stKur13a_orig, sgKur2n, sgKur2s, ntkTyp13, stKur23a_orig, sgKur3n, sgKur3s,
                                             ntkTyp14, stKur34a_orig, sgKur4n, sgKur4s,
                                             stTypKomb, stKoefReturn, stKurSEZN, stTYPKURBASE,
                                               shSkorMax, shSkorNemal)
                    End If
                    shTypKurRad = shTypKurRad + 1
                Catch ex As Exception
                    If boVyvojProstr Then
                        Debugger.Break()
                    End If
                End Try

                ' Once a "0" row has been seen, the walk stops when the rows inserted reach
                ' shSureBetsMatchMAXakt, or when the main score falls below sgKoefReturnMINakt.
                If boSQLif_Combophones Then
                    If shTypKurRad >= shSureBetsMatchMAXakt Then
                        Exit For
                    ElseIf shSkorMax < sgKoefReturnMINakt Then
                        Exit For
                    End If
                End If
            Next
            ' Empty coefficients are filled down the chain: MAX to 4th, 4th to 3rd, 3rd to 2nd.
            ' With MAX 1.05, 4th 0, 3rd 1.02 and 2nd 0, the result is 4th 1.05, 3rd 1.02 and 2nd
            ' 1.02. With no rows at all, everything stays 0.
            If sgKoefReturn4th = 0 Then
                sgKoefReturn4th = sgKoefReturnMAX
            End If
            If sgKoefReturn3th = 0 Then
                sgKoefReturn3th = sgKoefReturn4th
            End If
            If sgKoefReturn2nd = 0 Then
                sgKoefReturn2nd = sgKoefReturn3th
            End If
            Try
                If bo1_BOOK Then
                    taSureBetsAbook.UpdateQuery_Set4xKoefReturn_WhereStEventIdEQ(sgKoefReturnMAX, sgKoefReturn4th, sgKoefReturn3th, sgKoefReturn2nd, st_EventID)
                Else
                    taSureBetsA.UpdateQuery_Set4xKoefReturn_WhereStEventIdEQ(sgKoefReturnMAX, sgKoefReturn4th, sgKoefReturn3th, sgKoefReturn2nd, st_EventID)
                End If
            Catch ex As Exception
                If boVyvojProstr Then
                    Debugger.Break()
                End If
            End Try

            ' The repeat type stays empty when no row raised sgKoefReturn2nd.
            Try
                If bo1_BOOK Then
                    taSureBetsAbook.UpdateQuery_SetTypKomb_WhereStEventIdEQ(stTypRepeatSureBets_PodleDomKur, st_EventID)
                Else
                    taSureBetsA.UpdateQuery_SetTypKomb_WhereStEventIdEQ(stTypRepeatSureBets_PodleDomKur, st_EventID)
                End If
            Catch ex As Exception
                If boVyvojProstr Then
                    Debugger.Break()
                End If
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Joins one entry for every odds type that has a non-empty arSEZN_BookKoefSniz value, keeping
    ''' only types whose base type is in the list, and stores the joined string as the event's
    ''' SureBetsC row.
    ''' </summary>
    Sub SubInsertSureBetsC(ByVal stEvent_ID As String, ByVal loIdAut_SureBetsA As Long,
                           ByVal stSEZNtypKurNum_BASE As String)
        Dim intTypKurSQL As Int16

        Dim stSQLfirStrings As String = ""

        ' The bound is inclusive, so index shTypKursuMaxAkt is included.
        For shRad As Int16 = 0 To shTypKursuMaxAkt
            If arSEZN_BookKoefSniz(shRad) <> "" Then
                intTypKurSQL = FceTypKurBase(shRad)
                ' An empty list applies no filter. Each kept entry has the form
                ' "index|max~values~|". For index 5, arKurzCisMax value M and list S, the entry is
                ' "5|M~S~|".
                If stSEZNtypKurNum_BASE = "" OrElse InStr(stSEZNtypKurNum_BASE, "|" & intTypKurSQL & "|") > 0 Then
                    Dim stRadSou As String = shRad & "|" & arKurzCisMax(shRad) & "~" & arSEZN_BookKoefSniz(shRad)
                    stSQLfirStrings = stSQLfirStrings & stRadSou & "~|"
                End If
            End If
        Next

        Try
            ' When no type qualifies, an empty string is inserted. An insert failure only breaks
            ' into the debugger in development.
            taSureBetsC.InsertQueryXYZ(stEvent_ID, loIdAut_SureBetsA, stSQLfirStrings)
        Catch ex As Exception
            If boVyvojProstr Then
                Debugger.Break()
            End If
        End Try

    End Sub

End Class
