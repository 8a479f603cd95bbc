Imports System.IO.Path
Imports System.TimeSpan
Imports System.Math
Imports System.StringComparer
Imports System.EventArgs
Imports System.ComponentModel
Imports System.Array

''' <summary>
''' Windows Forms dialog that downloads odds text files and handles them in one of two ways. In the
''' slow path it writes them straight to the SQLite tables; in the fast path it buffers them in
''' wcTabSeZa, wcTabKurBO and wcTabKurEx. The caller sets the public stBOD_* fields, loBOD_idAut and
''' enBOD_RezimZapSout before showing it. Load fills the competition combo and the event lookup
''' list, Shown lays out controls for the mode, and butDownload_Click calls
''' FceDownKurzSout_ZalteVikOKbyErr once per competition file. Cancellation goes through the shared
''' boStopGlobal flag, which butStop sets and the loops poll after DoEvents.
''' </summary>
Public Class frmZalteVikDown

    ''' <summary>
    ''' Download mode chosen by the caller. It decides which controls Shown makes visible and
    ''' whether the start time is the current minute or comes from the HH:MM boxes. It also picks
    ''' which last-download timestamp the unregistered-user limit checks and updates: a single match
    ''' uses the five-minute bucket, the other two modes the hourly one.
    ''' </summary>
    Enum enBOD_RezimZapSoutTyp
        enBOD_DownJedinyZapas = 1
        enBOD_DownPristiZapasy = 2
        enBOD_DownZapasySouteze = 3
    End Enum

    ''' <summary>
    ''' Competition key set by the caller; Load checks whether its first three characters are "HOC",
    ''' and the single-file download passes it to the parser as its first argument.
    ''' </summary>
    Public stBOD_Spo3Sta3Sou5Wom3 As String
    ''' <summary>
    ''' Event id of the target match; when it is non-empty, or when loBOD_idAut is zero or more, the
    ''' parser processes only the match whose looked-up idAut equals loBOD_idAut and ignores every
    ''' other match in the file.
    ''' </summary>
    Public stBOD_Event_ID As String
    ''' <summary>
    ''' ListMatch idAut of the target match, compared with the id looked up for each C line; a
    ''' negative value together with an empty stBOD_Event_ID turns single-match targeting off.
    ''' </summary>
    Public loBOD_idAut As Long
    Public stBOD_PopisSouteze As String
    Public stBOD_PopisZapasu As String
    ''' <summary>
    ''' Read once in Shown and again on every download click, so it must be set before the form is
    ''' shown.
    ''' </summary>
    Public enBOD_RezimZapSout As frmZalteVikDown.enBOD_RezimZapSoutTyp
    Public Enum enKurzyDowSlowTurboTyp
        enKurzyDow_ZalteVikSLOW = 0
        enKurzyDow_ZalteVikTURBO = 1
        enKurzyDow_SportsPunter = 2
    End Enum
    Public enKurzyDowSlowTurboAkt As enKurzyDowSlowTurboTyp
    Public byZalteVik0_Turbo1SpoPun2 As Byte

    ''' <summary>
    ''' Stays False until Load has finished, so the spin and text handlers do nothing while
    ''' InitializeComponent assigns Value = 1 to the spin controls and Load fills the form.
    ''' </summary>
    Private boFormLoaded As Boolean
    ''' <summary>
    ''' Reused buffer for the OddsExch rows already stored for the match being parsed; refilled at
    ''' every accepted C line in the slow path.
    ''' </summary>
    Private dtOddsExchVyb As New ZalteVikSQLiDataSet.OddsExchDataTable
    ''' <summary>
    ''' Pipe list "|exch4;typ,idAut|..." of exchange odds already stored for the current match,
    ''' rebuilt at each accepted C line; an E line whose exchange code appears here replaces the
    ''' stored group instead of inserting a new one.
    ''' </summary>
    Private stSeznExch4_TypKurNum_idAutPro1zapas As String
    ''' <summary>
    ''' Lookup of "eventID,idAut|" entries loaded in Load for all matches and passed ByRef into the
    ''' parser, which appends each newly inserted match so that a later C line for the same event
    ''' finds its id instead of inserting it again.
    ''' </summary>
    Private stSeznStEventID_idAutBOD As String
    ''' <summary>
    ''' Title text handed to FceTextBox_NumCharIntOdDoOK by the HH and MM validators.
    ''' </summary>
    Private stTitleZalteVikDown As String

    ''' <summary>
    ''' Only raises the shared flag; the download loops poll it after DoEvents, so a click takes
    ''' effect at the next parsed line or match, not at once.
    ''' </summary>
    Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
        boStopGlobal = True
    End Sub

    Private Sub frmZalteVikDown_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clears a stop request left from an earlier run, because boStopGlobal is shared and the
        ' parser returns at once while it is set.
        boStopGlobal = False
        butStop.Enabled = False
        boFormLoaded = False

        labProbiha.Text = FceTextJA("Aktivace") & " - " & _
                          FceTextJA("Internetové připojení").ToUpper & " ..."
        ' DoEvents paints the status label before the combo fill below runs on the same thread.
        Application.DoEvents()

        Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & _
               FceTextJA("ze serveru") & " : www.ZalteVik.example"
        ' Kept without the server suffix so the validators get a short title.
        stTitleZalteVikDown = FceTextJA("Download") & " " & FceTextJA("kurzů")

        labPopisSouteze.Text = FceTextJA("Popis soutěže") & " : "
        labPopisZapasu.Text = FceTextJA("Popis zápasu")
        labPristiZapasy.Text = FceTextJA("Příští zápasy") & " : "
        lblDownZapasyOD.Text = FceTextJA("Příští zápasy") & _
                               " " & UCase(FceTextJA("od")) & " : "

        txtPopisZapasu.Text = stBOD_PopisZapasu

        rabKurzyJenAkt.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & _
                              UCase(FceTextJA("jen aktivní")) & " " & FceTextJA("Sázkové kanceláře")
        rabKurzyVsech.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " - " & _
                             UCase(FceTextJA("všechny")) & " " & FceTextJA("Sázkové kanceláře")
        chkJen1zapas.Text = FceTextJA("jen 1") & " " & FceTextJA("Zápas")

        GroupBoxVYBER.Text = " " & FceTextJA("Výběr") & " " & FceTextJA("kurzů") & " : "
        chkSkupKurKon.Text = FceTextJA("Konečné výsledky")
        chkSkupKurSco.Text = FceTextJA("Přesné výsledky")
        ' Goal-count odds are offered only when boProfi is set; other users see the box disabled
        ' with a " jen PROFI" suffix, so it stays unchecked as the designer left it and types 178
        ' to 262 are filtered out by the parser.
        chkSkupKurGol.Text = FceTextJA("Počet gólů") & _
                             IIf(boProfi, "", " " & FceTextJA("jen") & " PROFI")
        chkSkupKurGol.Enabled = boProfi

        ' The first argument is True only when stBOD_Spo3Sta3Sou5Wom3 starts with "HOC"; names are
        ' loaded for the current language enJazykAkt.
        FceInitNames_StatesLeaguesTeams(Mid(stBOD_Spo3Sta3Sou5Wom3, 1, 3) = "HOC", enJazykAkt)
        Dim boINFO_ODDS_MATCHactiv As Boolean, boOK_list As Boolean
        ' On failure the combo is emptied; the error box appears only when boINFO_ODDS_MATCHactiv
        ' comes back True, otherwise the failure passes silently.
        If Not FceFillCombo__IndexDown(cmbPopisSouteze, stBOD_Spo3Sta3Sou5Wom3, _
                                       boINFO_ODDS_MATCHactiv, boOK_list) Then
            cmbPopisSouteze.Items.Clear()
            If boINFO_ODDS_MATCHactiv Then
                MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " / " & _
                       FceTextJA("Internetové připojení").ToUpper & " !!!", _
                       MsgBoxStyle.Critical)
            End If
        End If

        labProbiha.Text = ""
        Application.DoEvents()

        ' The full date range puts every known match into the lookup the parser uses to map event
        ' ids to ListMatch idAut values.
        stSeznStEventID_idAutBOD = FceSeznListMatch(Date.MinValue, Date.MaxValue)

        ' Set last so the handlers become live only after all initial values are in place.
        boFormLoaded = True

    End Sub

    ''' <summary>
    ''' Runs after Load, so the layout follows the mode the caller set. Each branch passes whether
    ''' to show the next-matches time controls. boPRO_1SOUT is handed unchanged to
    ''' SubFillComboBox_PristiZapasy.
    ''' </summary>
    Private Sub frmZalteVikDown_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim boPRO_1SOUT As Boolean
        Select Case enBOD_RezimZapSout
            ' Single match: the competition and match fields are locked and the "jen 1 zápas" box
            ' is shown checked and disabled, so only the odds filters and bookmaker choice stay
            ' editable.
            Case enBOD_RezimZapSoutTyp.enBOD_DownJedinyZapas
                cmbPopisSouteze.Enabled = False
                txtPopisZapasu.Enabled = False
                chkJen1zapas.Visible = True
                chkJen1zapas.Checked = True
                chkJen1zapas.Enabled = False
                ' The hidden span combo may keep a span from an earlier download on this form;
                ' no selection gives the whole future to the single match.
                cmbPristiZapasy.SelectedIndex = -1
                boPRO_1SOUT = True
                SubShowPopisZapasuOrPristiZapasyCMB(False, boPRO_1SOUT)
            ' Next matches: the competition row is hidden and the time controls take its place.
            Case enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy
                chkJen1zapas.Visible = False
                boPRO_1SOUT = False
                SubShowPopisZapasuOrPristiZapasyCMB(True, boPRO_1SOUT)
            ' Competition download: the competition combo stays and the time controls replace the
            ' match description row.
            Case enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze
                cmbPopisSouteze.Enabled = True
                chkJen1zapas.Visible = False
                boPRO_1SOUT = True
                SubShowPopisZapasuOrPristiZapasyCMB(True, boPRO_1SOUT)
        End Select

    End Sub

    ''' <summary>
    ''' Swaps the match description row for the next-matches row (time boxes, spin buttons and
    ''' combo) and puts all parts of that row at one common top, then fills the combo and sets a
    ''' default start time.
    ''' </summary>
    Private Sub SubShowPopisZapasuOrPristiZapasyCMB(ByVal boPRISTI_ZAPASY As Boolean, _
                                                    ByVal boPRO_1SOUT As Boolean)
        Dim shTop As Short = labPopisZapasu.Top
        ' With the competition row hidden, the next-matches row moves to midway between the two
        ' label tops: (54 + 21) * 0.5 = 37.5, which the conversion to Short rounds to 38.
        If enBOD_RezimZapSout = enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy Then
           shTop = (labPopisZapasu.Top + labPopisSouteze.Top) * 0.5
        End If
        ' The competition label and combo are shown in every mode except next matches.
        Dim boModPOPISsouteze As Boolean = enBOD_RezimZapSout <> enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy
        labPopisSouteze.Visible = boModPOPISsouteze
        cmbPopisSouteze.Visible = labPopisSouteze.Visible
        labPopisZapasu.Visible = Not boPRISTI_ZAPASY
        txtPopisZapasu.Visible = Not boPRISTI_ZAPASY

        lblDownZapasyOD.Visible = boPRISTI_ZAPASY
        lblDownZapasyOD.Top = shTop
        txtDownZapasyOdHH.Visible = boPRISTI_ZAPASY
        txtDownZapasyOdHH.Top = shTop
        lblCasDvoj.Visible = boPRISTI_ZAPASY
        lblCasDvoj.Top = shTop
        txtDownZapasyOdMM.Visible = boPRISTI_ZAPASY
        txtDownZapasyOdMM.Top = shTop
        numDownZapasyOd1minUpDo.Visible = boPRISTI_ZAPASY
        numDownZapasyOd1minUpDo.Top = shTop
        numDownZapasyOd15minUpDo.Visible = boPRISTI_ZAPASY
        numDownZapasyOd15minUpDo.Top = shTop

        labPristiZapasy.Top = shTop
        cmbPristiZapasy.Visible = boPRISTI_ZAPASY
        cmbPristiZapasy.Top = shTop
        If boPRISTI_ZAPASY Then
            frmZalteVikDownSuBe.SubFillComboBox_PristiZapasy(cmbPristiZapasy, boPRO_1SOUT, boProfi)
        End If

        ' The default start is twenty minutes ahead, with HH and MM cut from "HH:mm". At 23:50 the
        ' boxes get 00 and 10, and SubDatCasGMT_OdDo_FromHHMM_DelkaInt then finds 00:10 earlier
        ' than now and moves it to the next day. The boxes are filled in every mode, because hidden
        ' boxes are still validated when the form closes.
        Dim daCAS_PLUS_DELTA As Date = Now + TimeSpan.FromMinutes(20)
        Dim staCas As String = Format(daCAS_PLUS_DELTA, "HH:mm")
        txtDownZapasyOdHH.Text = Mid(staCas, 1, 2)
        txtDownZapasyOdMM.Text = Mid(staCas, 4, 2)

    End Sub

    Private Sub cmbPopisSouteze_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPopisSouteze.SelectedIndexChanged

        If Not boFormLoaded Then Exit Sub

    End Sub

    ''' <summary>
    ''' Moving focus to the Download button after a committed choice lets Enter or Space start the
    ''' download straight away.
    ''' </summary>
    Private Sub cmbPopisSouteze_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPopisSouteze.SelectionChangeCommitted

        butDownload.Focus()

    End Sub

    ''' <summary>
    ''' Same focus move for the next-matches span combo.
    ''' </summary>
    Private Sub cmbPristiZapasy_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPristiZapasy.SelectionChangeCommitted

        butDownload.Focus()

    End Sub

    ''' <summary>
    ''' Reverses FceZAKODUJ_LastDownLoad_DateTime. It shifts every digit down by one, then puts the
    ''' ten digits back into "yyyy.MM.dd HH:mm" with "20" as the century. Example: "8254146312"
    ''' becomes "7143035201" and then "2023.05.17 14:30". Any non-digit makes FceZvysCyklNum return
    ''' "", which yields "0000.00.00 00:00".
    ''' </summary>
    Function FceODKODUJ_LastDownLoad_DateTime(ByVal stINFO_Dealer As String) As String
        Dim stRET As String = FceZvysCyklNum(stINFO_Dealer, -1)
        Return IIf(stRET = "", "0000.00.00 00:00", _
                               "20" & Mid(stRET, 8, 1) & Mid(stRET, 6, 1) & "." & _
                               Mid(stRET, 9, 1) & Mid(stRET, 7, 1) & "." & _
                               Mid(stRET, 10, 1) & Mid(stRET, 1, 1) & " " & _
                               Mid(stRET, 2, 2) & ":" & Mid(stRET, 4, 2))
    End Function

    ''' <summary>
    ''' Turns a time into ten digits, kept to the minute. "2023.05.17 14:30" loses its separators to
    ''' give "202305171430", and dropping the century gives "2305171430". Positions 6 to 10
    ''' ("71430") go to the front, followed by positions 2, 4, 1, 3 and 5 ("35201"), giving
    ''' "7143035201". Each digit is then rotated up one, giving "8254146312".
    ''' </summary>
    Function FceZAKODUJ_LastDownLoad_DateTime(ByVal daLAST_DOWN As Date) As String
        Dim staDatCas As String = Format(daLAST_DOWN, "yyyy.MM.dd HH:mm")
        Dim staRET As String = Mid(Replace(Replace(Replace(staDatCas, ".", ""), ":", ""), _
                                           " ", ""), 3)
        staRET = Mid(staRET, 6, 5) & _
                 Mid(staRET, 2, 1) & Mid(staRET, 4, 1) & Mid(staRET, 1, 1) & _
                 Mid(staRET, 3, 1) & Mid(staRET, 5, 1)
        staRET = FceZvysCyklNum(staRET, 1)
        Return staRET
    End Function

    ''' <summary>
    ''' Checks the unregistered-user limit first, then downloads. Next-matches mode walks the
    ''' matches in the chosen time window and fetches each competition file once; the other modes
    ''' fetch the single competition picked in the combo. Afterwards an unregistered user's time is
    ''' stored in the bucket that matches the mode.
    ''' </summary>
    Private Sub butDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDownload.Click

        Dim boPRO_1SOUT, boOK As Boolean

        ' Only single-match mode is charged against the five-minute match limit; the other modes
        ' use the hourly competition limit.
        boPRO_1SOUT = (enBOD_RezimZapSout = enBOD_RezimZapSoutTyp.enBOD_DownJedinyZapas)
        If Not FceDownRegistOK(boPRO_1SOUT) Then Exit Sub

        If enBOD_RezimZapSout = enBOD_RezimZapSoutTyp.enBOD_DownPristiZapasy Then
            Dim taListMATCHvyber As New ZalteVikSQLiDataSet.ListMatchDataTable
            Dim daDatCasGMTod As Date, daDatCasGMTdo As Date
            ' GMT window from the HH:MM boxes and the span chosen in cmbPristiZapasy; boPRO_1SOUT
            ' is False here, so the typed time is used rather than the current minute.
            SubDatCasGMT_OdDo_FromHHMM_DelkaInt(boPRO_1SOUT, txtDownZapasyOdHH.Text, _
                                                txtDownZapasyOdMM.Text, _
                                                frmZalteVikDownSuBe.FceCmbIndToTimeSpan(cmbPristiZapasy), _
                                                daDatCasGMTod, daDatCasGMTdo)
            Dim boSLOW_Zapis_DoDB As Boolean = False, loCountLISTmatchVybrSLOW As Long
            Dim staINFO_ODDS_MATCHactiv_KonecDOWN As String = "|", boOKsql As Boolean
            Try
                ' Loads only matches whose GMT start falls in the window. A query error or an
                ' empty result ends the click with a "no match found" message, and no time is
                ' recorded for the limit.
                taListMatch.Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(taListMATCHvyber, daDatCasGMTod, daDatCasGMTdo)
                loCountLISTmatchVybrSLOW = taListMATCHvyber.Count
                boOKsql = True
            Catch exSQL As Exception
                If boVyvojProstr Then Stop
                boOKsql = False
            End Try
            If Not boOKsql OrElse loCountLISTmatchVybrSLOW = 0 Then
                MsgBox(FceTextJA("Nenalezen žádný zápas") & " !!!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim loVybZapasSLOW As Long = 0, loPocSoutRadekSLOW As Long = 0
            Dim staStSpo3Sta3Sou5Wom3akt As String = ""
            ' The bar spans the number of matches. The parser also advances it through the ByRef
            ' counter loPocSoutRadekSLOW, which is shared across all competition calls in this
            ' loop.
            ProgressBar1.Maximum = loCountLISTmatchVybrSLOW

            ProgressBar1.Value = 0
            boStopGlobal = False
            butStop.Enabled = True
            For Each rowZapasSLOW As ZalteVikSQLiDataSet.ListMatchRow In taListMATCHvyber
                loVybZapasSLOW += 1
                ProgressBar1.Value = Min(loVybZapasSLOW, loCountLISTmatchVybrSLOW)
                Application.DoEvents()
                If boStopGlobal Then Exit For
                Dim staStSpo3Sta3Sou5Wom3 As String = rowZapasSLOW.stSpo3Sta3Sou5Wom3
                ' Each competition is downloaded once, when its key differs from the previous
                ' row's key; this avoids repeat downloads only if the rows of one competition come
                ' next to each other in the result.
                If staStSpo3Sta3Sou5Wom3 <> staStSpo3Sta3Sou5Wom3akt Then
                    staStSpo3Sta3Sou5Wom3akt = staStSpo3Sta3Sou5Wom3
                    ' Every wcTabIndeDown row whose column 0, with spaces removed, equals the
                    ' competition key supplies the file path (column 4) and description (column
                    ' 3). Path.Combine joins with a backslash on Windows, so backslashes are
                    ' turned into slashes to form a URL.
                    For lop As Long = 0 To wcTabIndeDown.CountSR - 1
                        Dim staPOLE_2, staHttpAddr, staPopisFile As String
                        staPOLE_2 = Replace(wcTabIndeDown.SUffic_PR(0, lop), " ", "")
                        If staPOLE_2 = Replace(staStSpo3Sta3Sou5Wom3, " ", "") Then
                            staHttpAddr = wcTabIndeDown.SUffic_PR(4, lop)
                            staHttpAddr = Replace(Combine("http://www.zaltevik.example/LM", _
                                                          staHttpAddr), "\", "/")
                            staPopisFile = wcTabIndeDown.SUffic_PR(3, lop)
                            ' The arguments -1 and "" turn off single-match targeting. The first
                            ' True selects the slow path that writes straight to the database. The
                            ' later True marks next-matches mode: the bar follows the shared match
                            ' counter and no end-of-download summary is shown.
                            boOK = FceDownKurzSout_ZalteVikOKbyErr(staPOLE_2, staHttpAddr, staPopisFile, -1, "", stSeznStEventID_idAutBOD, _
                                                                   ProgressBar1, labProbiha, True, _
                                                                   daDatCasGMTod, daDatCasGMTdo, _
                                                                   staINFO_ODDS_MATCHactiv_KonecDOWN, _
                                                                   chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, True, loPocSoutRadekSLOW, _
                                                                   loCountLISTmatchVybrSLOW)
                        End If
                    Next lop
                End If
            Next rowZapasSLOW '<-- vybrané zápasy
            boStopGlobal = False
            butStop.Enabled = False
            ProgressBar1.Value = 0
            labProbiha.Text = FceTextJA("Download") & " " & FceTextJA("kurzů") & " " & _
                              FceTextJA("ze serveru") & " www.ZalteVik.example ... " & _
                              FceTextJA("Konec")
            Application.DoEvents()
        Else
            ' The combo index is used directly as a wcTabIndeDown row number, so the combo items
            ' must be in the same order as that table.
            Dim loVyberZapas As Long = cmbPopisSouteze.SelectedIndex
            Dim staHttpAddr As String, staPopisFile As String, staSTA3 As String, staSPO3 As String
            staSPO3 = wcTabIndeDown.SUffic_PR(3, loVyberZapas)
            staSTA3 = wcTabIndeDown.SUffic_PR(0, loVyberZapas)
            staHttpAddr = wcTabIndeDown.SUffic_PR(4, loVyberZapas)
            staHttpAddr = Replace(Combine("http://www.zaltevik.example/LM", _
                                          staHttpAddr), "\", "/")
            ' Stop is reset before the Stop button is enabled, so an earlier click does not cancel
            ' this run.
            boStopGlobal = False
            butStop.Enabled = True
            Dim staINFO_ODDS_MATCHactiv_KonecDOWN As String = "|"
            Dim daDatCasGMTod As Date, daDatCasGMTdo As Date
            ' In single-match mode the window starts at the current minute; in competition mode it
            ' starts at the typed HH:MM.
            SubDatCasGMT_OdDo_FromHHMM_DelkaInt(enBOD_RezimZapSout = enBOD_RezimZapSoutTyp.enBOD_DownJedinyZapas, _
                                                txtDownZapasyOdHH.Text, _
                                                txtDownZapasyOdMM.Text, _
                                                frmZalteVikDownSuBe.FceCmbIndToTimeSpan(cmbPristiZapasy), _
                                                daDatCasGMTod, daDatCasGMTdo)
            ' staSPO3, taken from column 3, is what the parser's error and summary messages show
            ' as the file description.
            boOK = FceDownKurzSout_ZalteVikOKbyErr(stBOD_Spo3Sta3Sou5Wom3, _
                                                   staHttpAddr, staSPO3, loBOD_idAut, _
                                                   stBOD_Event_ID, stSeznStEventID_idAutBOD, _
                                                   ProgressBar1, labProbiha, True, _
                                                   daDatCasGMTod, daDatCasGMTdo, _
                                                   staINFO_ODDS_MATCHactiv_KonecDOWN, _
                                                   chkSkupKurKon.Checked, chkSkupKurSco.Checked, chkSkupKurGol.Checked, False)
            boStopGlobal = False
            butStop.Enabled = False
        End If

        ' The parser returns 0 on success and 7 otherwise. Stored in a Boolean, 0 becomes False,
        ' so "Not boOK" means the call succeeded, and only then is the time recorded for an
        ' unregistered user. In next-matches mode boOK holds the result of the last call made in
        ' the loop.
        If Not boRegistUziv And Not boOK Then
            Try
                ' The time is stored encoded, in row idAut 1 of the version table, which holds
                ' both timestamps.
                Dim staThisDateTime As String = FceZAKODUJ_LastDownLoad_DateTime(Now)
                If boPRO_1SOUT Then
                    ' Single-match downloads update the match timestamp that FceDownRegistOK reads
                    ' back; the other modes update the competition timestamp.
                    ta_Ver.UpdateQuerySETstInfoProgram_ZapaWHEREidAutEQ(staThisDateTime, 1)
                Else
                    ta_Ver.UpdateQuerySETstInfoDealer_SoutWHEREidAutEQ(staThisDateTime, 1)
                End If
            Catch exSQL As Exception
                If boVyvojProstr Then Stop
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Registered users always pass. For others it reads two encoded timestamps from row 1 and
    ''' allows the download when the relevant one is older than its window: one hour for
    ''' competitions, five minutes for a single match. Times are compared as "yyyy.MM.dd HH:mm"
    ''' strings, whose text order matches time order. The check that does not apply to the current
    ''' mode is forced to True. On refusal a message shows both last times, with "???" where one is
    ''' unknown.
    ''' </summary>
    Function FceDownRegistOK(ByVal boJEN_1ZAP As Boolean) As Boolean

        Dim boRET As Boolean = True

        If boRegistUziv Then Return True 'OK

        Dim boLastDown_ZAPA, boLastDown_SOUT As Boolean, staLastDown_ZAPA, staLastDown_SOUT As String
        staLastDown_SOUT = "" : staLastDown_ZAPA = ""

        Try
            staLastDown_SOUT = ta_Ver.ScalarQuery_stInfoDealer_SOUT_WhereIDautEQ(1)
            ' A stored value equal to this fixed string passes the competition check without being
            ' decoded.
            boLastDown_SOUT = (staLastDown_SOUT = "1234567890")
            If boLastDown_SOUT Then staLastDown_SOUT = "" : GoTo test2
            staLastDown_SOUT = FceODKODUJ_LastDownLoad_DateTime(staLastDown_SOUT)
            ' A decoded year before 2012, including the "0000" from an undecodable value, clears
            ' the shown time but leaves the flag False, so the download is refused.
            If Mid(staLastDown_SOUT, 1, 4) < "2012" Then
                staLastDown_SOUT = ""
            Else
                ' Example: at 2023.05.17 14:30 the bound is "2023.05.17 13:30". A last competition
                ' download at 13:15 sorts below it and is allowed; one at 13:45 does not, and the
                ' download is refused.
                Dim staJednaHodinaVzadSOUT As String = Format(Now - TimeSpan.FromHours(1), "yyyy.MM.dd HH:mm")
                If staLastDown_SOUT < staJednaHodinaVzadSOUT Then boLastDown_SOUT = True
            End If
        Catch exSQL As Exception
            ' A database error sets the flag to True, so this check does not refuse.
            If boVyvojProstr Then Stop
            staLastDown_SOUT = "" : boLastDown_SOUT = True
        End Try
test2:
        ' A single-match download ignores the competition limit.
        If boJEN_1ZAP Then boLastDown_SOUT = True

        Try
            staLastDown_ZAPA = ta_Ver.ScalarQuery_stInfoProgram_ZAPA_WhereIDautEQ(1)
            boLastDown_ZAPA = (staLastDown_ZAPA = "1234567890")
            If boLastDown_ZAPA Then staLastDown_ZAPA = "" : GoTo test3
            staLastDown_ZAPA = FceODKODUJ_LastDownLoad_DateTime(staLastDown_ZAPA)
            If Mid(staLastDown_ZAPA, 1, 4) < "2012" Then
                staLastDown_ZAPA = ""
            Else
                ' The window here is five minutes: a last download at 14:27, checked at 14:30,
                ' compares with "14:25", is not older and is refused.
                Dim staJednaMinutaVzadZAPA As String = Format(Now - TimeSpan.FromMinutes(5), "yyyy.MM.dd HH:mm")
                If staLastDown_ZAPA < staJednaMinutaVzadZAPA Then boLastDown_ZAPA = True
            End If
        Catch exSQL As Exception
            If boVyvojProstr Then Stop
            staLastDown_ZAPA = "" : boLastDown_ZAPA = True
        End Try
test3:
        ' Competition and next-matches downloads ignore the match limit.
        If Not boJEN_1ZAP Then boLastDown_ZAPA = True

        ' Refuses when either flag is still False and tells the user both last download times.
        If Not boLastDown_SOUT Or Not boLastDown_ZAPA Then
            Dim staLastInfo As String = FceTextJA("poslední") & ": "
            staLastInfo &= FceTextJA("Soutěž") & " " & IIf(staLastDown_SOUT = "", "???", staLastDown_SOUT) & " , "
            staLastInfo &= FceTextJA("Zápas") & " " & IIf(staLastDown_ZAPA = "", "???", staLastDown_ZAPA)
            boRET = False
            MsgBox(FceTextJA("NEREGISTROVANÝ UŽIVATEL") & " - " & FceTextJA("jen 1") & " " & FceTextJA("Download").ToUpper & " " & _
                   FceTextJA("Soutěž") & " " & FceTextJA("/ hod.") & " , " & _
                   FceTextJA("Zápas") & " " & FceTextJA("/ 5min.") & " !!!" & vbCrLf & _
                   "( " & staLastInfo & " )", MsgBoxStyle.Critical)
        End If

        Return boRET

    End Function

    ''' <summary>
    ''' Turns the typed HH:MM into a local start time, then converts it to GMT by subtracting
    ''' tsTimeSpanGMTtoUserCZkla. The end of the window is the start plus the span chosen in the
    ''' combo. Hours of 24 and above mean later days.
    ''' </summary>
    Sub SubDatCasGMT_OdDo_FromHHMM_DelkaInt(ByVal boJEN_1ZAPAS As Boolean, _
                                            ByVal stDOWNzapasy_OdHH As String, _
                                            ByVal stDOWNzapasy_OdMM As String, _
                                            ByVal tsTimeSPAN_PRISTI_ZAPASY As TimeSpan, _
                                            ByRef daDatCasGMT_ODback As Date, _
                                            ByRef daDatCasGMT_DOback As Date)
        'MANUAL ZADANI ZAPASU OD - DO
        Dim staCasOd As String = stDOWNzapasy_OdHH & ":" & stDOWNzapasy_OdMM
        Dim staCasAkt As String = Format(Now, "HH:mm")
        Dim shHH1 As Short, shMM1 As Short
        ' An unparsable HH or MM becomes -1, which sends the code to the current-minute branch.
        FceShortTryParseOK(stDOWNzapasy_OdHH, shHH1, -1)
        FceShortTryParseOK(stDOWNzapasy_OdMM, shMM1, -1)
        Dim staDATumCAS As String, byPLUSdat As Byte
        ' Single-match mode or an unparsable time uses the current minute.
        If boJEN_1ZAPAS Or shHH1 < 0 Or shMM1 < 0 Then
            staDATumCAS = Format(Now, "dd.MM.yyyy HH:mm")
        ElseIf shHH1 < 24 Then
            ' A time earlier than now but within the last 30 minutes is treated as now, and an
            ' older one means the same time tomorrow. At 14:10: 13:50 gives now, 13:00 gives
            ' tomorrow 13:00, and 15:00 gives today 15:00.
            staCasOd = Format(shHH1, "00") & ":" & Format(shMM1, "00")
            If staCasOd < staCasAkt Then
                Try
                    staDATumCAS = Format(Now, "dd.MM.yyyy") & " " & staCasOd
                    Dim daDATumCAS As Date = Date.ParseExact(staDATumCAS, "dd.MM.yyyy H:m", Globalization.CultureInfo.InvariantCulture)
                    If daDATumCAS > Now - TimeSpan.FromMinutes(30) Then _
                       staDATumCAS = Format(Now, "dd.MM.yyyy HH:mm") : GoTo dat3
                Catch exCONV As Exception : If boVyvojProstr Then Stop
                End Try
                staDATumCAS = Format(Now + TimeSpan.FromDays(1), "dd.MM.yyyy") & " " & staCasOd
            Else
                staDATumCAS = Format(Now, "dd.MM.yyyy") & " " & staCasOd
            End If
        Else
            ' Each full 24 hours moves one day ahead: HH 50 becomes 26 and then 2, two days, so
            ' the start is the day after tomorrow at 02:MM.
            byPLUSdat = 0
            Do
                byPLUSdat += 1
                shHH1 -= 24
            Loop While shHH1 >= 24
            staDATumCAS = Format(Now + TimeSpan.FromDays(byPLUSdat), "dd.MM.yyyy")
            staDATumCAS &= " " & Format(shHH1, "00") & ":" & Format(shMM1, "00") '<-- PODLE ZADANEHO UŽIVATELEM NA FORM ...
        End If
dat3:
        Dim daDatCasMIN As Date
        Try
            ' If the built text is not a valid date, the current time is used.
            daDatCasMIN = Date.ParseExact(staDATumCAS, "dd.MM.yyyy H:m", Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception : If boVyvojProstr Then Stop
            daDatCasMIN = Now
        End Try
        ' The local start becomes GMT, and the span from the combo is added to give the end.
        daDatCasGMT_ODback = daDatCasMIN - tsTimeSpanGMTtoUserCZkla
        daDatCasGMT_DOback = daDatCasGMT_ODback + tsTimeSPAN_PRISTI_ZAPASY
        Dim staGMToddo As String = "GMT: " & Format(daDatCasGMT_ODback, "dd.MM.yyyy HH:mm") & " - " & _
                                   Format(daDatCasGMT_DOback, "dd.MM.yyyy HH:mm")
    End Sub

    ''' <summary>
    ''' Downloads one text file and parses it line by line. The first character sets the line type:
    ''' A starts the data, B sets the competition, C sets the match, D carries bookmaker odds and E
    ''' exchange odds for the current match. byMODE holds the last type, so out-of-order lines stop
    ''' only in the development environment. Returns 7 when stopped before or right after the
    ''' download, when the download fails or when the file has one line; otherwise 0.
    ''' </summary>
    Function FceDownKurzSout_ZalteVikOKbyErr(ByVal stSpo3STA3_Sou5WOM3 As String, ByVal stHTTP_ADDR As String, _
                                             ByVal stPOPISfile_DOWN As String, ByVal loID_Aut_ListMATCH As Long, _
                                             ByVal stEvent_ID As String, ByRef stSEZN_stEventID_idAutIN As String, _
                                             ByVal PRG_BAR As ProgressBar, ByVal lab_PROBIHA As Label, _
                                             ByVal boSLOW_Zapis_DoDB As Boolean, ByVal daDatCas_OD As Date, _
                                             ByVal daDatCas_DO As Date, _
                                             ByRef stSEZN_stEventID_idAutBACK As String, _
                                             ByVal boZprKur_KON As Boolean, ByVal boZprKur_SCO As Boolean, _
                                             ByVal boZprKur_GOL As Boolean, ByVal boPRIS_ZAPASY As Boolean, _
                                             Optional ByRef loPRIS_ZAPASY_ZprBACK As Long = 0, _
                                             Optional ByRef loPRIS_ZAPASY_PocBACK As Long = 0, _
                                             Optional ByVal boVSECH_SaKa As Boolean = False) As Byte
        'RETURN: 0 ... ok
        '        7 ... end or err

        Dim byRET As Byte = 7
        ' Receives the file content from FceDownLoadObecX.
        Dim staXMLvstupBO_IMPORT_ZapaThread As String = ""

        ' A pending stop returns before any network work starts.
        If boStopGlobal Then Return byRET

        ' Targeting on: only the match with idAut loID_Aut_ListMATCH is processed, unknown events
        ' count as errors instead of becoming new ListMatch rows, and the final summary is
        ' skipped.
        Dim boReturnListMATCH_DOWN As Boolean = loID_Aut_ListMATCH >= 0 Or stEvent_ID <> ""

        Dim byTYPstrBO As Byte

        ' Any nonzero result means the download failed: a message names the file and 7 is
        ' returned.
        If 0 <> FceDownLoadObecX(stHTTP_ADDR, staXMLvstupBO_IMPORT_ZapaThread, byTYPstrBO, "") Then
            MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " " & FceTextJA("VSTUPNÍHO SOUBORU") & " !!!" & vbCrLf & _
                   "( " & stPOPISfile_DOWN & " )", MsgBoxStyle.Critical)
            Return byRET
        End If

        If boStopGlobal Then Return byRET

        ' In the slow path the odds buffers are emptied before parsing, so the first database
        ' write starts from empty buffers.
        If boSLOW_Zapis_DoDB Then
            SubWcTabKurBoExINIT()
            SubNullTabOdds()
        End If

        Dim staSpo3 As String = "", staSta3 As String = "", staSou5 As String = "", staLiga As String = ""
        Dim staWom3 As String = "", staPodSou5 As String = "", staKodZasKon As String = "", staStEventID As String = ""
        Dim staSkup As String = "", staSeznZapDopl As String = "", staZapasyNEMinSQL As String = ""
        Dim loPocZapDoplOK As Long = 0, loPocZapDoplErr As Long = 0
        Dim loPocZapZpr As Long = 0, loPocZapIgnor As Long = 0
        Dim loPocSoutRadekIgnor As Long = 0, loPocSoutRadekBursaIgnor As Long = 0
        Dim loPocSoutRadekZpr As Long = 0, loPocSoutRadekBursa As Long = 0
        Dim staSeznInSQL_zapNalezOK As String = "|"
        Dim staSeznNemSQL_zapNalez As String = "|"
        ' Key lists of every bookmaker and exchange seen in this download; after the loop, stored
        ' rows not named here are deleted.
        Dim staSeznListOddsKey4Delete As String = "|"
        Dim staSeznOddsExchKey4Delete As String = "|"
        Dim staSeznRadekVSTUPxmlKURZYbo As String = ""
        Dim byMODE As Byte = 0
        '------------------------------
        Dim staXMLradekZA As String, chTypRadku As Char, staPomInfo As String, staPomDebug As String
        Dim awXMLradekPOD() As String, awXMLradekPODvst() As String, aTmpD() As String
        Dim loRadekTotal As Long, lopo As Long, inDelSpo3STA3_sout5wom3find As Long
        Dim inDelKur As Short, inNext4ds As Short, inDel999 As Short, inTypNum As Short, inPosPipe As Short
        Dim staHom As String, staAwa As String, staDatCas As String, staPopisZap As String
        Dim staHomeNewName As String, staAwayNewName As String
        Dim daMatchStart As Date, boPRIS_ZAPasEND As Boolean, loID_Aut_List_Match_DOWN As Long
        Dim loID_Aut_New As Long, loDelWcTabZa As Long, loDelKurBO As Long, loDelWcTabKurEx As Long
        Dim staBook4 As String, staBookNazev As String, staExch4 As String, staExchNazev As String
        Dim boBookNoAktiv As Boolean, boShowKurzExist As Boolean, boZprKurOK As Boolean, boZpr0kurz As Boolean
        Dim staTYPNUM As String, staODD_AMO As String
        Dim sgKur1ref As Single, sgKur1exch As Single, sgAmo1exch As Single, sgKur2exch As Single, sgAmo2exch As Single
        Dim loID_Aut_Zap4Insert As Long, staExch4Odds As String, staPomExch As String, inTypKurNum As Short
        '------------------------------

        staXMLvstupBO_IMPORT_ZapaThread = Replace(staXMLvstupBO_IMPORT_ZapaThread, vbCrLf, vbLf)
        ' Line endings are made LF before splitting, so CRLF files split the same way as LF files.
        awXMLradekPOD = staXMLvstupBO_IMPORT_ZapaThread.Split(CChar(vbLf))
        loRadekTotal = UBound(awXMLradekPOD)
        ' UBound 0 means only one line, so a file with no line break at all is reported as empty.
        If loRadekTotal = 0 Then
            MsgBox(FceTextJA("VSTUPNÍ SOUBOR") & " " & FceTextJA("s kurzy") & UCase(FceTextJA("je prázdný")) & " !!!" & vbCrLf & _
                   "( " & stPOPISfile_DOWN & " )", MsgBoxStyle.Critical)
            Return byRET
        End If

        Dim staProbihaDown As String = FceTextJA("Download") & " " & FceTextJA("kurzů") & " " & _
                                       FceTextJA("ze serveru") & " www.ZalteVik.example ..."
        If lab_PROBIHA IsNot Nothing Then lab_PROBIHA.Text = staProbihaDown
        ' In next-matches mode the bar spans all matches of the run; otherwise it spans the lines
        ' of this file.
        If PRG_BAR IsNot Nothing Then
            If boPRIS_ZAPASY Then
                PRG_BAR.Maximum = loPRIS_ZAPASY_PocBACK
            Else
                PRG_BAR.Maximum = loRadekTotal + 1
            End If
        End If

        For lopo = 0 To loRadekTotal

            If PRG_BAR IsNot Nothing Then
                If boPRIS_ZAPASY Then
                    PRG_BAR.Value = Min(loPRIS_ZAPASY_ZprBACK + 1, loPRIS_ZAPASY_PocBACK)
                    If lab_PROBIHA IsNot Nothing Then
                        lab_PROBIHA.Text = staProbihaDown & " " & PRG_BAR.Value & "/" & loPRIS_ZAPASY_PocBACK
                    End If
                Else
                    PRG_BAR.Value = Min(lopo, PRG_BAR.Maximum)
                End If
            End If

            ' DoEvents on every line keeps the form responsive and lets the Stop button set
            ' boStopGlobal.
            Application.DoEvents()
            staXMLradekZA = Trim(awXMLradekPOD(lopo))
            If staXMLradekZA = "" Then Continue For

            chTypRadku = Mid(staXMLradekZA, 1, 1)
            Select Case chTypRadku
                Case "A"c 'pokud A
                    If boVyvojProstr Then staSeznRadekVSTUPxmlKURZYbo &= staXMLradekZA & vbCrLf
                    ' Order checks only break in the debugger; line order is not enforced at run
                    ' time.
                    If byMODE <> 0 AndAlso boVyvojProstr Then Stop
                    byMODE = 1
                Case "B"c 'pokud je B
                    If boVyvojProstr Then staSeznRadekVSTUPxmlKURZYbo &= staXMLradekZA & vbCrLf
                    Select Case byMODE '1,3
                        Case 1, 3
                        Case Else : If boVyvojProstr Then Stop
                    End Select
                    byMODE = 2
                    ' Fields are split from the untrimmed line; field 0 is the type letter, and
                    ' missing trailing fields become "".
                    awXMLradekPODvst = awXMLradekPOD(lopo).Split(";"c)
                    inDelKur = UBound(awXMLradekPODvst)
                    If inDelKur < 1 Then staSpo3 = "" Else staSpo3 = awXMLradekPODvst(1)
                    If inDelKur < 2 Then staSta3 = "" Else staSta3 = awXMLradekPODvst(2)
                    If inDelKur < 3 Then staSou5 = "" Else staSou5 = awXMLradekPODvst(3)
                    If inDelKur < 4 Then staWom3 = "" Else staWom3 = awXMLradekPODvst(4)
                    If inDelKur < 5 Then staPodSou5 = "" Else staPodSou5 = awXMLradekPODvst(5)
                    If inDelKur < 6 Then staLiga = "" Else staLiga = awXMLradekPODvst(6)
                    If inDelKur < 7 Then staKodZasKon = "" Else staKodZasKon = awXMLradekPODvst(7)
                Case "C"c 'pokud je C
                    If boVyvojProstr Then staSeznRadekVSTUPxmlKURZYbo &= staXMLradekZA & vbCrLf
                    ' A stop request ends parsing at the next match header.
                    Application.DoEvents() : If boStopGlobal Then Exit For
                    Select Case byMODE '2,3
                        Case 2, 3
                        Case Else : If boVyvojProstr Then Stop
                    End Select
                    byMODE = 3
                    awXMLradekPODvst = awXMLradekPOD(lopo).Split(";"c)
                    inDelKur = UBound(awXMLradekPODvst)
                    If inDelKur < 1 Then staStEventID = "" Else staStEventID = awXMLradekPODvst(1)
                    If inDelKur < 2 Then staHom = "" Else staHom = awXMLradekPODvst(2)
                    If inDelKur < 3 Then staAwa = "" Else staAwa = awXMLradekPODvst(3)
                    If inDelKur < 4 Then
                        staDatCas = "" : daMatchStart = daDateMinValue1
                    Else
                        staDatCas = awXMLradekPODvst(4)
                    End If
                    If inDelKur < 5 Then staSkup = "" Else staSkup = awXMLradekPODvst(5)
                    If inDelKur < 6 Then staPopisZap = "" Else staPopisZap = awXMLradekPODvst(6)

                    If staDatCas = "" Then
                        daMatchStart = daDateMinValue1
                        boPRIS_ZAPasEND = False
                    Else
                        ' Date fields are rebuilt by position: "2024-03-09 18:30" becomes
                        ' "2024/03/09 18:30", and whatever sits at positions 5, 8 and 11 is
                        ' ignored. An unparsable date becomes daDateMinValue1.
                        staPomInfo = Mid(staDatCas, 1, 4) & "/" & Mid(staDatCas, 6, 2) & "/" & _
                                     Mid(staDatCas, 9, 2) & " " & Mid(staDatCas, 12)
                        Try
                            daMatchStart = CDate(staPomInfo)
                        Catch exConv As Exception
                            If boVyvojProstr Then Stop
                            daMatchStart = daDateMinValue1
                        End Try
                        ' A match starting outside the window is still inserted or recorded, but
                        ' its D and E lines are skipped.
                        boPRIS_ZAPasEND = (daMatchStart < daDatCas_OD Or daMatchStart > daDatCas_DO)
                    End If

                    inDelSpo3STA3_sout5wom3find = 1
                    ' Looks for "|eventID," in the lookup and takes the text up to the next "|" as
                    ' the idAut; a miss gives -1.
                    staPomInfo = StringBetween12(inDelSpo3STA3_sout5wom3find, stSEZN_stEventID_idAutIN, _
                                                 "|" & staStEventID & ",", "|", False)
                    FceLongTryParseOK(staPomInfo, loID_Aut_List_Match_DOWN, -1)
                    ' Splits the description at " v ", else at " @ ". "Alpha v Beta" gives home
                    ' "Alpha" and away "Beta", since + 3 skips the separator. Without either
                    ' separator the whole text is the home name and away is empty.
                    inPosPipe = InStr(staPopisZap, " v ")
                    If inPosPipe = 0 Then inPosPipe = InStr(staPopisZap, " @ ")
                    If inPosPipe = 0 Then
                        staAwayNewName = ""
                        staHomeNewName = staPopisZap
                    Else
                        staAwayNewName = Mid(staPopisZap, inPosPipe + 3)
                        staHomeNewName = Mid(staPopisZap, 1, inPosPipe - 1)
                    End If
                    ' Known match: with targeting on, any other match is ignored and marked -9999
                    ' so its D and E lines are skipped without counting; otherwise it counts as an
                    ' existing match.
                    If loID_Aut_List_Match_DOWN >= 0 Then
                        If boReturnListMATCH_DOWN AndAlso loID_Aut_List_Match_DOWN <> loID_Aut_ListMATCH Then
                            loPocZapIgnor += 1 : loID_Aut_List_Match_DOWN = -9999 'přeskočím rovnou atd.
                        Else
                            loPocZapZpr += 1
                            staZapasyNEMinSQL &= Replace(staPopisZap, "|", ";") & "|"
                        End If
                    ElseIf boReturnListMATCH_DOWN Then
                        If boVyvojProstr Then Stop
                        loID_Aut_List_Match_DOWN = -9999
                        loPocZapDoplErr += 1
                        staSeznZapDopl &= "ERR: " & Replace(staPopisZap, "|", ";") & "|"
                    Else
                        ' An unknown match without targeting is inserted, grouped under staSkup or
                        ' else staLiga. staPodSou5 gives its first character, and its second as a
                        ' number; a non-digit there makes CLng fail and counts as an error. The
                        ' key pads staSou5 to five characters, so "AB" yields "AB   ".
                        staPomInfo = IIf(staSkup <> "", staSkup, staLiga)
                        Try
                            taListMatch.InsertQuery(staStEventID, staSpo3, _
                                                    staSta3, staSou5, _
                                                    staWom3, _
                                                    Mid(staPodSou5, 1, 1), _
                                                    CLng(Mid(staPodSou5, 2, 1)), _
                                                    staPomInfo, staKodZasKon, _
                                                    staSpo3 & "|" & staSta3 & "|" & _
                                                    Mid(staSou5 & "     ", 1, 5) & "|" & staWom3, _
                                                    daMatchStart, _
                                                    daMatchStart + tsTimeSpanGMTtoUserCZkla, _
                                                    staPopisZap, _
                                                    0D, "", staHom, _
                                                    staAwa, 0, _
                                                    "do", False, staAwayNewName, False)
                            loPocZapDoplOK += 1
                            staSeznZapDopl &= "OK : " & Replace(staPopisZap, "|", ";") & "|"
                            Try
                                ' The new id is added to the lookup, so the same event later in
                                ' this call or a following call is found instead of inserted
                                ' again.
                                loID_Aut_New = CLng(taListMatch.ScalarQuery_IdAutWhereStEventID_EQ(staStEventID))
                                stSEZN_stEventID_idAutIN &= staStEventID & "," & CStr(loID_Aut_New) & "|"
                            Catch exSQlListM As Exception
                                If boVyvojProstr Then Stop
                            End Try
                        Catch exSQL As Exception
                            If boVyvojProstr Then Stop
                            loPocZapDoplErr += 1
                            staSeznZapDopl &= "Err: " & Replace(staPopisZap, "|", ";") & "|"
                        End Try
                        ' Reads the id again from the database; this is the value the D and E
                        ' lines test.
                        loID_Aut_List_Match_DOWN = taListMatch.ScalarQuery_IdAutWhereStEventID_EQ(staStEventID)
                    End If

                    ' Fast path: the match goes into wcTabSeZa, and its row index loDelWcTabZa
                    ' links the following odds rows to it.
                    If boSLOW_Zapis_DoDB = False Then
                        wcTabSeZa.AddSR()
                        loDelWcTabZa = wcTabSeZa.CountSR - 1
                        wcTabSeZa.SUffic_PR(0, loDelWcTabZa) = staStEventID
                        wcTabSeZa.SUffic_PR(1, loDelWcTabZa) = staSpo3
                        wcTabSeZa.SUffic_PR(2, loDelWcTabZa) = staSpo3 & "|" & staSta3 & "|" & Mid(staSou5 & "     ", 1, 5) & "|" & staWom3
                        wcTabSeZa.SUffic_PR(3, loDelWcTabZa) = ""
                        wcTabSeZa.SUffic_PR(4, loDelWcTabZa) = staKodZasKon
                        wcTabSeZa.SUffic_PR(5, loDelWcTabZa) = Format(daMatchStart, "yyyy-MM-dd HH:mm")
                        wcTabSeZa.SUffic_PR(6, loDelWcTabZa) = staPopisZap
                        wcTabSeZa.SUffic_PR(7, loDelWcTabZa) = staHomeNewName
                        wcTabSeZa.SUffic_PR(8, loDelWcTabZa) = staAwayNewName
                    End If

                    ' A match with no id, outside the window or reached after a stop ends here,
                    ' and its odds lines are skipped.
                    If loID_Aut_List_Match_DOWN <= 0 Or boPRIS_ZAPasEND Or boStopGlobal Then
                        Continue For
                    Else
                        ' These lists are overwritten, not appended, so after the loop they name only
                        ' the last accepted match, and the cleanup works on that match alone.
                        staSeznInSQL_zapNalezOK = "|" & staStEventID & "|" : staSeznNemSQL_zapNalez = "|" & CStr(loID_Aut_List_Match_DOWN) & "|"
                        ' Accepted matches are reported back to the caller as "eventID,idAut|".
                        stSEZN_stEventID_idAutBACK &= staStEventID & "," & CStr(loID_Aut_List_Match_DOWN) & "|"
                        If boPRIS_ZAPASY Then
                            loPRIS_ZAPASY_ZprBACK += 1
                            If PRG_BAR IsNot Nothing Then
                                PRG_BAR.Value = Min(loPRIS_ZAPASY_ZprBACK, loPRIS_ZAPASY_PocBACK)
                            End If
                        End If
                        '---------------------------------------------------------------------------------------
                        staExch4Odds = ""
                        staPomExch = ""
                        ' Slow path: lists the exchange groups already stored for this match; a
                        ' failing column read keeps the value from the previous row.
                        If boSLOW_Zapis_DoDB Then
                            stSeznExch4_TypKurNum_idAutPro1zapas = "|"
                            Try
                                taOddsExch.FillBy1_where_IdAutListMatchEQ(dtOddsExchVyb, loID_Aut_List_Match_DOWN)
                            Catch exSQL As Exception
                                If boVyvojProstr Then Stop
                            End Try
                            If dtOddsExchVyb.Count > 0 Then
                                For Each rowOddsEVyb As ZalteVikSQLiDataSet.OddsExchRow In dtOddsExchVyb
                                    Try
                                        loID_Aut_Zap4Insert = rowOddsEVyb.idAut
                                    Catch ex1 As Exception : If boVyvojProstr Then Stop
                                    End Try
                                    Try
                                        staExch4Odds = rowOddsEVyb.stExch4
                                    Catch ex1 As Exception : If boVyvojProstr Then Stop
                                    End Try
                                    Try
                                        inTypKurNum = rowOddsEVyb.inTypKurNum
                                    Catch ex1 As Exception : If boVyvojProstr Then Stop
                                    End Try
                                    stSeznExch4_TypKurNum_idAutPro1zapas &= staExch4Odds & ";" & inTypKurNum & "," & loID_Aut_Zap4Insert & "|"
                                Next
                            End If
                        End If

                    End If

                Case "D"c 'pokud D
                    staPomDebug = ""
                    If byMODE <> 3 AndAlso boVyvojProstr Then Stop
                    If loID_Aut_List_Match_DOWN <= 0 Or boPRIS_ZAPasEND Or boStopGlobal Then
                        ' Under targeting, lines of an ignored (-9999) match are skipped without
                        ' counting; other skipped lines count as ignored.
                        If boReturnListMATCH_DOWN AndAlso loID_Aut_List_Match_DOWN = -9999 Then Continue For
                        loPocSoutRadekIgnor += 1 : Continue For
                    Else
                        loPocSoutRadekZpr += 1
                        awXMLradekPODvst = awXMLradekPOD(lopo).Split(";"c)
                        inDelKur = UBound(awXMLradekPODvst)
                        If inDelKur < 1 Then staBook4 = "" Else staBook4 = awXMLradekPODvst(1)
                        ' Each bookmaker seen for the event is listed, so the cleanup keeps its
                        ' stored rows.
                        staSeznListOddsKey4Delete &= staStEventID & "," & staBook4 & "|"
                        If inDelKur < 2 Then
                            staBookNazev = ""
                        Else
                            staBookNazev = awXMLradekPODvst(2)
                            If staBook4 <> "" Then inPosPipe = FceIndBookma(staBook4, staBookNazev)
                        End If
                        If inDelKur < 3 Then
                            boBookNoAktiv = False
                        Else
                            staPomInfo = awXMLradekPODvst(3)
                            ' boBookNoAktiv is True only when field 3 is present, non-empty and
                            ' not "N" in any case.
                            boBookNoAktiv = Not (staPomInfo = "" OrElse UCase(staPomInfo) = "N")
                        End If

                        ' Either all bookmakers are taken (the form's radio or the caller's
                        ' boVSECH_SaKa), or only those whose code occurs in stSeznBookAktMain as a
                        ' case-insensitive substring.
                        If rabKurzyVsech.Checked OrElse boVSECH_SaKa Then
                            boShowKurzExist = True
                        Else
                            boShowKurzExist = (InStr(stSeznBookAktMain, staBook4, CompareMethod.Text) > 0)
                        End If

                        If boShowKurzExist Then

                            If boVyvojProstr Then
                                staPomDebug = awXMLradekPODvst(0) & ";" & awXMLradekPODvst(1) & _
                                    ";" & awXMLradekPODvst(2) & ";" & awXMLradekPODvst(3)
                            End If

                            ' From field 4 on, each field is a two-character type code followed by
                            ' the odds. A parse failure leaves -1, and that field is skipped.
                            For inNext4ds = 4 To inDelKur
                                staTYPNUM = Mid(awXMLradekPODvst(inNext4ds), 1, 2)
                                staODD_AMO = Mid(awXMLradekPODvst(inNext4ds), 3)
                                FceSingleTryParseOK(staODD_AMO, sgKur1ref, -1)
                                If sgKur1ref < 0 Then
                                    If boVyvojProstr Then Stop
                                    Continue For
                                End If
                                inTypNum = FceAAtoNum(staTYPNUM)
                                If boVyvojProstr Then staPomDebug &= ";" & Replace(FceTypKurText(CType(inTypNum, modKurzyRutiny.ENtk)), " ", "") & "|" & staODD_AMO
                                ' Selection by type number. Up to 35, types from 3 up are kept
                                ' only with Přesné výsledky. Types 178 to 262 are kept only with
                                ' Počet gólů, and 36 to 177 with Konečné výsledky. Above 262
                                ' nothing is kept. Example: type 40 is kept when Konečné výsledky
                                ' is checked.
                                If inTypNum <= 35 Then '<-- 1x2
                                    boZprKurOK = (boZprKur_SCO AndAlso inTypNum >= 3)
                                ElseIf inTypNum >= 178 Then '<-- Od/up
                                    boZprKurOK = (boZprKur_GOL AndAlso inTypNum <= 262)
                                Else '<-- sipky
                                    boZprKurOK = boZprKur_KON
                                End If
                                If Not boZprKurOK Then Continue For
                                ' Slow path: odds collect in arTaKur by type, and the whole
                                ' bookmaker line is written once after this loop. Fast path: one
                                ' wcTabKurBO row per odds, with keys padded to three digits (book
                                ' "ABCD" with type 7 gives "ABCD007" and "007ABCD") and "Y" when
                                ' the odds exceed 1.
                                If boSLOW_Zapis_DoDB Then
                                    arTaKur(inTypNum) = sgKur1ref
                                Else 'rychlý zápis
                                    wcTabKurBO.AddSR()
                                    loDelKurBO = wcTabKurBO.CountSR - 1
                                    wcTabKurBO.SUffic_PR(0, loDelKurBO) = staBook4
                                    wcTabKurBO.SUffic_PR(1, loDelKurBO) = CStr(inTypNum)
                                    wcTabKurBO.SUffic_PR(2, loDelKurBO) = CStr(loDelWcTabZa)
                                    wcTabKurBO.SUffic_PR(3, loDelKurBO) = CStr(sgKur1ref)
                                    wcTabKurBO.SUffic_PR(4, loDelKurBO) = ""
                                    wcTabKurBO.SUffic_PR(5, loDelKurBO) = ""
                                    wcTabKurBO.SUffic_PR(6, loDelKurBO) = staBook4 & Format(inTypNum, "000")
                                    wcTabKurBO.SUffic_PR(7, loDelKurBO) = Format(inTypNum, "000") & staBook4
                                    wcTabKurBO.SUffic_PR(8, loDelKurBO) = IIf(sgKur1ref > 1, "Y", "N")
                                    wcTabKurBO.SUffic_PR(9, loDelKurBO) = "N"
                                End If
                            Next inNext4ds
                            If boVyvojProstr Then staSeznRadekVSTUPxmlKURZYbo &= staPomDebug & vbCrLf
                            If boSLOW_Zapis_DoDB Then
                                ' Writes the bookmaker line, then clears the buffer so the next
                                ' bookmaker starts empty.
                                SubZapisTabOdds(staBook4, staStEventID, "", boBookNoAktiv)
                                SubNullTabOdds()
                            End If
                        End If
                    End If

                Case "E"c 'pokud E
                    staPomDebug = ""
                    If byMODE <> 3 AndAlso boVyvojProstr Then Stop
                    If loID_Aut_List_Match_DOWN <= 0 Or boPRIS_ZAPasEND Or boStopGlobal Then
                        If boReturnListMATCH_DOWN AndAlso loID_Aut_List_Match_DOWN = -9999 Then Continue For
                        loPocSoutRadekBursaIgnor += 1 : Continue For
                    Else
                        loPocSoutRadekBursa += 1
                        awXMLradekPODvst = awXMLradekPOD(lopo).Split(";"c)
                        inDelKur = UBound(awXMLradekPODvst)
                        If inDelKur < 1 Then staExch4 = "" Else staExch4 = awXMLradekPODvst(1)
                        ' Exchange keys use the match idAut, while bookmaker keys use the event
                        ' id.
                        staSeznOddsExchKey4Delete &= CStr(loID_Aut_List_Match_DOWN) & "," & staExch4 & "|"
                        If inDelKur < 2 Then
                            staExchNazev = ""
                        Else
                            staExchNazev = awXMLradekPODvst(2)
                            If staExch4 <> "" Then inPosPipe = FceIndExchan(staExch4, staExchNazev)
                        End If
                        If inDelKur < 3 Then
                            boBookNoAktiv = False
                        Else
                            staPomInfo = awXMLradekPODvst(3)
                            boBookNoAktiv = Not (staPomInfo = "" OrElse UCase(staPomInfo) = "N")
                        End If

                        If rabKurzyVsech.Checked OrElse boVSECH_SaKa Then
                            boShowKurzExist = True
                        Else
                            boShowKurzExist = (InStr(stSeznExchAktMain, staExch4, CompareMethod.Text) > 0)
                        End If

                        If boShowKurzExist Then
                            ' Alias: rows are added to wcTabKurEx, which the slow-path replace
                            ' call reads.
                            Dim wcTabKur As wc_PoleSR = wcTabKurEx
                            If boVyvojProstr Then
                                staPomDebug = awXMLradekPODvst(0) & ";" & awXMLradekPODvst(1) & _
                                    ";" & awXMLradekPODvst(2) & ";" & awXMLradekPODvst(3)
                            End If

                            For inNext4ds = 4 To inDelKur
                                staTYPNUM = Mid(awXMLradekPODvst(inNext4ds), 1, 2)
                                inTypNum = FceAAtoNum(staTYPNUM)
                                If inTypNum <= 35 Then '<-- 1x2
                                    boZprKurOK = (boZprKur_SCO AndAlso inTypNum >= 3)
                                ElseIf inTypNum >= 178 Then '<-- Od/up
                                    boZprKurOK = (boZprKur_GOL AndAlso inTypNum <= 262)
                                Else '<-- sipky
                                    boZprKurOK = boZprKur_KON
                                End If
                                If Not boZprKurOK Then Continue For

                                ' The value after the code holds up to two "odds/amount" levels
                                ' joined by "~". "2.1/150~2.2/40" gives 2.1 and 150, then 2.2 and
                                ' 40; a missing second level gives zeros.
                                aTmpD = Mid(awXMLradekPODvst(inNext4ds), 3).Split("~"c)
                                inDel999 = UBound(aTmpD)
                                If inDel999 < 0 Then
                                    sgKur1exch = 0 : sgAmo1exch = 0
                                    sgKur2exch = 0 : sgAmo2exch = 0
                                Else
                                    SubRozdOddAmo(aTmpD(0), sgKur1exch, sgAmo1exch)
                                    If inDel999 < 1 Then
                                        sgKur2exch = 0 : sgAmo2exch = 0
                                    Else
                                        SubRozdOddAmo(aTmpD(1), sgKur2exch, sgAmo2exch)
                                    End If
                                End If

                                wcTabKur.AddSR()
                                loDelWcTabKurEx = wcTabKur.CountSR - 1
                                'kurzy nad 1.00
                                boZpr0kurz = sgKur1exch > 1 OrElse sgKur2exch > 1
                                ' Column 12 is "Y" when either price exceeds 1, and column 13 is
                                ' empty for boBookNoAktiv, else "N". The currency is always "EUR".
                                wcTabKur.SUffic_PR(0, loDelWcTabKurEx) = staExch4
                                wcTabKur.SUffic_PR(1, loDelWcTabKurEx) = CStr(inTypNum)
                                wcTabKur.SUffic_PR(2, loDelWcTabKurEx) = CStr(loDelWcTabZa)
                                wcTabKur.SUffic_PR(3, loDelWcTabKurEx) = CStr(sgKur1exch)
                                wcTabKur.SUffic_PR(4, loDelWcTabKurEx) = CStr(sgAmo1exch)
                                wcTabKur.SUffic_PR(5, loDelWcTabKurEx) = "EUR"
                                wcTabKur.SUffic_PR(6, loDelWcTabKurEx) = CStr(sgKur2exch)
                                wcTabKur.SUffic_PR(7, loDelWcTabKurEx) = CStr(sgAmo2exch)
                                wcTabKur.SUffic_PR(8, loDelWcTabKurEx) = ""
                                wcTabKur.SUffic_PR(9, loDelWcTabKurEx) = CStr(loID_Aut_List_Match_DOWN)
                                wcTabKur.SUffic_PR(10, loDelWcTabKurEx) = staExch4 & Format(inTypNum, "000")
                                wcTabKur.SUffic_PR(11, loDelWcTabKurEx) = Format(inTypNum, "000") & staExch4
                                wcTabKur.SUffic_PR(12, loDelWcTabKurEx) = IIf(boZpr0kurz, "Y", "N")
                                wcTabKur.SUffic_PR(13, loDelWcTabKurEx) = IIf(boBookNoAktiv, "", "N")
                                If boVyvojProstr Then
                                    staPomDebug &= ";" & Replace(FceTypKurText(CType(inTypNum, modKurzyRutiny.ENtk)), " ", "") & "|" & _
                                                   CStr(sgKur1exch) & "/" & CStr(sgAmo1exch) & "," & _
                                                   CStr(sgKur2exch) & "/" & CStr(sgAmo2exch)
                                End If

                            Next inNext4ds
                            If boVyvojProstr Then staSeznRadekVSTUPxmlKURZYbo &= staPomDebug & vbCrLf
                            wcTabKur = Nothing
                            If boSLOW_Zapis_DoDB Then
                                ' An exchange not yet stored for this match is inserted; otherwise
                                ' its stored group is replaced using the list built at the C line.
                                ' The buffers are then cleared for the next exchange.
                                If InStr(stSeznExch4_TypKurNum_idAutPro1zapas, "|" & staExch4 & ";", CompareMethod.Text) = 0 Then
                                    Call SubInsertOddsExch(loID_Aut_List_Match_DOWN, "dO")
                                Else
                                    Call SubVymazSkupinKurzu_Zapis_OddsExch(wcTabKurEx, staExch4, _
                                                                            loID_Aut_List_Match_DOWN, "dO", _
                                                                            stSeznExch4_TypKurNum_idAutPro1zapas)
                                End If
                                SubWcTabKurBoExINIT()
                            End If
                        End If
                    End If

                ' Unknown line types are skipped outside the development environment.
                Case Else
                    staPomInfo = CStr(Asc(chTypRadku))
                    If boVyvojProstr Then Stop
            End Select
        Next lopo

        If boSLOW_Zapis_DoDB Then

            'vymazání záznamů:
            'ListOdds:
            staSeznInSQL_zapNalezOK = Mid(staSeznInSQL_zapNalezOK, 2)
            ' The first entry of the one-item list is the last match accepted. Its ListOdds rows
            ' returned by the fill query for that event and the current time are deleted when
            ' their bookmaker was not in this download.
            If staSeznInSQL_zapNalezOK <> "" Then
                inPosPipe = InStr(staSeznInSQL_zapNalezOK, "|")
                If inPosPipe = 0 Then
                    If boVyvojProstr Then Stop
                Else
                    staStEventID = Mid(staSeznInSQL_zapNalezOK, 1, inPosPipe - 1)
                    staSeznInSQL_zapNalezOK = Mid(staSeznInSQL_zapNalezOK, inPosPipe + 1)
                    Dim tabListOdds4Delete As New ZalteVikSQLiDataSet.ListOddsDataTable
                    taListOdds.FillByDistinctSaKa4_WhereNotIMPandEQstEventIDandStartTimeUserGTnow(tabListOdds4Delete, _
                                                                                                  staStEventID, Now)
                    For Each rowListOdds As ZalteVikSQLiDataSet.ListOddsRow In tabListOdds4Delete
                        staBook4 = rowListOdds.stSaKa4
                        If InStr(staSeznListOddsKey4Delete, "|" & staStEventID & "," & staBook4 & "|", CompareMethod.Text) = 0 Then
                            Try
                                taListOdds.DeleteQueryWHERE_stEventIdEQandBook4EQ(staStEventID, staBook4)
                            Catch exSQL As Exception
                                If boVyvojProstr Then Stop
                            End Try
                        End If
                    Next
                End If
            End If

            'OddsExch:
            staSeznNemSQL_zapNalez = Mid(staSeznNemSQL_zapNalez, 2)
            ' The same cleanup for OddsExch, keyed by the last accepted match's idAut; exchanges
            ' missing from this download lose their stored rows.
            If staSeznNemSQL_zapNalez <> "" Then
                inPosPipe = InStr(staSeznNemSQL_zapNalez, "|")
                If inPosPipe = 0 Then
                    If boVyvojProstr Then Stop
                Else
                    staPomInfo = Mid(staSeznNemSQL_zapNalez, 1, inPosPipe - 1)
                    staSeznNemSQL_zapNalez = Mid(staSeznNemSQL_zapNalez, inPosPipe + 1)
                    ' A non-numeric id skips the exchange cleanup.
                    If Not FceLongTryParseOK(staPomInfo, loID_Aut_List_Match_DOWN, 0) Then
                        If boVyvojProstr Then Stop
                    Else
                        Dim tabOddsExch4Delete As New ZalteVikSQLiDataSet.OddsExchDataTable
                        taOddsExch.FillByDistinctExch4_WhereNotIMPandEQidAutListMatchAndStartTimeUserGTnow(tabOddsExch4Delete, _
                                                                                                           loID_Aut_List_Match_DOWN, Now)
                        For Each rowOddsExch As ZalteVikSQLiDataSet.OddsExchRow In tabOddsExch4Delete
                            staExch4 = rowOddsExch.stExch4
                            If InStr(staSeznOddsExchKey4Delete, "|" & CStr(loID_Aut_List_Match_DOWN) & "," & staExch4 & "|", CompareMethod.Text) = 0 Then
                                Try
                                    taOddsExch.DeleteQueryWHERE_idAutListMatchEQandExch4EQ( _
                                        loID_Aut_List_Match_DOWN, staExch4)
                                Catch exSQL As Exception
                                    If boVyvojProstr Then Stop
                                End Try
                            End If
                        Next
                    End If
                End If
            End If

            staExch4 = "???"
            staSeznOddsExchKey4Delete &= CStr(loID_Aut_List_Match_DOWN) & "," & staExch4 & "|"

            ' Next-matches mode leaves the bar on the shared match count; otherwise it is reset.
            If PRG_BAR IsNot Nothing Then
                If boPRIS_ZAPASY Then
                    PRG_BAR.Value = Min(loPRIS_ZAPASY_ZprBACK, loPRIS_ZAPASY_PocBACK)
                Else
                    PRG_BAR.Value = 0
                End If
            End If
            Application.DoEvents()
        End If

        ' The summary appears only for a slow run that is not next-matches, not stopped and not
        ' targeted. It lists inserted, failed and existing matches and the processed and ignored
        ' line counts.
        If boSLOW_Zapis_DoDB AndAlso (Not boPRIS_ZAPASY And Not boStopGlobal And Not boReturnListMATCH_DOWN) Then

            Dim staNotZapaNotFound As String = ""
            If loPocZapDoplOK > 0 Or loPocZapDoplErr > 0 Then
                staNotZapaNotFound &= IIf(loPocZapDoplOK = 0, "", ", " & CStr(loPocZapDoplOK) & " x OK")
                staNotZapaNotFound &= IIf(loPocZapDoplErr = 0, "", ", " & CStr(loPocZapDoplErr) & " x Err")
                staNotZapaNotFound = vbCrLf & UCase(FceTextJA("Seznam")) & " " & UCase(FceTextJA("zápasů")) & " - " & _
                                     FceTextJA("DOPLNĚNO ZÁPASŮ") & " : " & Mid(staNotZapaNotFound, 3) & vbCrLf & _
                                     Replace(staSeznZapDopl, "|", vbCrLf)
            End If
            Dim staNotZapaExist As String = ""
            If loPocZapZpr > 0 Then
                staNotZapaExist &= IIf(loPocZapZpr = 0, "", ", " & CStr(loPocZapZpr) & " x OK")
                staNotZapaExist = vbCrLf & UCase(FceTextJA("Seznam")) & " " & UCase(FceTextJA("zápasů")) & " - " & _
                    FceTextJA("EXISTUJÍCÍ ZÁPASY") & " : " & Mid(staNotZapaExist, 3) & vbCrLf & Replace(staZapasyNEMinSQL, "|", vbCrLf)
            End If
            Dim staIngor As String = ""
            If loPocZapIgnor > 0 Then staIngor = CStr(loPocZapIgnor) & " " & FceTextJA("ZÁPASŮ IGNOROVÁNO")

            Dim staReturn As String = FceTextJA("Sázkové kanceláře") & " : " & CStr(loPocSoutRadekZpr) & " " & _
                FceTextJA("ŘÁDKŮ ZPRACOVÁNO")
            If loPocSoutRadekIgnor > 0 Then staReturn &= ", " & CStr(loPocSoutRadekIgnor) & " " & FceTextJA("ŘÁDKŮ IGNOROVÁNO")
            staReturn &= vbCrLf
            Dim staReturnBursa As String = FceTextJA("Sázkařské burzy") & " : " & CStr(loPocSoutRadekBursa) & " " & _
                FceTextJA("ŘÁDKŮ ZPRACOVÁNO")
            If loPocSoutRadekBursaIgnor > 0 Then staReturnBursa &= ", " & CStr(loPocSoutRadekBursaIgnor) & " " & FceTextJA("ŘÁDKŮ IGNOROVÁNO")
            staReturnBursa &= vbCrLf

            'END:
            Call SubWcTabKurBoExZRUS()
            MsgBox(UCase(FceTextJA("Konec")) & " " & FceTextJA("Downloadu") & " " & vbCrLf & _
                   "( " & stPOPISfile_DOWN & " )" & vbCrLf & staNotZapaNotFound & staNotZapaExist & vbCrLf & _
                   staReturn & staReturnBursa, MsgBoxStyle.Information)
        End If

        ' Reached whenever the loop ends, so 0 is also returned after a stop inside the loop.
        Return 0

    End Function

    ''' <summary>
    ''' Splits "odds/amount" at the first slash: "2.1/150" gives 2.1 and 150, and "2.1" gives 2.1
    ''' and 0. Unparsable parts become 0.
    ''' </summary>
    Private Sub SubRozdOddAmo(ByVal stODD_AMO As String, ByRef sgODD As Single, ByRef sgAMO As Single)
        Dim byPosLom As Byte = InStr(stODD_AMO, "/")
        If byPosLom = 0 Then
            sgAMO = 0
            If Not FceSingleTryParseOK(stODD_AMO, sgODD, 0) Then If boVyvojProstr Then Stop
        Else
            If Not FceSingleTryParseOK(Mid(stODD_AMO, 1, byPosLom - 1), sgODD, 0) Then If boVyvojProstr Then Stop
            If Not FceSingleTryParseOK(Mid(stODD_AMO, byPosLom + 1), sgAMO, 0) Then If boVyvojProstr Then Stop
        End If
    End Sub

    Private Sub txtDownZapasyOdHH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDownZapasyOdHH.TextChanged

        If Not boFormLoaded Then Exit Sub

    End Sub

    ''' <summary>
    ''' Hours up to 9999 are accepted because values of 24 and above mean later days. On failure
    ''' e.Cancel keeps focus in the box and the text is replaced with the returned staPoznam.
    ''' </summary>
    Private Sub txtDownZapasyOdHH_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdHH.Validating

        Dim inDOWNzapasy_OdHH As Integer, staPoznam As String = ""
        If Not FceTextBox_NumCharIntOdDoOK(sender, stTitleZalteVikDown, 0, 9999, inDOWNzapasy_OdHH, staPoznam) Then
            e.Cancel = True
            CType(sender, TextBox).Text = staPoznam '<-- zrušit text
        End If

    End Sub

    Private Sub txtDownZapasyOdMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDownZapasyOdMM.TextChanged

        If Not boFormLoaded Then Exit Sub

    End Sub

    ''' <summary>
    ''' Minutes must be 0 to 59; on failure focus stays and the text is replaced the same way.
    ''' </summary>
    Private Sub txtDownZapasyOdMM_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDownZapasyOdMM.Validating

        Dim inDOWNzapasy_OdHH As Integer, staPoznam As String = ""
        If Not FceTextBox_NumCharIntOdDoOK(sender, stTitleZalteVikDown, 0, 59, inDOWNzapasy_OdHH, staPoznam) Then
            e.Cancel = True
            CType(sender, TextBox).Text = staPoznam '<-- zrušit text
        End If

    End Sub

    ''' <summary>
    ''' The spin control rests at 1: up makes 2 and down makes 0, each shifting the time by 15
    ''' minutes, then Value is set back to 1. The reset raises ValueChanged again with 1, which
    ''' changes nothing, and with the range 0 to 2 both arrows stay usable.
    ''' </summary>
    Private Sub numDownZapasyOd15minUpDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDownZapasyOd15minUpDo.ValueChanged

        ' Ensure that the control has been initialized. 
        If Not boFormLoaded Then Exit Sub

        With numDownZapasyOd15minUpDo
            If .Value = 2 Then
                SubCasAdd(15)
            ElseIf .Value = 0 Then
                SubCasAdd(-15)
            End If
            .Value = 1
        End With

    End Sub

    ''' <summary>
    ''' Same resting-at-1 scheme with one-minute steps.
    ''' </summary>
    Private Sub numDownZapasyOd1minUpDo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDownZapasyOd1minUpDo.ValueChanged

        ' Ensure that the control has been initialized. 
        If Not boFormLoaded Then Exit Sub

        With numDownZapasyOd1minUpDo
            If .Value = 2 Then
                SubCasAdd(1)
            ElseIf .Value = 0 Then
                SubCasAdd(-1)
            End If
            .Value = 1
        End With

    End Sub

    ''' <summary>
    ''' Adds minutes within one day: 23:50 + 15 = 1445, which wraps to 5, giving 00:05; 00:05 - 15 =
    ''' -10, which wraps to 1430, giving 23:50. The day is left to
    ''' SubDatCasGMT_OdDo_FromHHMM_DelkaInt, and unparsable boxes count as 0.
    ''' </summary>
    Private Sub SubCasAdd(ByVal inDIF_MIN As Integer)

        Dim inMinCasAkt, inHH, inMM As Integer
        FceIntegerTryParseOK(txtDownZapasyOdHH.Text, inHH, 0)
        FceIntegerTryParseOK(txtDownZapasyOdMM.Text, inMM, 0)
        inMinCasAkt = inHH * 60 + inMM + inDIF_MIN
        If inMinCasAkt >= 24 * 60 Then
            inMinCasAkt -= 24 * 60
        ElseIf inMinCasAkt < 0 Then
            inMinCasAkt += 24 * 60
        End If
        inHH = inMinCasAkt \ 60
        inMM = inMinCasAkt - 60 * inHH

        txtDownZapasyOdHH.Text = Format(inHH, "00")
        txtDownZapasyOdMM.Text = Format(inMM, "00")

    End Sub

End Class
