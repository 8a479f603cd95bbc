Partial Public Class frmZalteVikDownSuBe
    Inherits System.Windows.Forms.Form


    Private Sub frmZalteVikDownSuBe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Out flags filled by FceFillCombo__IndexDown. boCHYBA selects the error message, and
        ' boNOPAIR decides whether the competition combo gets locked.
        Dim boCHYBA As Boolean
        Dim boNOPAIR As Boolean

        ' Clears the shared stop flag and disables Stop, so a stop request left from an earlier
        ' run cannot cancel this one.
        boStopGlobal = False
        butStop.Enabled = False

        boFormLoaded = False


        ' Shows a progress caption. DoEvents lets the label repaint before the work below runs on
        ' the UI thread.
        labProbiha.Text = FceTextJA("Aktivace") & " - " & FceTextJA("Internetové připojení").ToUpper & " ..."
        System.Windows.Forms.Application.DoEvents()

        Dim boKOMUPAKsaka As Boolean
        Dim stNADPISdownBODSB As String


        ' Shared caption prefix, reused by the title in both branches below.
        Dim stVyrazNadpisovyOUTPUTTEXT As String = FceTextJA("Výpočet") & " " & FceTextJA("jistých sázek") & " "


        '-------------------------------------------------------------------------------
        ''NADPIS - OUTPUT-engWin

        boKOMUPAKsaka = (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypZapasySouteze) Or _
                        (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy) Or _
                        (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas)

        ' boKOMUPAKsaka is True for the three download modes. Their title names the download
        ' source chosen by frmZalteVikDown.enKurzyDowSlowTurboAkt and adds "-TURBO" in TURBO mode.
        ' It then appends the compute prefix and the scope: match, competition, or next matches.
        If boKOMUPAKsaka Then

            Me.Text = String.Concat( _
                      FceTextJA("Download") & " ", _
                      FceTextJA("kurzů"), _
                      " - ", _
                      FceTextJA("ze serveru"), _
                      " : ", _
                      IIf(frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter, "www.SportsPunter.com", "www.ZalteVik.example" & _
                      IIf(frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, "-TURBO", "")), _
                      " + ", _
                      stVyrazNadpisovyOUTPUTTEXT, _
                      IIf(enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas, FceTextJA("pro zápas"), IIf(enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypZapasySouteze, FceTextJA("pro soutěž"), FceTextJA("pro příští zápasy"))), _
                      " ...")

        Else

            ' Compute-only modes get a title without the download part. Any other mode value falls
            ' to the bare prefix.
            Select Case enBODSB_RezimZapSout
                Case enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas
                    Me.Text = stVyrazNadpisovyOUTPUTTEXT & FceTextJA("pro zápas") & " ..."
                Case enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy
                    Me.Text = stVyrazNadpisovyOUTPUTTEXT & FceTextJA("pro příští zápasy") & " ..."
                Case enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze
                    Me.Text = stVyrazNadpisovyOUTPUTTEXT & FceTextJA("pro soutěž") & " ..."
                Case Else
                    Me.Text = stVyrazNadpisovyOUTPUTTEXT & " ..."
            End Select

        End If

        '-------------------------------------------------------------------------------

        stTitleZalteVikDownSuBe = FceTextJA("Download") & " " & FceTextJA("kurzů")


        '----------------------------------------------------------------------------

        labPopisSouteze.Text = FceTextJA("Popis soutěže") & " : "

        labPopisZapasu.Text = FceTextJA("Popis zápasu") & " : "
        labPristiZapasy.Text = FceTextJA("Příští zápasy") & " : "

        ' UCase makes the localized word for "from" stand out in the start-time label.
        lblDownZapasyOD.Text = FceTextJA("Příští zápasy") & " " & UCase(FceTextJA("od")) & " : "

        txtPopisZapasu.Text = stBODSB_PopisZapasu

        stNADPISdownBODSB = FceTextJA("Výpočet") & " " & FceTextJA("jistých sázek")
        GroupBoxVYPOCET.Text = stNADPISdownBODSB
        ' FceStr1charToUpZbPass is applied to the localized word for "only", which starts the
        ' compute-only button caption.
        butJenVypocet.Text = FceStr1charToUpZbPass(FceTextJA("jen")) & " " & stNADPISdownBODSB


        ' The two radio captions start with "download odds" in download modes and with the compute
        ' caption otherwise. This keeps them consistent with the mode chosen above.
        Dim stTxtZaDolovym As String
        If boKOMUPAKsaka Then
            stTxtZaDolovym = FceTextJA("Download") & " " & FceTextJA("kurzů")
        Else
            stTxtZaDolovym = stNADPISdownBODSB
        End If


        '-------------------------------------------------

        rabKurzyJenAkt.Text = stTxtZaDolovym & " - " & UCase(FceTextJA("jen aktivní")) & " " & FceTextJA("Sázkové kanceláře")
        rabKurzyVsech.Text = stTxtZaDolovym & " - " & UCase(FceTextJA("všechny")) & " " & FceTextJA("Sázkové kanceláře")


        ' In Windows Forms a single & marks a mnemonic key, so "&&" is needed to display a literal
        ' ampersand in the button caption.
        butDownload_CalcSureBets.Text = FceTextJA("Download") & " && " & stNADPISdownBODSB


        '------------------------------------------------------------------

        rabKurzyJenAkt.Checked = boBODSB_VYBERjenAKTsaka
        ' Derived from the same field as the line above, so exactly one of the two radio buttons
        ' starts checked.
        rabKurzyVsech.Checked = Not (boBODSB_VYBERjenAKTsaka)
        chkSkupKurKon.Checked = boBODSB_SkupKurKon
        chkSkupKurSco.Checked = boBODSB_SkupKurSco

        optKOMBjenKLAS.Checked = boBODSB_KOMBjenKLAS
        optKOMBvyznHand.Checked = boBODSB_KOMBvyznHand
        optKOMBvcetHand.Checked = boBODSB_KOMBvcetHand

        '-------


        Select Case enEXCH01nA_nabidky_BLfrm
            Case enEXCH01nA_Nabidky_BLtyp.enEXCH0_jenNabidkyBAC
                optEXCH0_jenNabidkyBAC.Checked = True
            Case enEXCH01nA_Nabidky_BLtyp.enEXCHn_pouzNabidek_BL
                optEXCHn_pouzNabidek_BL.Checked = True
            Case enEXCH01nA_Nabidky_BLtyp.enEXCHa_vcetNabidek_BL
                optEXCHa_vcetNabidek_BL.Checked = True
            Case Else
                ' The Case Else branch covers enEXCH1 and any value not listed, so
                ' optEXCH1_pouzNabidka_BL is the fallback selection.
                optEXCH1_pouzNabidka_BL.Checked = True
        End Select


        GroupBoxEXCH.Text = " " & FceTextJA("Sázkařské burzy") & " : "
        optEXCH0_jenNabidkyBAC.Text = FceTextJA("jen").ToUpper & " " & FceTextJA("nabídky") & " BAC, LAY"
        ' In English only, five spaces are inserted before the "->B, ->L" suffix. Other languages
        ' get an empty string there.
        optEXCH1_pouzNabidka_BL.Text = _
           "+1 " & FceTextJA("POUŽITELNÁ nabídka") & _
             IIf(enJazykAkt <> enJazyk.enJazykEN, "", "     ") & " ->B, ->L"
        optEXCHn_pouzNabidek_BL.Text = "+n " & FceTextJA("POUŽITELNÝCH nabídek") & " ->B, ->L"
        optEXCHa_vcetNabidek_BL.Text = FceTextJA("VČETNĚ VŠECH nabídek") & " ->B,->L"


        '-------

        GroupBoxVYBER.Text = " " & FceTextJA("Výběr") & " " & FceTextJA("kurzů") & " : "
        chkSkupKurKon.Text = FceTextJA("Konečné výsledky")
        chkSkupKurSco.Text = FceTextJA("Přesné výsledky")

        ' Without a PROFI licence (boProfi False), the goals checkbox caption gains a localized
        ' "only PROFI" suffix. The checkbox is also disabled on the next line.
        chkSkupKurGol.Text = FceTextJA("Počet gólů") & IIf(boProfi = False, " " & FceTextJA("jen") & " PROFI", "")


        chkSkupKurGol.Enabled = boProfi


        GroupBoxKOMB.Text = FceTextJA("Kombinace sázek") & " :"
        optKOMBjenKLAS.Text = FceTextJA("JEN (1X2) KLASICKÉ") & " ..."

        ' The padding before the handicap wording differs by language: eight spaces for CZ, two
        ' for DE, three for EN. Any other language leaves the caption as it was.
        Select Case enJazykAkt
            Case enJazyk.enJazykCZ
                optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper & _
                                       "        " & FceTextJA("s handicapy")
            Case enJazyk.enJazykDE
                optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper & _
                                       "  " & FceTextJA("s handicapy")
            Case enJazyk.enJazykEN
                optKOMBvyznHand.Text = "+ " & FceTextJA("významné").ToUpper & _
                                       "   " & FceTextJA("s handicapy")
        End Select

        optKOMBvcetHand.Text = FceTextJA("VČETNĚ handicapů") & " (" & FceTextJA("všechny").ToUpper & ")"


        '-----
        FceInitNames_StatesLeaguesTeams( _
        Mid(stBODSB_Spo3Sta3Sou5Wom3, 1, 3) = "HOC", enJazykAkt)


        cmbPopisSouteze.Enabled = True
        ' On a False result the combo is emptied, and a critical message appears only when boCHYBA
        ' was raised. On success, a preset competition code with boNOPAIR False locks the combo so
        ' the user cannot pick another competition.
        If FceFillCombo__IndexDown( _
           cmbPopisSouteze, stBODSB_Spo3Sta3Sou5Wom3, boCHYBA, boNOPAIR) = False Then

            cmbPopisSouteze.Items.Clear()
            If boCHYBA Then
                MsgBox(FceTextJA("NEÚSPĚŠNÝ DOWNLOAD") & " / " & FceTextJA("Internetové připojení").ToUpper & " !!!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End If

        Else

            If ((stBODSB_Spo3Sta3Sou5Wom3 <> "") And (boNOPAIR = False)) Then
                cmbPopisSouteze.Enabled = False
            End If
        End If

        '-----------------------------------------------------------------------------

        labProbiha.Text = ""
        System.Windows.Forms.Application.DoEvents()

        ' Passes the full Date range as both bounds and stores the result string for this form.
        stSeznStEventID_idAutBODSB = FceSeznListMatch(Date.MinValue, Date.MaxValue)

        ' Set last, so SelectedIndexChanged reacts only after every control has been filled.
        boFormLoaded = True
    End Sub


    ''' <summary>
    ''' Runs once the form is displayed, after Load. From the mode it picks which controls are
    ''' visible and which button starts the run, then positions the match or next-match controls
    ''' through SubShowPopisZapasuOrPristiZapasyCMB. Modes not listed change nothing here.
    ''' </summary>
    Private Sub frmZalteVikDownSuBe_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown


        Select Case enBODSB_RezimZapSout

            ' Single-match modes: "only one match" is shown checked and locked, and the match and
            ' competition fields are read-only.
            Case enBODSB_RezimZapSoutTyp.enBODSB_DownVypJedinyZapas, _
                 enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas

                chkJen1zapas.Visible = True
                chkJen1zapas.Checked = True
                chkJen1zapas.Enabled = False

                butJenVypocet.Visible = True
                boJenVypocet = (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypJedinyZapas)
                butJenVypocet.Visible = boJenVypocet
                butDownload_CalcSureBets.Visible = Not (boJenVypocet)
                SubShowPopisZapasuOrPristiZapasyCMB(False, True)

                txtPopisZapasu.Enabled = False
                cmbPopisSouteze.Enabled = False


            ' Next-match modes hide the match description and show the time-span controls. Both
            ' descriptive inputs end up disabled.
            Case enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy, _
                 enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy

                labPopisZapasu.Visible = False
                txtPopisZapasu.Visible = False
                chkJen1zapas.Visible = False

                boJenVypocet = (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy)
                butJenVypocet.Visible = boJenVypocet
                butDownload_CalcSureBets.Visible = Not (boJenVypocet)

                SubShowPopisZapasuOrPristiZapasyCMB(True, False)
                txtPopisZapasu.Enabled = False
                cmbPopisSouteze.Enabled = False


            ' Competition modes show both the competition combo and the time-span controls.
            ' cmbPopisSouteze keeps whatever enabled state Load gave it.
            Case enBODSB_RezimZapSoutTyp.enBODSB_DownVypZapasySouteze, _
                 enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze

                chkJen1zapas.Visible = False

                boJenVypocet = (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypZapasySouteze)
                butJenVypocet.Visible = boJenVypocet
                butDownload_CalcSureBets.Visible = Not (boJenVypocet)

                SubShowPopisZapasuOrPristiZapasyCMB(True, True)
                txtPopisZapasu.Enabled = False
        End Select

    End Sub


    ''' <summary>
    ''' boPRISTI_ZAPASY shows the start-time and time-span controls and hides the match description.
    ''' boPRO_1SOUT is passed on to the time-span list to widen its choices. Visibility of the
    ''' competition row depends only on the mode field, not on the parameters.
    ''' </summary>
    Private Sub SubShowPopisZapasuOrPristiZapasyCMB( _
                boPRISTI_ZAPASY As Boolean, _
                boPRO_1SOUT As Boolean)

        Dim shTopPROzapas As Int16
        Dim shTopPROzapSout As Int16

        Dim dtDowZapasyOd As Date
        Dim stCasDowZapasyOd As String


        shTopPROzapas = labPopisZapasu.Top
        ' All time controls sit on the match-description row by default. In next-match modes the
        ' competition row is hidden, so they move to the midpoint of the two rows. For example,
        ' tops of 81 and 40 give 60.5, and assigning to Int16 rounds to even, giving 60.
        shTopPROzapSout = shTopPROzapas

        If ((enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy) Or _
           (enBODSB_RezimZapSout = enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy)) Then
            shTopPROzapSout = (labPopisZapasu.Top + labPopisSouteze.Top) / 2
        End If

        '------------------------------
        labPopisSouteze.Visible = ((enBODSB_RezimZapSout <> enBODSB_RezimZapSoutTyp.enBODSB_DownVypPristiZapasy) And _
                                   (enBODSB_RezimZapSout <> enBODSB_RezimZapSoutTyp.enBODSB_VypPristiZapasy))
        ' The competition combo always follows the visibility of its label.
        cmbPopisSouteze.Visible = labPopisSouteze.Visible


        labPopisZapasu.Visible = Not (boPRISTI_ZAPASY)
        txtPopisZapasu.Visible = Not (boPRISTI_ZAPASY)

        '----------------------------------------------
        lblDownZapasyOD.Visible = boPRISTI_ZAPASY
        lblDownZapasyOD.Top = shTopPROzapSout

        txtDownZapasyOdHH.Visible = boPRISTI_ZAPASY
        txtDownZapasyOdHH.Top = shTopPROzapSout

        lblCasDvoj.Visible = boPRISTI_ZAPASY
        lblCasDvoj.Top = shTopPROzapSout

        txtDownZapasyOdMM.Visible = boPRISTI_ZAPASY
        txtDownZapasyOdMM.Top = shTopPROzapSout

        numDownZapasyOd1minUpDo.Visible = boPRISTI_ZAPASY
        numDownZapasyOd1minUpDo.Top = shTopPROzapSout

        numDownZapasyOd15minUpDo.Visible = boPRISTI_ZAPASY
        numDownZapasyOd15minUpDo.Top = shTopPROzapSout

        '------------------------

        labPristiZapasy.Top = shTopPROzapSout
        cmbPristiZapasy.Visible = boPRISTI_ZAPASY
        cmbPristiZapasy.Top = shTopPROzapSout

        ' The list of spans is rebuilt on every call, which discards any earlier selection and
        ' selects 1 hour again.
        If boPRISTI_ZAPASY Then
            SubFillComboBox_PristiZapasy(cmbPristiZapasy, boPRO_1SOUT, boProfi)
        End If

        ' The default start is 20 minutes from now, formatted as 24-hour "HH:mm" and split by
        ' position. For example, 23:50 becomes "00:10", giving "00" and "10". The date part is
        ' dropped, so a start that crosses midnight keeps only its clock time. The boxes are filled
        ' in every mode, because hidden boxes still validate when the dialog closes.
        dtDowZapasyOd = Now() + TimeSpan.FromMinutes(20)
        stCasDowZapasyOd = Format(dtDowZapasyOd, "HH:mm")
        txtDownZapasyOdHH.Text = Mid(stCasDowZapasyOd, 1, 2)
        txtDownZapasyOdMM.Text = Mid(stCasDowZapasyOd, 4, 2)


    End Sub

    ''' <summary>
    ''' Fills the time-span combo with choices widened by licence and scope. Item position always
    ''' equals the index passed to FceCmbPristiZapasy_IndToText, which lets FceCmbIndToTimeSpan read
    ''' the span straight from SelectedIndex.
    ''' </summary>
    Public Sub SubFillComboBox_PristiZapasy( _
                  ByRef cmbPRISTI_ZAPASY As ComboBox, _
                  boPRO_1SOUTEZ As Boolean, _
                  bo_PROFI As Boolean)

        Dim byTYP As Byte

        ' byTYP is 0 for neither flag, 1 for PROFI only, 2 for one competition only, and 3 for
        ' both.
        If ((boPRO_1SOUTEZ = False) And (bo_PROFI = False)) Then

            byTYP = 0

        ElseIf ((boPRO_1SOUTEZ = False) And (bo_PROFI = True)) Then

            byTYP = 1

        ElseIf ((boPRO_1SOUTEZ = True) And (bo_PROFI = False)) Then

            byTYP = 2

        ElseIf ((boPRO_1SOUTEZ = True) And (bo_PROFI = True)) Then

            byTYP = 3

        End If

        ' boVyvojProstr forces 4. PROFI together with one competition then forces 5, overriding
        ' it. Both values are at least 3, so they receive the full list.
        If boVyvojProstr = True Then byTYP = 4

        If (bo_PROFI = True) And
            (boPRO_1SOUTEZ = True) Then byTYP = 5

        ' Counts that follow: type 0 gets 5 items (up to 2 hours), type 1 gets 19 (up to 1.5
        ' days), type 2 gets 22 (up to 3 days), and type 3 or more gets all 25, ending with "all".
        With cmbPRISTI_ZAPASY

            .Items.Clear()

            .Items.Add(FceCmbPristiZapasy_IndToText(0)) 'minut15
            .Items.Add(FceCmbPristiZapasy_IndToText(1)) 'minut30
            .Items.Add(FceCmbPristiZapasy_IndToText(2)) 'minut45
            .Items.Add(FceCmbPristiZapasy_IndToText(3)) 'hodina1

            '------------------------------------------------------------
            .SelectedIndex = 3
            '------------------------------------------------------------

            .Items.Add(FceCmbPristiZapasy_IndToText(4)) 'hodin2

            If byTYP >= 1 Then

                .Items.Add(FceCmbPristiZapasy_IndToText(5)) 'hodin3
                .Items.Add(FceCmbPristiZapasy_IndToText(6)) 'hodin4
                .Items.Add(FceCmbPristiZapasy_IndToText(7)) 'hodin5
                .Items.Add(FceCmbPristiZapasy_IndToText(8)) 'hodin6
                .Items.Add(FceCmbPristiZapasy_IndToText(9)) 'hodin7
                .Items.Add(FceCmbPristiZapasy_IndToText(10)) 'hodin8
                .Items.Add(FceCmbPristiZapasy_IndToText(11)) 'hodin9
                .Items.Add(FceCmbPristiZapasy_IndToText(12)) 'hodin10
                .Items.Add(FceCmbPristiZapasy_IndToText(13)) 'hodin11
                .Items.Add(FceCmbPristiZapasy_IndToText(14)) 'hodin12

                .Items.Add(FceCmbPristiZapasy_IndToText(15)) 'hodin15
                .Items.Add(FceCmbPristiZapasy_IndToText(16)) 'hodin18

                .Items.Add(FceCmbPristiZapasy_IndToText(17)) 'den1
                .Items.Add(FceCmbPristiZapasy_IndToText(18)) 'den1.5

            End If

            If byTYP >= 2 Then

                .Items.Add(FceCmbPristiZapasy_IndToText(19)) 'den2
                .Items.Add(FceCmbPristiZapasy_IndToText(20)) 'den2.5
                .Items.Add(FceCmbPristiZapasy_IndToText(21)) 'den3

            End If

            If byTYP >= 3 Then

                .Items.Add(FceCmbPristiZapasy_IndToText(22)) 'den3.5
                .Items.Add(FceCmbPristiZapasy_IndToText(23)) 'den4
                .Items.Add(FceCmbPristiZapasy_IndToText(24)) 'vse

            End If
        End With


    End Sub


    ''' <summary>
    ''' Builds the caption for a span index in Czech, then translates it word by word for English or
    ''' German. Index 24 and any out-of-range index give the "all" caption.
    ''' </summary>
    Public Function FceCmbPristiZapasy_IndToText(shIND As Int16) As String

        Dim stVratka As String
        Dim stVystup As String


        Select Case shIND

            Case 0
                stVratka = "15 minut"
            Case 1
                stVratka = "30 minut"
            Case 2
                stVratka = "45 minut"
            Case 3
                stVratka = "1 hodina"
            Case 4
                stVratka = "2 hodiny"
            Case 5
                stVratka = "3 hodiny"
            Case 6
                stVratka = "4 hodiny"
            Case 7
                stVratka = "5 hodin"
            Case 8
                stVratka = "6 hodin"
            Case 9
                stVratka = "7 hodin"
            Case 10
                stVratka = "8 hodin"
            Case 11
                stVratka = "9 hodin"
            Case 12
                stVratka = "10 hodin"
            Case 13
                stVratka = "11 hodin"
            Case 14
                stVratka = "12 hodin"

            Case 15
                stVratka = "15 hodin"
            Case 16
                stVratka = "18 hodin"

            Case 17
                stVratka = "1 den"
            Case 18
                stVratka = "1.5 dne"

            Case 19
                stVratka = "2 dny"
            Case 20
                stVratka = "2.5 dne"
            Case 21
                stVratka = "3 dny"

            Case 22
                stVratka = "3.5 dne"
            Case 23
                stVratka = "4 dny"

            Case Else
                stVratka = "vše"
        End Select


        '------------------------------------------------------------------

        If enJazykAkt = enJazyk.enJazykEN Then

            ' Replacement order matters. "hodiny" and "hodina" must be replaced before "hodin",
            ' which is a prefix of both; otherwise "2 hodiny" would become "2 hoursy". The day
            ' forms include the leading space, so "1.5 dne" traces to "1.5 day" in English.
            stVystup = Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(stVratka, _
                       " den", " day"), _
                       " dne", " day"), _
                       " dny", " days"), _
                       "hodiny", "hours"), _
                       "hodina", "hour"), _
                       "hodin", "hours"), _
                       "minut", "minutes"), _
                       "vše", "all")

        ElseIf enJazykAkt = enJazyk.enJazykDE Then 'DE

            stVystup = Replace(Replace(Replace(Replace(Replace(Replace(Replace(Replace(stVratka, _
                       " den", " Tag"), _
                       " dne", " Tage"), _
                       " dny", " Tage"), _
                       "hodiny", "Stunden"), _
                       "hodina", "Stunde"), _
                       "hodin", "Stunden"), _
                       "minut", "Minuten"), _
                       "vše", "alles")

        Else
            ' Czech and any other language keep the Czech text unchanged.
            stVystup = stVratka

        End If

        '------------------------------------------------------------------

        FceCmbPristiZapasy_IndToText = stVystup


    End Function

    ''' <summary>
    ''' Maps the selected position back to the span that matches the caption built by
    ''' FceCmbPristiZapasy_IndToText for the same index. Index 24, and -1 when nothing is selected,
    ''' both return 999 days.
    ''' </summary>
    Public Function FceCmbIndToTimeSpan(ByRef cmbPRISTI_ZAPASY As ComboBox) As TimeSpan

        Select Case cmbPRISTI_ZAPASY.SelectedIndex

            Case 0
                Return TimeSpan.FromMinutes(15)
            Case 1
                Return TimeSpan.FromMinutes(30)
            Case 2
                Return TimeSpan.FromMinutes(45)

            Case 3
                Return TimeSpan.FromHours(1)
            Case 4
                Return TimeSpan.FromHours(2)
            Case 5
                Return TimeSpan.FromHours(3)
            Case 6
                Return TimeSpan.FromHours(4)
            Case 7
                Return TimeSpan.FromHours(5)
            Case 8
                Return TimeSpan.FromHours(6)
            Case 9
                Return TimeSpan.FromHours(7)
            Case 10
                Return TimeSpan.FromHours(8)
            Case 11
                Return TimeSpan.FromHours(9)
            Case 12
                Return TimeSpan.FromHours(10)
            Case 13
                Return TimeSpan.FromHours(11)
            Case 14
                Return TimeSpan.FromHours(12)

            Case 15
                Return TimeSpan.FromHours(15)
            Case 16
                Return TimeSpan.FromHours(18)

            Case 17
                Return TimeSpan.FromDays(1)
            Case 18
                Return TimeSpan.FromDays(1.5)

            Case 19
                Return TimeSpan.FromDays(2)
            Case 20
                Return TimeSpan.FromDays(2.5)
            Case 21
                Return TimeSpan.FromDays(3)

            Case 22
                Return TimeSpan.FromDays(3.5)
            Case 23
                Return TimeSpan.FromDays(4)

            Case Else
                Return TimeSpan.FromDays(999)
        End Select

    End Function

    Private Sub cmbPopisSouteze_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPopisSouteze.SelectedIndexChanged
        ' Ignores changes raised while Load is still filling the combo.
        If boFormLoaded = False Then
            Return
        End If


    End Sub


    ''' <summary>
    ''' SelectionChangeCommitted fires only for a user's choice, not for SelectedIndex set in code.
    ''' After a pick, focus moves to the download-and-compute button.
    ''' </summary>
    Private Sub cmbPopisSouteze_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbPopisSouteze.SelectionChangeCommitted

        butDownload_CalcSureBets.Focus()

    End Sub

    ''' <summary>
    ''' Same focus move after the user picks a time span.
    ''' </summary>
    Private Sub cmbPristiZapasy_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbPristiZapasy.SelectionChangeCommitted

        butDownload_CalcSureBets.Focus()

    End Sub

End Class
