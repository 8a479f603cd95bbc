Option Compare Text

Partial Public Class frmMDIparent
    Inherits System.Windows.Forms.Form

#Region "additional sub for menu and internet connection"

#End Region


#Region "Sub a fce k menu"
    '----------------TIME ZONE--------------
    'time zone
    Private Sub MenuTimeZoneMi11_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi11.Click
        ' The offset is stored first so a later summer-time toggle can reapply the same zone. The
        ' current check state of MenuLetniCas is passed on, so changing the zone keeps the summer
        ' setting.
        shTimeZone = -11
        Call SubMenuTimeZoneUncheckAll(-11, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi10_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi10.Click
        shTimeZone = -10
        Call SubMenuTimeZoneUncheckAll(-10, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi9_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi9.Click
        shTimeZone = -9
        Call SubMenuTimeZoneUncheckAll(-9, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi8_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi8.Click
        shTimeZone = -8
        Call SubMenuTimeZoneUncheckAll(-8, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi7_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi7.Click
        shTimeZone = -7
        Call SubMenuTimeZoneUncheckAll(-7, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi6_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi6.Click
        shTimeZone = -6
        Call SubMenuTimeZoneUncheckAll(-6, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi5_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi5.Click
        shTimeZone = -5
        Call SubMenuTimeZoneUncheckAll(-5, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi4_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi4.Click
        shTimeZone = -4
        Call SubMenuTimeZoneUncheckAll(-4, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi3_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi3.Click
        shTimeZone = -3
        Call SubMenuTimeZoneUncheckAll(-3, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi2_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi2.Click
        shTimeZone = -2
        Call SubMenuTimeZoneUncheckAll(-2, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZoneMi1_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZoneMi1.Click
        shTimeZone = -1
        Call SubMenuTimeZoneUncheckAll(-1, MenuLetniCas.Checked)

    End Sub

    ''' <summary>
    ''' Zero behaves like any other zone: it checks MenuTimeZonePl0 and gives a GMT offset of 0 or 1
    ''' hour, depending on summer time.
    ''' </summary>
    Private Sub MenuTimeZonePl0_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl0.Click
        shTimeZone = 0
        Call SubMenuTimeZoneUncheckAll(0, MenuLetniCas.Checked)

    End Sub


    Private Sub MenuTimeZonePl1_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl1.Click
        shTimeZone = 1
        Call SubMenuTimeZoneUncheckAll(1, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl2_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl2.Click
        shTimeZone = 2
        Call SubMenuTimeZoneUncheckAll(2, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl3_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl3.Click
        shTimeZone = 3
        Call SubMenuTimeZoneUncheckAll(3, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl4_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl4.Click
        shTimeZone = 4
        Call SubMenuTimeZoneUncheckAll(4, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl5_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl5.Click
        shTimeZone = 5
        Call SubMenuTimeZoneUncheckAll(5, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl6_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl6.Click
        shTimeZone = 6
        Call SubMenuTimeZoneUncheckAll(6, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl7_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl7.Click
        shTimeZone = 7
        Call SubMenuTimeZoneUncheckAll(7, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl8_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl8.Click
        shTimeZone = 8
        Call SubMenuTimeZoneUncheckAll(8, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl9_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl9.Click
        shTimeZone = 9
        Call SubMenuTimeZoneUncheckAll(9, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl10_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl10.Click
        shTimeZone = 10
        Call SubMenuTimeZoneUncheckAll(10, MenuLetniCas.Checked)

    End Sub

    Private Sub MenuTimeZonePl11_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl11.Click
        shTimeZone = 11
        Call SubMenuTimeZoneUncheckAll(11, MenuLetniCas.Checked)

    End Sub

    ''' <summary>
    ''' +12 is the top of the range and there is no -12 item, so the menu covers 24 whole-hour
    ''' offsets from -11 to +12.
    ''' </summary>
    Private Sub MenuTimeZonePl12_Click(sender As System.Object, e As System.EventArgs) Handles MenuTimeZonePl12.Click
        shTimeZone = 12
        Call SubMenuTimeZoneUncheckAll(12, MenuLetniCas.Checked)

    End Sub

    ''' <summary>
    ''' Each item is checked only when its offset equals sh_Pl_Mi. A value from -11 to 12 leaves
    ''' exactly one zone checked, and any other value unchecks them all but is still saved and used
    ''' for the offset. boLetni_CAS is only read here.
    ''' </summary>
    Private Sub SubMenuTimeZoneUncheckAll(ByVal sh_Pl_Mi As Short, ByRef boLetni_CAS As Boolean)

        MenuTimeZoneMi11.CheckState = IIf(sh_Pl_Mi = -11, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi10.CheckState = IIf(sh_Pl_Mi = -10, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi9.CheckState = IIf(sh_Pl_Mi = -9, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi8.CheckState = IIf(sh_Pl_Mi = -8, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi7.CheckState = IIf(sh_Pl_Mi = -7, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi6.CheckState = IIf(sh_Pl_Mi = -6, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi5.CheckState = IIf(sh_Pl_Mi = -5, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi4.CheckState = IIf(sh_Pl_Mi = -4, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi3.CheckState = IIf(sh_Pl_Mi = -3, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi2.CheckState = IIf(sh_Pl_Mi = -2, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZoneMi1.CheckState = IIf(sh_Pl_Mi = -1, CheckState.Checked, CheckState.Unchecked)

        MenuTimeZonePl0.CheckState = IIf(sh_Pl_Mi = 0, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl1.CheckState = IIf(sh_Pl_Mi = 1, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl2.CheckState = IIf(sh_Pl_Mi = 2, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl3.CheckState = IIf(sh_Pl_Mi = 3, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl4.CheckState = IIf(sh_Pl_Mi = 4, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl5.CheckState = IIf(sh_Pl_Mi = 5, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl6.CheckState = IIf(sh_Pl_Mi = 6, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl7.CheckState = IIf(sh_Pl_Mi = 7, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl8.CheckState = IIf(sh_Pl_Mi = 8, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl9.CheckState = IIf(sh_Pl_Mi = 9, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl10.CheckState = IIf(sh_Pl_Mi = 10, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl11.CheckState = IIf(sh_Pl_Mi = 11, CheckState.Checked, CheckState.Unchecked)
        MenuTimeZonePl12.CheckState = IIf(sh_Pl_Mi = 12, CheckState.Checked, CheckState.Unchecked)

        'summer time
        MenuLetniCas.CheckState = IIf(boLetni_CAS, CheckState.Checked, CheckState.Unchecked)


        'do registry
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "TimeZone", CStr(CInt(sh_Pl_Mi)))
        ' Together with the zone written just above, this saves the summer flag as "Y" or "N"
        ' under the same current-user key, so both settings persist between sessions. For example,
        ' zone -5 is stored as the text "-5".
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "SummerTime", CStr(IIf(boLetni_CAS, "Y", "N")))

        ' Summer time adds one hour to the zone. Example: zone +1 with summer on gives 1 + 1 = 2
        ' hours, and zone -5 with summer off gives -5 hours.
        tsTimeSpanGMTtoUserCZkla = TimeSpan.FromHours(CDbl(sh_Pl_Mi + IIf(boLetni_CAS, 1, 0)))

    End Sub


    'letni / zimni cas
    Private Sub MenuLetniCas_Click(sender As System.Object, e As System.EventArgs) Handles MenuLetniCas.Click
        ' The stored flag is flipped rather than read from the item, then written back to the item
        ' so the two stay in step. The call below resets the check state from the same value and
        ' re-saves the unchanged zone.
        boLetniCas = Not boLetniCas
        MenuLetniCas.Checked = boLetniCas
        SubMenuTimeZoneUncheckAll(shTimeZone, boLetniCas)
    End Sub


    'zdroj dat: 0 = ZalteVikSLOW, 1 = ZalteVikTURBO, 2 = Sportspunter
    Private Sub SubMenuSourceUncheckAll(ByVal byBetOpt0_Turbo1SpoPun2 As Byte)

        'oznaceni typ zdroje
        '------------------------
        MenuSourceZalteVikSLOW.CheckState = IIf(byBetOpt0_Turbo1SpoPun2 = 0, CheckState.Checked, CheckState.Unchecked)
        ' Only the item whose number matches is checked. A number outside 0 to 2 leaves all three
        ' unchecked, yet it is still written to the registry.
        MenuSourceZalteVikTURBO.CheckState = IIf(byBetOpt0_Turbo1SpoPun2 = 1, CheckState.Checked, CheckState.Unchecked)
        MenuSourceSportsPunter.CheckState = IIf(byBetOpt0_Turbo1SpoPun2 = 2, CheckState.Checked, CheckState.Unchecked)

        'zaznamenni do registry
        FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "Source", CStr(byBetOpt0_Turbo1SpoPun2))

        ' Each flag is true for exactly one number from 0 to 2. For any other number all three are
        ' false, which hides the source-0 commands and disables login.
        Dim boZalteVik As Boolean = (byBetOpt0_Turbo1SpoPun2 = 0)
        Dim boZalteVikTURBO As Boolean = (byBetOpt0_Turbo1SpoPun2 = 1)
        Dim boSportsPunter As Boolean = (byBetOpt0_Turbo1SpoPun2 = 2)

        ' Login can only be used with source 2, the source MenuLogin_Click prepares the dialog
        ' for.
        MenuLogin.Enabled = boSportsPunter
        MenuJenDownSuBeProSoutez.Visible = boZalteVik
        MenuJenDownSuBeProPristiZapasy.Visible = boZalteVik
        ' The competition and single-match downloads stay available for every source. The
        ' upcoming-matches download follows boProfi, not the source.
        MenuDownloadJisteSazkyProSoutez.Enabled = True
        MenuDownloadJisteSazkyProPristiZapasy.Enabled = boProfi
        MenuDownloadJisteSazkyProZapas.Visible = True
        MenuDownloadJisteSazkyProZapas.Enabled = True
        ' The three calculation commands are shown only for source 0, like the two MenuJenDown
        ' items above.
        MenuVypocetJisteSazkyProZapas.Visible = boZalteVik
        MenuVypocetJisteSazkyProSoutez.Visible = boZalteVik
        MenuVypocetJisteSazkyProPristiZapasy.Visible = boZalteVik

        ' The help caption names the active source, so the user can see which one is selected
        ' without opening the menu.
        Select Case byBetOpt0_Turbo1SpoPun2
            Case 0 'zalteVik
                MenuHelp.Text = "Help  (ZalteVikSLOW)"
            Case 1 'zalteVikTURBO
                MenuHelp.Text = "Help  (ZalteVik.example)"
            Case 2 'sportsPunter
                MenuHelp.Text = "Help  (SportsPunter.com)"
            Case Else
                ' An unknown number changes no caption. When boVyvojProstr is set, Stop breaks
                ' into the debugger here.
                If boVyvojProstr Then Stop
        End Select

    End Sub

    ''' <summary>
    ''' The choice is written into frmZalteVikDown's members first, and the stored byte is then
    ''' passed back. This keeps the menu checks, the saved registry value and frmZalteVikDown on the
    ''' same number.
    ''' </summary>
    Private Sub MenuSourceZalteVikSLOW_Click(sender As System.Object, e As System.EventArgs) Handles MenuSourceZalteVikSLOW.Click
        frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 0
        frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW
        Call SubMenuSourceUncheckAll(frmZalteVikDown.byZalteVik0_Turbo1SpoPun2)

    End Sub

    Private Sub MenuSourceZalteVikTURBO_Click(sender As System.Object, e As System.EventArgs) Handles MenuSourceZalteVikTURBO.Click
        frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 1
        frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO
        Call SubMenuSourceUncheckAll(frmZalteVikDown.byZalteVik0_Turbo1SpoPun2)
    End Sub

    ''' <summary>
    ''' Unlike the other two sources, choosing this one is what enables MenuLogin.
    ''' </summary>
    Private Sub MenuSourceSportsPunter_Click(sender As System.Object, e As System.EventArgs) Handles MenuSourceSportsPunter.Click
        frmZalteVikDown.byZalteVik0_Turbo1SpoPun2 = 2
        frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter
        Call SubMenuSourceUncheckAll(frmZalteVikDown.byZalteVik0_Turbo1SpoPun2)
    End Sub

    ''' <summary>
    ''' The source is set before ShowDialog, which blocks this window until the login dialog closes.
    ''' </summary>
    Private Sub MenuLogin_Click(sender As System.Object, e As System.EventArgs) Handles MenuLogin.Click
        frmLogin.stLoginSource = "www.SportsPunter.com"
        frmLogin.ShowDialog()
    End Sub


    'staty
    Private Sub MenuStatyAFR_Click(sender As System.Object, e As System.EventArgs) Handles MenuStatyAFR.Click
        ' Each continent item passes its three-letter region code unchanged to SubMenuStaty.
        Call SubMenuStaty("AFR")
    End Sub
    Private Sub MenuStatyAME_Click(sender As System.Object, e As System.EventArgs) Handles MenuStatyAME.Click
        Call SubMenuStaty("AME")
    End Sub
    Private Sub MenuStatyASI_Click(sender As System.Object, e As System.EventArgs) Handles MenuStatyASI.Click
        Call SubMenuStaty("ASI")
    End Sub
    Private Sub MenuStatyEUR_Click(sender As System.Object, e As System.EventArgs) Handles MenuStatyEUR.Click
        Call SubMenuStaty("EUR")
    End Sub
    ''' <summary>
    ''' Opens the states child window for the given region. If a window with that name is already in
    ''' the list searched, nothing happens, so picking another continent does not change the region
    ''' of the open window.
    ''' </summary>
    Private Sub SubMenuStaty(stREG As String)

        ' The pipes around the name in the search make only a whole entry match. A longer name
        ' that merely contains this one is not mistaken for it.
        Dim stFrmName As String
        stFrmName = "frmMDIstates"

        'aktivace okna pouze pokud nejsou jeste aktivni
        If InStr(FceSeznFrmMDI, "|" & stFrmName & "|") = 0 Then

            With frmMDIstates
                ' The Name is set to the same string the check above looks for.
                .Name = stFrmName
                .MdiParent = Me
                .WindowState = FormWindowState.Normal ' Specify the form state
                ' Equal minimum and maximum widths fix the width at 550 pixels. The height can
                ' range from 630 to 1999 pixels.
                .MinimumSize = New Size(inFrmMDIstatesMinSizeWidth, 630)
                .MaximumSize = New Size(inFrmMDIstatesMinSizeWidth, 1999)

                ' The region code is assigned before Show, so it is in place when the window first
                ' appears.
                .stFrmMDIstatesREG = stREG

                .Show()       ' Display the form
            End With
        End If

    End Sub
    '  soutez - muzstvo
    Private Sub MenuSoutTeamFOO_Click(sender As System.Object, e As System.EventArgs) Handles MenuSoutTeamFOO.Click
        ' Each sport item passes its three-letter sport code unchanged to SubMenuSoutezeMuzstva.
        Call SubMenuSoutezeMuzstva("FOO")
    End Sub

    Private Sub MenuSoutTeamHOC_Click(sender As System.Object, e As System.EventArgs) Handles MenuSoutTeamHOC.Click
        Call SubMenuSoutezeMuzstva("HOC")
    End Sub

    ''' <summary>
    ''' Follows the same open-once pattern as SubMenuStaty for the competitions-and-teams window,
    ''' with a fixed width of 650 pixels. If that window is already listed, the call does nothing
    ''' and the sport shown does not change.
    ''' </summary>
    Private Sub SubMenuSoutezeMuzstva(stSPO3 As String)
        Dim stFrmName As String
        stFrmName = "frmMDIsouMuz"

        'aktivace okna pouze pokud nejsou jeste aktivni
        If InStr(FceSeznFrmMDI, "|" & stFrmName & "|") = 0 Then

            With frmMDIsouMuz
                .Name = stFrmName
                .MdiParent = Me
                .WindowState = FormWindowState.Normal ' Specify the form state
                .MinimumSize = New Size(inFrmMDIsouMuzMinSizeWidth, 630)
                .MaximumSize = New Size(inFrmMDIsouMuzMinSizeWidth, 1999)

                ' The sport code is set before Show, so the window has it from its first display.
                .stFrmMDIsouMuzSPO3 = stSPO3

                .Show()       ' Display the form
            End With
        End If
    End Sub

#End Region

End Class
