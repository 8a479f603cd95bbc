Imports System.Data.SQLite
Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Sure bets against the stand-in odds of Czech 1. Liga (F103 Slovan Liberec v Bohemians Praha): the
''' SLOW download + calculation, OPTI's typed total and its return, the register's double-clicks on a
''' match and on a combination, the general sure bets for a match in TURBO (active or all bookmakers),
''' and the register settings read at start.
''' </summary>
Public Class SureBetsFixTests

    Private Const stSOUTEZ As String = "FOO|CZE|1.L  |M"

    Private Shared Function FceTab(stSQL As String) As DataTable
        Dim dt As New DataTable
        Using da As New SQLiteDataAdapter(stSQL, stConnectionString_ZalteVikSQLiAktualni)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Sub SubZdroj(enZdroj As frmZalteVikDown.enKurzyDowSlowTurboTyp)
        MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZdroj
    End Sub

    ''' <summary>A match of Czech 1. Liga in ListMatch, as the match-list download keeps it; gives its idAut.</summary>
    Private Shared Function FceZapas(stEventID As String, daGMT As Date) As Long
        Using con As New SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            Dim cmd As New SQLiteCommand("INSERT INTO ListMatch (stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, shPrio, stStates19, stLeague50, " &
                "stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, stZkrDom5, stZkrHos5, stHosteSort20, loPocOddsBookOrExch) " &
                "VALUES (@ev, 'FOO', 'CZE', '1.L  ', 'M', 3, 'CZE', 'Czech 1. Liga', @sou, @da, @da, @ev, 'AAA', 'BBB', @ev, 1); SELECT last_insert_rowid();", con)
            cmd.Parameters.AddWithValue("@ev", stEventID)
            cmd.Parameters.AddWithValue("@sou", stSOUTEZ)
            cmd.Parameters.AddWithValue("@da", daGMT)
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Function FceOpti() As Form
        Return MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
    End Function

    Private Shared Function FceText(frm As Form, stBOX As String) As String
        Return frm.Controls.Find(stBOX, True)(0).Text
    End Function

    ''' <summary>OPTI on a SURE text of F103 at PINA, 10 staked on each bet, one bet a line:
    ''' "index;odds type;odds;currency;VTO stake;VTO win T".</summary>
    Friend Shared Function FceOptiPina(ParamArray stRADY As String()) As Form
        Dim frmS = MyProject.Forms.frmMDIsureBets
        Dim stPina = FceSazKanNazZkr5(FceIndBooExc("PINA", ""))
        Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
        For Each stRad In stRADY
            Dim ar = stRad.Split(";"c)
            frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & FceTypKurText(CShort(ar(1))) & "~" & stPina, ar(2), "10", ar(3), "N", "EUR", ar(4), ar(5), "")
        Next
        MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUKOKUtoSURE:=stObs)
        Application.DoEvents()
        Return FceOpti()
    End Function

    ''' <summary>Fresh database, odds source, main window; closes the windows afterwards (OPTI disposed,
    ''' as Mono validates its empty unused boxes on closing).</summary>
    Private Shared Sub SubTest(enZdroj As frmZalteVikDown.enKurzyDowSlowTurboTyp, akce As Action)
        Dim hlidac = StartTests.Watchdog(180)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            SubZdroj(enZdroj)
            akce()
        Finally
            For Each f As Form In MyProject.Forms.frmMDIparent.MdiChildren
                If f.Name.StartsWith("frmMDIsureBets") Then f.Dispose() Else f.Close()
            Next
            SubZdroj(enPuvodni)
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>frmZalteVikDownSuBe by its menu item for Czech 1. Liga over the longest span, and its button.</summary>
    Private Shared Sub SubSoutez(stMENU As String, boJenVypocet As Boolean)
        SubMenu(stMENU)
        Dim frm = MyProject.Forms.frmZalteVikDownSuBe
        frm.cmbPopisSouteze.SelectedIndex = 0
        frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
        If boJenVypocet Then frm.butJenVypocet.PerformClick() Else frm.butDownload_CalcSureBets.PerformClick()
        Application.DoEvents()
        frm.Close()
    End Sub

    ''' <summary>SLOW: the odds stored as the download stores them, then the menu's calculation from them.</summary>
    Private Shared Sub SubVypocetSLOW()
        Dim stBack As String = "|"
        Using frmD As New frmZalteVikDown
            frmD.FceDownKurzSout_ZalteVikOKbyErr(stSOUTEZ, "http://www.zaltevik.example/LM/FOO/CZE_1L.TXT", "", -1, "",
                FceSeznListMatch(Date.MinValue, Date.MaxValue), Nothing, Nothing, True, Date.MinValue, Date.MaxValue, stBack, True, True, False, True)
        End Using
        SubSoutez("MenuVypocetJisteSazkyProSoutez", True)
    End Sub

    ''' <summary>The register with F103's row current in grid A.</summary>
    Private Shared Function FceEvidenceF103() As frmMDIeviSureBets
        MyProject.Forms.frmMDIparent.SubMenuEvidenceJistychSazekClick(False, False)
        Dim frm = MyProject.Forms.frmMDIeviSureBets
        frm.DataGridViewSureBetsA.CurrentCell = frm.DataGridViewSureBetsA.Rows.Cast(Of DataGridViewRow)().
            First(Function(r) CStr(r.Cells("COLstEvent_ID").Value) = "F103").Cells(3)
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Double-click on the register's best combination of F103: OPTI with it; gives the row's return.</summary>
    Private Shared Function FceOptiZEvidence() As Double
        Dim frm = FceEvidenceF103()
        frm.DataGridViewSureBetsB.CurrentCell = frm.DataGridViewSureBetsB.Rows(0).Cells(0)
        GetType(frmMDIeviSureBets).GetMethod("DataGridViewSureBetsB_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.DataGridViewSureBetsB, EventArgs.Empty})
        Application.DoEvents()
        Return CDbl(CType(frm.DataGridViewSureBetsB.Rows(0).DataBoundItem, DataRowView)("sgKoefReturn"))
    End Function

    ''' <summary>TURBO: F103 listed, Download + Sure bets for Match by a second click on it: the combinations window.</summary>
    Private Shared Function FceKoKuF103() As frmMDIvstuKoKu
        FceZapas("F103", Now.ToUniversalTime().AddHours(50))
        SubMenu("MenuDownloadJisteSazkyProZapas")
        Dim frmL = MyProject.Forms.frmMDIseznZapa
        frmL.DataGridViewSEZA.CurrentCell = frmL.DataGridViewSEZA.Rows(0).Cells(6)
        For i = 1 To 2
            GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmL,
                {frmL.DataGridViewSEZA, New DataGridViewCellMouseEventArgs(6, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
        Next
        Application.DoEvents()
        Return MyProject.Forms.frmMDIvstuKoKu
    End Function

    <Fact>
    Public Sub DownloadJisteSazkyProSoutezSLOWCalculatesAndStoresDownloadTime()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                ' Only F101 listed before the download, which stores the odds of all three matches.
                FceZapas("F101", Now.ToUniversalTime().AddHours(5))
                Dim stCas = CStr(ta_Ver.ScalarQuery_stInfoDealer_SOUT_WhereIDautEQ(1))
                Using tmr As New Timer With {.Interval = 100}
                    ' The download's summary message box is answered.
                    AddHandler tmr.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
                    tmr.Start()
                    SubSoutez("MenuDownloadJisteSazkyProSoutez", False)
                End Using
                Assert.Equal(101.9, Math.Round(CDbl(FceTab("SELECT sgKoefReturnMAX FROM SureBetsA WHERE stEvent_ID = 'F103'").Rows(0)(0)), 1))
                Assert.NotEqual(stCas, CStr(ta_Ver.ScalarQuery_stInfoDealer_SOUT_WhereIDautEQ(1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiCelkemInputScalesStakesKeepingReturnOfRegisterRow()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                SubVypocetSLOW()
                Dim dbNavrat = FceOptiZEvidence()
                Dim frmO = FceOpti()
                Dim butCelkem = CType(frmO.Controls.Find("cmdVsazCelkSUMA", True)(0), Button)
                Assert.Equal(Math.Round(dbNavrat, 1), Math.Round(CDbl(FceText(frmO, "txtCelkKoefZlodCom")), 1))
                ' First click opens the input, the second applies the typed total.
                butCelkem.PerformClick()
                Assert.True(frmO.Controls.Find("txtDesCislo", True)(0).Visible)
                frmO.Controls.Find("txtDesCislo", True)(0).Text = "45"
                butCelkem.PerformClick()
                Assert.False(frmO.Controls.Find("txtDesCislo", True)(0).Visible)
                Assert.Equal("45.00", FceText(frmO, "txtCelkVsazEurCom"))
                Assert.Equal(Math.Round(dbNavrat, 1), Math.Round(CDbl(FceText(frmO, "txtCelkKoefZlodCom")), 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiT1X2ReturnTakesExchangeCommissionOnNetMarketWin()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmS = MyProject.Forms.frmMDIsureBets
                Dim stPina = FceSazKanNazZkr5(FceIndBooExc("PINA", ""))
                Dim stBefa = FceSazKanNazZkr5(FceIndBooExc("-BEFA", ""))
                Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                For Each stRad In {"0;38;2.6;23.32;" & stPina, "1;39;3.35;18.48;" & stBefa, "2;40;3.4;18.2;" & stBefa}
                    Dim ar = stRad.Split(";"c)
                    frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & FceTypKurText(CShort(ar(1))) & "~" & ar(4), ar(2), ar(3), "EUR", "N", "EUR", "0", "", "")
                Next
                ' The odds types another window (value bets) leaves in the commission arrays.
                Array.Clear(arProVkl_ShTypKurNum, 0, 4)
                MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUt1X2toSURE:=stObs)
                Application.DoEvents()
                ' By hand: 1 wins 23.32*2.6 = 60.63; X wins 18.48*3.35 = 61.91 less 5 % of what the
                ' exchange market nets (61.91 - 18.48 - 18.2), 1.26, so 60.65; 2 wins 61.88 - 1.26 =
                ' 60.62. Weighted by the stakes 60.633 on 60 staked: 101.06 %.
                Assert.Equal(101.06, CDbl(FceText(FceOpti(), "txtCelkKoefZlodCom")), 0.015)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiInfoOfGoalsBetShowsItsMarketNotItsWin()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmO = FceOptiPina("0;" & CInt(ENtk.enGoalsM2p) & ";1.9;EUR;0;", "1;" & CInt(ENtk.enGoalsV2p) & ";2.2;EUR;0;")
                Dim frmI = MyProject.Forms.frmInfoSureBets
                Dim stTrh As String = Nothing
                ' The info is modal: a timer reads it once shown and closes it.
                Dim tmr As New Timer With {.Interval = 200}
                AddHandler tmr.Tick, Sub()
                                         tmr.Stop()
                                         stTrh = frmI.txtVsadit2.Text
                                         frmI.Close()
                                     End Sub
                Dim hShown As EventHandler = Sub() tmr.Start()
                AddHandler frmI.Shown, hShown
                CType(frmO.Controls.Find("butInfoA", True)(0), Button).PerformClick()
                RemoveHandler frmI.Shown, hShown
                tmr.Dispose()
                Assert.NotNull(stTrh)
                Assert.DoesNotContain(Trim(FceText(frmO, "txtVyhraDet0")), stTrh)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiVtoStakeCutToTheLimitCutsItsWinToo()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmO = FceOptiPina("0;38;2.6;EUR;0;", "1;39;3.3;EUR;0;x2", "2;40;3.4;EUR;0;")
                Dim stVyhra = FceText(frmO, "txtVyhrEur1")
                Dim txtVto = frmO.Controls.Find("txtVsazVto1", True)(0)
                ' 10 more on the 60 staked: the limit of 60 for an unregistered user cuts it back to
                ' 0 (its message box answered), and with it its win "x2".
                SureBetsTests.SubSeZavrenimZprav(
                    Sub()
                        txtVto.Text = "10"
                        GetType(frmMDIsureBets).GetMethod("txtVsazVto1_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmO, {txtVto, EventArgs.Empty})
                    End Sub)
                Assert.Equal("0.00", txtVto.Text)
                Assert.Equal(stVyhra, FceText(frmO, "txtVyhrEur1"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiBetsInCurrencyWithoutRateCountNoEuros()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                ' CZK is no currency with a rate here (no fourth currency set).
                Assert.False(boMenaCU4_Akt)
                Dim frmO = FceOptiPina("0;38;2.6;CZK;0;", "1;39;3.3;CZK;0;")
                Assert.Equal("0.00", FceText(frmO, "txtCelkVsazEurCom"))
                Assert.Equal("0.00", FceText(frmO, "txtKoeZloSaKa0"))
            End Sub)
    End Sub

    <Fact>
    Public Sub EvidenceDoubleClickOnMatchDownloadsItAndDialogCloses()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                SubVypocetSLOW()
                Dim frm = FceEvidenceF103()
                Dim stCas As String = Nothing
                Dim boZavren As Boolean
                ' The dialog is modal: a timer drives it while ShowDialog waits, started once the
                ' dialog is shown, as its Load pumps messages before it fills the boxes.
                Dim frmD = MyProject.Forms.frmZalteVikDownSuBe
                Dim tmr As New Timer With {.Interval = 200}
                AddHandler tmr.Tick, Sub()
                                         tmr.Stop()
                                         stCas = frmD.txtDownZapasyOdHH.Text & ":" & frmD.txtDownZapasyOdMM.Text
                                         frmD.butDownload_CalcSureBets.PerformClick()
                                         ' Empty boxes would answer the closing with a message box.
                                         If stCas = ":" Then frmD.txtDownZapasyOdHH.Text = "0" : frmD.txtDownZapasyOdMM.Text = "0"
                                         frmD.Close()
                                         boZavren = Not frmD.Visible
                                     End Sub
                Dim hShown As EventHandler = Sub() tmr.Start()
                AddHandler frmD.Shown, hShown
                GetType(frmMDIeviSureBets).GetMethod("DataGridViewSureBetsA_MouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.DataGridViewSureBetsA, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
                RemoveHandler frmD.Shown, hShown
                tmr.Dispose()
                Assert.Matches("^\d\d:\d\d$", stCas)
                Assert.True(boZavren)
                Assert.Equal(1, FceTab("SELECT * FROM SureBetsA WHERE stEvent_ID = 'F103'").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub EvidenceDoubleClickOnEmptyCombinationGridOpensNothing()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                SubMenu("MenuEvidenceJistychSazek")
                Dim frm = MyProject.Forms.frmMDIeviSureBets
                Assert.Equal(0, frm.DataGridViewSureBetsB.Rows.Count)
                GetType(frmMDIeviSureBets).GetMethod("DataGridViewSureBetsB_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.DataGridViewSureBetsB, EventArgs.Empty})
                Application.DoEvents()
                Assert.DoesNotContain(MyProject.Forms.frmMDIparent.MdiChildren, Function(f) f.Name.StartsWith("frmMDIsureBets"))
            End Sub)
    End Sub

    <Fact>
    Public Sub JisteSazkyProZapasTURBOShowsCombinationsAndRecordedBatchOpensInOpti()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub()
                Dim frmK = FceKoKuF103()
                Assert.True(frmK.DataGridViewVSTUKO.Rows.Count > 0)
                frmK.butEvidSureBets.PerformClick()
                Dim dbNavrat = FceOptiZEvidence()
                Dim frmO = FceOpti()
                For i = 0 To 2
                    Assert.DoesNotContain("?", FceText(frmO, "lblSAKAtypKur" & i))
                Next
                Assert.Equal(Math.Round(dbNavrat, 1), Math.Round(CDbl(FceText(frmO, "txtCelkKoefZlodCom")), 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub JisteSazkyProZapasTURBOAllBookmakersRecordedBatchOpensInOptiWithThem()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub()
                Dim frmK = FceKoKuF103()
                frmK.optVYBERvsechnySAKA.Checked = True
                frmK.butPrepocitat.PerformClick()
                frmK.butEvidSureBets.PerformClick()
                ' With the inactive Bet365: PINA 1 2.60, Bet365 X 3.60, BetFair 2 3.50 (net 3.375),
                ' 1 / (1/2.6 + 1/3.6 + 1/3.375) = 104.3 %.
                Assert.Equal(104.3, Math.Round(FceOptiZEvidence(), 1))
                Assert.Equal(104.3, Math.Round(CDbl(FceText(FceOpti(), "txtCelkKoefZlodCom")), 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadJisteSazkyProSoutezTURBOCombinationOpensWithAllItsOdds()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub()
                ' The match list the program keeps (TURBO keeps the odds in memory only).
                For Each stZap In {"F101;5", "F102;29", "F103;50"}
                    FceZapas(stZap.Split(";"c)(0), Now.ToUniversalTime().AddHours(CInt(stZap.Split(";"c)(1))))
                Next
                SubSoutez("MenuDownloadJisteSazkyProSoutez", False)
                ' F103 is the league's last match; its best combination takes the exchange's last odds.
                Dim dbNavrat = FceOptiZEvidence()
                Assert.Equal(101.9, Math.Round(dbNavrat, 1))
                Assert.Equal("101.91", FceText(FceOpti(), "txtCelkKoefZlodCom"))
            End Sub)
    End Sub

    <Fact>
    Public Sub RegisterSettingsReadAtStartLimitTheCalculation()
        ' The start writes the settings' key when it is missing.
        MyProject.Forms.frmMDIparent.Show()
        Dim stMin = CStr(If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\ZalteVik", "KoefReturnMIN", Nothing), "95.0"))
        Dim stMax = CStr(If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\ZalteVik", "SureBetsMatchMAX", Nothing), "20"))
        Try
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "KoefReturnMIN", "99")
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "SureBetsMatchMAX", "5")
            SubCtiNastavRegistryAndProg()
            SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
                Sub()
                    SubVypocetSLOW()
                    Dim dt = FceTab("SELECT sgKoefReturn FROM SureBetsB WHERE stEvent_ID = 'F103'")
                    Assert.Equal(5, dt.Rows.Count)
                    Assert.True(FceTab("SELECT * FROM SureBetsB WHERE sgKoefReturn < 99").Rows.Count = 0)
                End Sub)
        Finally
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "KoefReturnMIN", stMin)
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "SureBetsMatchMAX", stMax)
            SubCtiNastavRegistryAndProg()
        End Try
    End Sub

    ''' <summary>The T win box of OPTI's first bet typed and left: the text its label shows.</summary>
    Private Shared Function FceVyhraVto(frmO As Form, stVYRAZ As String) As String
        Dim txtVyh = frmO.Controls.Find("txtVyhT_Vto0", True)(0)
        txtVyh.Text = stVYRAZ
        GetType(frmMDIsureBets).GetMethod("txtVyhT_Vto0_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmO, {txtVyh, EventArgs.Empty})
        Return FceText(frmO, "lblVyhraVtoT0")
    End Function

    <Fact>
    Public Sub OptiVtoWinSubtractsAndDividesFromTheLeft()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmO = FceOptiPina("0;38;2.6;EUR;0;", "1;39;3.3;EUR;0;", "2;40;3.4;EUR;0;")
                Assert.Equal("2 EUR", FceVyhraVto(frmO, "5-2-1"))
                Assert.Equal("2 EUR", FceVyhraVto(frmO, "8/2/2"))
                ' A group's negative result still subtracts: 5-(1-3) = 7.
                Assert.Equal("7 EUR", FceVyhraVto(frmO, "5-(1-3)"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiVtoWinTakesTwoBracketGroups()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmO = FceOptiPina("0;38;2.6;EUR;0;", "1;39;3.3;EUR;0;", "2;40;3.4;EUR;0;")
                Assert.Equal("21 EUR", FceVyhraVto(frmO, "(1+2)x(3+4)"))
                Assert.Equal("9 EUR", FceVyhraVto(frmO, "((1+2)x(4-1))"))
                ' Brackets in the wrong order are reported as such.
                Assert.Contains("'()'", FceVyhraVto(frmO, ")1+2("))
            End Sub)
    End Sub

    ''' <summary>OPTI's Koeficient input given stKOEF, the message boxes of the limit answered.</summary>
    Private Shared Sub SubKoeficient(frmO As Form, stKOEF As String)
        Dim butKoef = CType(frmO.Controls.Find("cmdVsazCelkKOEF", True)(0), Button)
        SureBetsTests.SubSeZavrenimZprav(
            Sub()
                butKoef.PerformClick()
                frmO.Controls.Find("txtDesCislo", True)(0).Text = stKOEF
                butKoef.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiKoeficientOverLimitByVtoStakeScalesStakesOnce()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                ' 60 staked and 70 on the first bet's VTO stake.
                Dim frmO = FceOptiPina("0;38;2.6;EUR;70;", "1;39;3.3;EUR;0;", "2;40;3.4;EUR;0;")
                Assert.Equal("130.00", FceText(frmO, "txtCelkVsazEurCom"))
                ' Halved the stakes make 30, but with the VTO stake 100: over the limit of 60 for an
                ' unregistered user, the VTO stake alone too, so it is cleared and 30 stays staked
                ' (each stake rounded to the cent).
                SubKoeficient(frmO, "0.5")
                Assert.Equal(30.0, CDbl(FceText(frmO, "txtCelkVsazEurCom")), 0.015)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiStakesOverLimitCutBelowItByTenPercent()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frmS = MyProject.Forms.frmMDIsureBets
                Dim stPina = FceSazKanNazZkr5(FceIndBooExc("PINA", ""))
                Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                For Each stRad In {"0;38;2.6;35", "1;39;3.3;20", "2;40;3.4;17"}
                    Dim ar = stRad.Split(";"c)
                    frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & FceTypKurText(CShort(ar(1))) & "~" & stPina, ar(2), ar(3), "EUR", "N", "EUR", "0", "", "")
                Next
                ' 72 staked, over the limit of 60 for an unregistered user (its message box answered):
                ' fitted to it by 60/72 they make 29.17 + 16.67 + 14.17 = 60.01, still over, so they
                ' are cut by 10 % to 26.25 + 15.00 + 12.75.
                SureBetsTests.SubSeZavrenimZprav(
                    Sub()
                        MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUt1X2toSURE:=stObs)
                        Application.DoEvents()
                    End Sub)
                Assert.Equal("54.00", FceText(FceOpti(), "txtCelkVsazEurCom"))
            End Sub)
    End Sub

    <Fact>
    Public Sub OptiVtoStakeClearedOverLimitStaysCleared()
        SubTest(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                ' 70 on the first bet's VTO stake, over the limit of 60 for an unregistered user by
                ' itself: any change of the stakes clears it, in its box too.
                Dim frmO = FceOptiPina("0;38;2.6;EUR;70;", "1;39;3.3;EUR;0;", "2;40;3.4;EUR;0;")
                SubKoeficient(frmO, "0.5")
                Assert.Equal("0.00", FceText(frmO, "txtVsazVto0"))
            End Sub)
    End Sub

End Class
