Imports System.Data.SQLite
Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Sure bets (menu Jisté sázky) against the stand-in odds of Czech 1. Liga, where Slovan Liberec v
''' Bohemians Praha (F103) is a sure bet only with the exchange's odds: the odds download, download
''' + calculation (TURBO), calculation from stored odds (SLOW), the register of sure bets (plain and
''' for one bookmaker), the general sure bets (frmMDIvstuKoKu) and OPTI (frmMDIsureBets).
''' </summary>
Public Class SureBetsTests

    Private Shared Function FceTab(stSQL As String) As DataTable
        Dim dt As New DataTable
        Using da As New SQLiteDataAdapter(stSQL, stConnectionString_ZalteVikSQLiAktualni)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>sgKoefReturnMAX and sgKoefReturnMax0 of each match in SureBetsA, by event ID.</summary>
    Private Shared Function FceNavratnost(Optional stTAB As String = "SureBetsA") As Dictionary(Of String, Double())
        Return FceTab("SELECT stEvent_ID, sgKoefReturnMAX, sgKoefReturnMax0 FROM " & stTAB).AsEnumerable().ToDictionary(
            Function(r) CStr(r(0)), Function(r) {Math.Round(CDbl(r(1)), 1), Math.Round(CDbl(r(2)), 1)})
    End Function

    ''' <summary>A match of Czech 1. Liga in ListMatch, as the match-list download keeps it.</summary>
    Private Shared Sub SubZapas(stEventID As String, daGMT As Date)
        Using con As New SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            Dim cmd As New SQLiteCommand("INSERT INTO ListMatch (stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, " &
                "stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50) VALUES (@ev, 'FOO', 'CZE', '1.L  ', 'M', 'FOO|CZE|1.L  |M', @da, @da, @ev)", con)
            cmd.Parameters.AddWithValue("@ev", stEventID)
            cmd.Parameters.AddWithValue("@da", daGMT)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Opens frmZalteVikDownSuBe by the menu item for Czech 1. Liga over the longest span and presses its button.</summary>
    Private Shared Sub SubSoutez(stMENU As String, boJenVypocet As Boolean)
        SubMenu(stMENU)
        Dim frm = MyProject.Forms.frmZalteVikDownSuBe
        Assert.True(frm.Visible)
        frm.cmbPopisSouteze.SelectedIndex = 0
        frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
        If boJenVypocet Then frm.butJenVypocet.PerformClick() Else frm.butDownload_CalcSureBets.PerformClick()
        Application.DoEvents()
        frm.Close()
    End Sub

    Private Shared Sub SubZdroj(enZdroj As frmZalteVikDown.enKurzyDowSlowTurboTyp)
        MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZdroj
    End Sub

    Private Shared Sub SubZavri()
        ' OPTI is disposed: Mono validates every box of a closing form, and the empty boxes of its
        ' unused bets answer with a message box.
        For Each f As Form In MyProject.Forms.frmMDIparent.MdiChildren
            If f.Name.StartsWith("frmMDIsureBets") Then f.Dispose() Else f.Close()
        Next
    End Sub

    ''' <summary>SLOW: the odds of Czech 1. Liga stored as the download stores them (its summary box left
    ''' out), then the menu's calculation from them.</summary>
    Private Shared Sub SubVypocetSLOW()
        TestProgram.FceNovaTestDB()
        SubZdroj(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW)
        Dim stBack As String = "|"
        Using frmD As New frmZalteVikDown
            Assert.Equal(0, CInt(frmD.FceDownKurzSout_ZalteVikOKbyErr("FOO|CZE|1.L  |M", "http://www.zaltevik.example/LM/FOO/CZE_1L.TXT", "", -1, "",
                FceSeznListMatch(Date.MinValue, Date.MaxValue), Nothing, Nothing, True, Date.MinValue, Date.MaxValue, stBack, True, True, False, True)))
        End Using
        SubSoutez("MenuVypocetJisteSazkyProSoutez", True)
        SubZavri()
    End Sub

    Private Shared Sub SubTest(akce As Action)
        Dim hlidac = StartTests.Watchdog(180)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            akce()
        Finally
            SubZavri()
            SubZdroj(enPuvodni)
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub DownloadKurzuProPristiZapasyStoresOddsOfMatchesInWindow()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    SubZdroj(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW)
                    SubZapas("F101", Now.ToUniversalTime().AddHours(4.5))
                    ' The window starts 3 hours ahead (typed in user time) and spans 2 hours, so only
                    ' F101 (kick-off within 5 hours) gets its odds.
                    OddsDownloadFixTests.SubDialog(Sub() SubMenu("MenuJenDownSuBeProPristiZapasy"),
                        Sub(frm)
                            Dim daOd = Now.ToUniversalTime().AddHours(3) + tsTimeSpanGMTtoUserCZkla
                            frm.txtDownZapasyOdHH.Text = daOd.ToString("HH")
                            frm.txtDownZapasyOdMM.Text = daOd.ToString("mm")
                            frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
                            frm.butDownload.PerformClick()
                        End Sub)
                    Assert.Equal({"F101"}, FceTab("SELECT DISTINCT stEvent_ID FROM ListOdds").AsEnumerable().Select(Function(r) CStr(r(0))).ToArray())
                    Assert.Equal(3, FceTab("SELECT * FROM OddsExch").Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub DownloadKurzuProPristiZapasyEndsOnStop()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    SubZdroj(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW)
                    SubZapas("F101", Now.ToUniversalTime().AddHours(4.5))
                    ' Stop is pressed as soon as the download reports its progress, before any match
                    ' of the odds file is read.
                    OddsDownloadFixTests.SubDialog(Sub() SubMenu("MenuJenDownSuBeProPristiZapasy"),
                        Sub(frm)
                            Dim hStop As EventHandler = Sub() frm.butStop.PerformClick()
                            Dim daOd = Now.ToUniversalTime().AddHours(3) + tsTimeSpanGMTtoUserCZkla
                            frm.txtDownZapasyOdHH.Text = daOd.ToString("HH")
                            frm.txtDownZapasyOdMM.Text = daOd.ToString("mm")
                            frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
                            AddHandler frm.labProbiha.TextChanged, hStop
                            frm.butDownload.PerformClick()
                            RemoveHandler frm.labProbiha.TextChanged, hStop
                        End Sub)
                    Assert.Equal(0, FceTab("SELECT * FROM ListOdds").Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub DownloadJisteSazkyProSoutezFindsTheExchangeSureBet()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    SubZdroj(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO)
                    ' The match list the program keeps (TURBO keeps the odds in memory only).
                    For Each stZap In {"F101;5", "F102;29", "F103;50"}
                        SubZapas(stZap.Split(";"c)(0), Now.ToUniversalTime().AddHours(CInt(stZap.Split(";"c)(1))))
                    Next
                    SubSoutez("MenuDownloadJisteSazkyProSoutez", False)
                    Dim dic = FceNavratnost()
                    Assert.Equal({"F101", "F102", "F103"}, dic.Keys.OrderBy(Function(s) s).ToArray())
                    ' F103: PINA 2.60 on 1, BetFair 3.35/3.40 on X/2 (5 % commission on the net win).
                    Assert.Equal({101.9, 101.1}, dic("F103"))
                    Assert.True(dic("F101")(1) < 100 AndAlso dic("F102")(1) < 100)
                    Assert.True(MyProject.Forms.frmMDIparent.MdiChildren.Any(Function(f) f.Name = "frmMDIeviSureBets"))
                End Sub)
    End Sub

    <Fact>
    Public Sub VypocetJisteSazkyProSoutezUsesStoredOdds()
        SubTest(Sub()
                    SubVypocetSLOW()
                    Assert.Equal({101.9, 101.1}, FceNavratnost()("F103"))
                    Dim dt = FceTab("SELECT idAut_ListMatch FROM SureBetsA WHERE stEvent_ID = 'F103'")
                    Assert.Equal(CLng(taListMatch.ScalarQuery_IdAutWhereStEventID_EQ("F103")), CLng(dt.Rows(0)(0)))
                End Sub)
    End Sub

    <Fact>
    Public Sub EvidenceJistychSazekShowsCombinationsAndOpensOpti()
        SubTest(Sub()
                    SubVypocetSLOW()
                    SubMenu("MenuEvidenceJistychSazek")
                    Dim frm = MyProject.Forms.frmMDIeviSureBets
                    Assert.Equal(3, frm.DataGridViewSureBetsA.Rows.Count)
                    Dim rA = frm.DataGridViewSureBetsA.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("COLstEvent_ID").Value) = "F103")
                    frm.DataGridViewSureBetsA.CurrentCell = rA.Cells(3)
                    Application.DoEvents()
                    Assert.Equal(FceTab("SELECT * FROM SureBetsB WHERE stEvent_ID = 'F103'").Rows.Count, frm.DataGridViewSureBetsB.Rows.Count)
                    ' Double-click on the best combination opens it in OPTI, with the match's date.
                    frm.DataGridViewSureBetsB.CurrentCell = frm.DataGridViewSureBetsB.Rows(0).Cells(0)
                    GetType(frmMDIeviSureBets).GetMethod("DataGridViewSureBetsB_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.DataGridViewSureBetsB, EventArgs.Empty})
                    Application.DoEvents()
                    Dim frmO = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    Assert.Equal(CDate(rA.Cells("COLdaDateTimeMatchUser").Value).ToString("dd"), frmO.Controls.Find("txtMatchStartDatDD", True)(0).Text)
                    Assert.Equal("101.91", frmO.Controls.Find("txtCelkKoefZlodCom", True)(0).Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub EvidenceJistychSazekPro1BookCalculatesForChosenBookmaker()
        SubTest(Sub()
                    SubVypocetSLOW()
                    SubMenu("MenuEvidenceJistychSazek_1BOOK")
                    Dim frm = MyProject.Forms.frmMDIeviSureBets
                    frm.cmb1BOOK.SelectedIndex = 1      ' PINA, the only active bookmaker
                    frm.butVypocet.PerformClick()
                    Application.DoEvents()
                    Assert.Equal(100.7, FceNavratnost("SureBetsAbook")("F103")(0))
                    Assert.Equal(3, frm.DataGridViewSureBetsA.Rows.Count)
                    Assert.Contains("""PINA""", frm.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub JisteSazkyObecneGeneratesCombinationsAndOpensOpti()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    SubMenu("MenuJisteSazkyObecne")
                    Dim frm = MyProject.Forms.frmMDIvstuKoKu
                    Dim inKomb = FceTab("SELECT * FROM KombTypSaz").Rows.Count
                    Assert.True(inKomb > 0)
                    Assert.Equal(inKomb, frm.DataGridViewVSTUKO.Rows.Count)
                    frm.butGenNovaKombSazek.PerformClick()
                    Application.DoEvents()
                    ' OPTI holds the current row's bets A and B with their test odds (the odds group
                    ' opened is the one last used).
                    Dim rK = FceTab("SELECT inEnTypKurA, inEnTypKurB FROM KombTypSaz WHERE idAut = " & CInt(frm.DataGridViewVSTUKO.CurrentRow.Cells("idAut").Value)).Rows(0)
                    Dim frmO = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    For i = 0 To 1
                        Assert.Equal(arKurTest(CInt(rK(i))), CSng(frmO.Controls.Find("txtHodKur" & i, True)(0).Text), 2)
                        Assert.Contains(FceTypKurText(CShort(rK(i))), frmO.Controls.Find("lblSAKAtypKur" & i, True)(0).Text)
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub VstuKoKuProZapasEvidovatRecordsNewBatch()
        SubTest(Sub()
                    SubVypocetSLOW()
                    ' As the match list hands the match over (its stored odds in the arrays).
                    Dim loPoc As Long
                    Dim loId As Long = taListMatch.ScalarQuery_IdAutWhereStEventID_EQ("F103")
                    modKurzyRutinyPlus.SubFillArKurBookma(False, "F103", -1, False, False, loPoc)
                    modKurzyRutinyPlus.SubFillArBacLayExchan(False, loId, -1, False, modKurzyRutinyPlus.enEXCH01nA_Nabidky_BLtyp.enEXCH1_pouzNabidka_BL, loPoc)
                    MyProject.Forms.frmMDIparent.SubFrmMDIvstuKoKuClick(True, "Slovan Liberec v Bohemians Praha", "FOO Czech 1. Liga", Now.AddHours(50), "F103", loId, "FOO|CZE|1.L  |M", True, True)
                    Application.DoEvents()
                    MyProject.Forms.frmMDIvstuKoKu.butEvidSureBets.PerformClick()
                    Dim dt = FceTab("SELECT idAut, inDavkaKomb, sgKoefReturnMAX FROM SureBetsA WHERE stEvent_ID = 'F103'")
                    Assert.Equal(1, dt.Rows.Count)
                    Assert.Equal(2L, CLng(dt.Rows(0)(1)))
                    Assert.Equal(101.9, Math.Round(CDbl(dt.Rows(0)(2)), 1))
                    Assert.True(FceTab("SELECT * FROM SureBetsB WHERE idAut_SureBetsA = " & CLng(dt.Rows(0)(0))).Rows.Count > 0)
                    Assert.Equal(1, FceTab("SELECT * FROM SureBetsC WHERE idAut_SureBetsA = " & CLng(dt.Rows(0)(0))).Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub OptiSavesBetOnUnlistedExchangeUnderItsCode()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim stBook = modBookExchCurr.FceSazKanNazZkr5(modBookExchCurr.inBookDef)
                    Dim frmS = MyProject.Forms.frmMDIsureBets
                    Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                    ' Bet A is on an exchange that is not in the list of exchanges.
                    For Each stRad In {"0;38;2.6;-ZZZZ", "1;39;3.3;" & stBook, "2;40;3.4;" & stBook}
                        Dim ar = stRad.Split(";"c)
                        frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & modKurzyRutiny.FceTypKurText(CShort(ar(1))) & "~" & ar(3), ar(2), "10", "EUR", "N", "EUR", "0", "", "")
                    Next
                    MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUKOKUtoSURE:=stObs)
                    Application.DoEvents()
                    Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    CType(frm.Controls.Find("butUlozJakoEVIS", True)(0), Button).PerformClick()
                    Assert.Equal("-ZZZZ", CStr(FceTab("SELECT stSaKa5A FROM BetCombin").Rows(0)(0)))
                End Sub)
    End Sub

    <Fact>
    Public Sub OptiEqualisesStakesAndSavesToRegister()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim stBook = modBookExchCurr.FceSazKanNazZkr5(modBookExchCurr.inBookDef)
                    Dim frmS = MyProject.Forms.frmMDIsureBets
                    Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                    For Each stRad In {"0;38;2.6", "1;39;3.3", "2;40;3.4"}
                        Dim ar = stRad.Split(";"c)
                        frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & modKurzyRutiny.FceTypKurText(CShort(ar(1))) & "~" & stBook, ar(2), "10", "EUR", "N", "EUR", "0", "", "")
                    Next
                    MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUKOKUtoSURE:=stObs)
                    Application.DoEvents()
                    Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    Dim fce = Function(st As String) frm.Controls.Find(st, True)(0)
                    Dim fceVyhry = Function() {"txtVyhrEur0", "txtVyhrEur1", "txtVyhrEur2"}.Select(Function(n) CDbl(fce(n).Text)).ToArray()
                    ' Bet A fixed, the others 10 EUR lower: the wins differ; Vyrovnat evens them on the new total.
                    CType(fce("chkMeUpDo0"), CheckBox).Checked = True
                    CType(fce("cmd10Min"), Button).PerformClick()
                    Assert.True(fceVyhry().Max() - fceVyhry().Min() > 10)
                    CType(fce("cmdVyrovnat"), Button).PerformClick()
                    Assert.Equal("50.00", fce("txtCelkVsazEurCom").Text)
                    Assert.True(fceVyhry().Max() - fceVyhry().Min() < 0.03)
                    Assert.Equal(101.85, CDbl(fce("txtCelkKoefZlodCom").Text), 1)
                    CType(fce("cmdDefault"), Button).PerformClick()
                    Assert.Equal("60.00", fce("txtCelkVsazEurCom").Text)
                    CType(fce("butUlozJakoEVIS"), Button).PerformClick()
                    Dim dt = FceTab("SELECT stMatchDescr, reVkladCelk, reKoefSum, stSaKa5A, reOddTickC FROM BetCombin")
                    Assert.Equal(1, dt.Rows.Count)
                    Assert.Equal({"Liberec v Bohemians", "60", "101.86", stBook, "3.4"}, dt.Rows(0).ItemArray.Select(Function(o) Convert.ToString(o, Globalization.CultureInfo.InvariantCulture)).ToArray())
                End Sub)
    End Sub

    <Fact>
    Public Sub OptiDrawWinRefundsDrawNoBetOfRowBefore()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim stBook = modBookExchCurr.FceSazKanNazZkr5(modBookExchCurr.inBookDef)
                    Dim frmS = MyProject.Forms.frmMDIsureBets
                    Dim stObs = frmS.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                    ' Bet B is the away side with the draw refunded (asi0:0 _2), bet C the draw.
                    For Each stRad In {"0;38;2.6", "1;117;1.8", "2;39;3.3"}
                        Dim ar = stRad.Split(";"c)
                        frmS.SubPripojBeznouVetuVstupSouboruSURE(stObs, CInt(ar(0)), "BAC~" & modKurzyRutiny.FceTypKurText(CShort(ar(1))) & "~" & stBook, ar(2), "10", "EUR", "N", "EUR", "0", "", "")
                    Next
                    MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUKOKUtoSURE:=stObs)
                    Application.DoEvents()
                    Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    Dim fce = Function(st As String) CDbl(frm.Controls.Find(st, True)(0).Text)
                    ' A draw pays C's stake at 3.3 and gives back B's whole stake.
                    Assert.Equal(fce("txtVsazMe2") * 3.3 + fce("txtVsazMe1"), fce("txtVyhrEur2"), 1)
                End Sub)
    End Sub

    ''' <summary>Two OPTI windows opened one after the other: each lies wholly inside the main window's work area,
    ''' and the second stands higher than the first (cascaded, not on top of it).</summary>
    <Fact>
    Public Sub OptiWindowsCascadeInsideMainWindow()
        SubTest(Sub()
                    Dim stBook = modBookExchCurr.FceSazKanNazZkr5(modBookExchCurr.inBookDef)
                    For i = 1 To 2
                        Dim stObs = MyProject.Forms.frmMDIsureBets.FceGenerujHlavickuVstupSouboruSURE("20", "12", "2030", "18", "00", -1, "Czech 1. Liga", "", "Liberec v Bohemians", 3)
                        MyProject.Forms.frmMDIsureBets.SubPripojBeznouVetuVstupSouboruSURE(stObs, 0, "BAC~" & modKurzyRutiny.FceTypKurText(38) & "~" & stBook, "2.6", "10", "EUR", "N", "EUR", "0", "", "")
                        MyProject.Forms.frmMDIparent.FceFrmSureBets_1to3(False, False, stObs_VSTUKOKUtoSURE:=stObs)
                        Application.DoEvents()
                    Next
                    Dim frmPrvni = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets-1")
                    Dim frmDruhe = MyProject.Forms.frmMDIparent.MdiChildren.First(Function(f) f.Name = "frmMDIsureBets0")
                    Dim mdi = MyProject.Forms.frmMDIparent.Controls.OfType(Of MdiClient)().First()
                    Assert.InRange(frmPrvni.Bottom, 0, mdi.ClientSize.Height)
                    Assert.True(frmDruhe.Top < frmPrvni.Top, frmDruhe.Top & " / " & frmPrvni.Top)
                End Sub)
    End Sub

    ''' <summary>OPTI on the 20.12.2030 18:00 match of Czech 1. Liga with three bets.</summary>
    Private Shared Function FceOpti() As Form
        Return SureBetsFixTests.FceOptiPina("0;38;2.6;EUR;0;", "1;39;3.3;EUR;0;", "2;40;3.4;EUR;0;")
    End Function

    ''' <summary>Runs akce while a timer answers the message boxes that come up.</summary>
    Friend Shared Sub SubSeZavrenimZprav(akce As Action)
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.Close())
            tmr.Start()
            akce()
        End Using
    End Sub

    ''' <summary>Day 31 left in the day box after February is chosen: a step of the day spinner either way
    ''' keeps the user's date (a message says the value is wrong) instead of failing or showing year 0001.</summary>
    <Fact>
    Public Sub OptiDaySpinnerKeepsDateThatIsNoDate()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim frm = FceOpti()
                    Dim fce = Function(st As String) frm.Controls.Find(st, True)(0)
                    fce("txtMatchStartDatDD").Text = "31"
                    CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex = 1
                    SubSeZavrenimZprav(Sub() CType(fce("num1denUpDo"), NumericUpDown).Value = 2)
                    SubSeZavrenimZprav(Sub() CType(fce("num1denUpDo"), NumericUpDown).Value = 0)
                    Assert.Equal({"31", "2030"}, {fce("txtMatchStartDatDD").Text, fce("txtMatchStartDatYYYY").Text})
                    Assert.Equal(1, CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex)
                End Sub)
    End Sub

    ''' <summary>Day 31 left in the day box after February is chosen: a step of the 15-minute spinner keeps the
    ''' user's date and time (a message says the value is wrong) instead of writing 01.01.0001 over them.</summary>
    <Fact>
    Public Sub Opti15MinSpinnerKeepsDateThatIsNoDate()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim frm = FceOpti()
                    Dim fce = Function(st As String) frm.Controls.Find(st, True)(0)
                    fce("txtMatchStartDatDD").Text = "31"
                    CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex = 1
                    SubSeZavrenimZprav(Sub() CType(fce("num15minUpDo"), NumericUpDown).Value = 2)
                    Assert.Equal({"31", "2030", "18", "00"}, {"txtMatchStartDatDD", "txtMatchStartDatYYYY", "txtMatchStartCasHH", "txtMatchStartCasMM"}.Select(Function(n) fce(n).Text).ToArray())
                    Assert.Equal(1, CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex)
                End Sub)
    End Sub

    ''' <summary>Saving a combination whose date boxes hold no date (31 February, or no day) stores nothing
    ''' and says the value is wrong, instead of failing the click.</summary>
    <Fact>
    Public Sub OptiSaveOfDateThatIsNoDateStoresNothing()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim frm = FceOpti()
                    Dim fce = Function(st As String) frm.Controls.Find(st, True)(0)
                    fce("txtMatchStartDatDD").Text = "31"
                    CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex = 1
                    SubSeZavrenimZprav(Sub() CType(fce("butUlozJakoEVIS"), Button).PerformClick())
                    fce("txtMatchStartDatDD").Text = ""
                    SubSeZavrenimZprav(Sub() CType(fce("butUlozEVIS"), Button).PerformClick())
                    Assert.Equal(0, FceTab("SELECT * FROM BetCombin").Rows.Count)
                End Sub)
    End Sub

    ''' <summary>The day spinner steps 05.03.2030 to 06.03.2030, and the 15-minute spinner 20.12.2030 18:00 to
    ''' 17:45 of the same day, whatever the machine's culture reads first in a date.</summary>
    <Fact>
    Public Sub OptiDaySpinnerStepsTheDayNotTheMonth()
        SubTest(Sub()
                    TestProgram.FceNovaTestDB()
                    Dim frm = FceOpti()
                    Dim fce = Function(st As String) frm.Controls.Find(st, True)(0)
                    fce("txtMatchStartDatDD").Text = "05"
                    CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex = 2
                    SubSeZavrenimZprav(Sub() CType(fce("num1denUpDo"), NumericUpDown).Value = 2)
                    Assert.Equal({"06", "2030"}, {fce("txtMatchStartDatDD").Text, fce("txtMatchStartDatYYYY").Text})
                    Assert.Equal(2, CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex)
                    fce("txtMatchStartDatDD").Text = "20"
                    CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex = 11
                    SubSeZavrenimZprav(Sub() CType(fce("num15minUpDo"), NumericUpDown).Value = 0)
                    Assert.Equal({"20", "17", "45"}, {"txtMatchStartDatDD", "txtMatchStartCasHH", "txtMatchStartCasMM"}.Select(Function(n) fce(n).Text).ToArray())
                    Assert.Equal(11, CType(fce("cmbMatchStartDatMes"), ComboBox).SelectedIndex)
                End Sub)
    End Sub

End Class
