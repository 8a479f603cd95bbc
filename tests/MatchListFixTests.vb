Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' The match list's pop-up menu (each item shown runs its own action; "Show prices for match" in
''' TURBO), its Football/Hockey download from the stand-in (http_proxy, set by tests/run), the
''' exchange view's pop-up (its items, Esc), and the odds window (ODD1) opened from Prices for matches.
''' </summary>
Public Class MatchListFixTests

    ''' <summary>Fresh database with one match, odds source enZDROJ, the match list open by stMENU; restores the source.</summary>
    Private Shared Sub SubSeznam(enZDROJ As frmZalteVikDown.enKurzyDowSlowTurboTyp, akce As Action(Of frmMDIseznZapa, Long), Optional stMENU As String = "MenuSeznamZapasu")
        Dim hlidac = StartTests.Watchdog(120)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZDROJ
            Dim loId = FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
            SubMenu(stMENU)
            akce(MyProject.Forms.frmMDIseznZapa, loId)
        Finally
            SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>A right-click on the first match builds the pop-up; returns the row that holds the action enCINN.</summary>
    Private Shared Function FcePopup(frm As frmMDIseznZapa, enCINN As Integer) As Integer
        frm.DataGridViewSEZA.CurrentCell = frm.DataGridViewSEZA.Rows(0).Cells(6)
        GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
            {frm.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
        Application.DoEvents()
        Return frm.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = enCINN).Index
    End Function

    <Fact>
    Public Sub PopupShowsItsItemsWholeUpToDeleteRow()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub(frm, loId)
                Dim inRad = FcePopup(frm, 0)     'enTypCinnZrusRad00, the last item
                ' Every item is shown whole, and a click on the menu's lowest line still hits the last item.
                Assert.Equal(inRad + 1, frm.dgSubMenu.DisplayedRowCount(False))
                Assert.Equal(inRad, frm.dgSubMenu.HitTest(10, frm.dgSubMenu.Height - 1).RowIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub PopupShowPricesInTurboOpensOddsOfMatch()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub(frm, loId)
                Dim inRad = FcePopup(frm, 5)     'enTypCinnOddsZobrAll05
                GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inRad, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                Dim frmOdd = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIoddsZobZal)().Single()
                Assert.Equal(loId, frmOdd.loIdAutListMatch_ZOBZAL)
                Assert.Contains(frmOdd.ZalteVikSQLiDataSet._WorKon0.Cast(Of DataRow)(), Function(r) r(1).ToString() = "PinnacleSports")
                Assert.Empty(MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIoddsZobrExch)())
            End Sub)
    End Sub

    ''' <summary>Clicks each download button; each download ends with its summary box, which is closed.</summary>
    Private Shared Sub SubStahni(ParamArray arBut() As Button)
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                         f.Close()
                                     Next
                                 End Sub
            tmr.Start()
            For Each but In arBut
                but.PerformClick()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FootballAndHockeyButtonsInsertServerMatches()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub(frm, loId)
                SubStahni(frm.butDownload_ZalteVikLIMAfoo, frm.butDownload_ZalteVikLIMAhoc)
                Dim dt As New ZalteVikSQLiDataSet.ListMatchDataTable
                taListMatch.Fill(dt)
                Assert.Equal({"E201", "E202", "F101", "F102", "F103", "H301", "H302"}, dt.Select(Function(r) r.stEvent_ID).OrderBy(Function(s) s).ToArray())
                ' The stored match is the one listed, kept under its own row.
                Assert.Equal(loId, dt.Single(Function(r) r.stEvent_ID = "E201").idAut)
                Dim drH = dt.Single(Function(r) r.stEvent_ID = "H301")
                Assert.Equal("HOC|CZE|1.L  |M", drH.stSpo3Sta3Sou5Wom3)
                Assert.Equal("Sparta Praha v Ocelari Trinec", drH.stMatch50)
                Assert.True(drH.daDateTimeMatchGMT > Date.UtcNow)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExchangeViewPopupShowsItsItemsAndEscHidesIt()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub(frmSez, loId)
                MyProject.Forms.frmMDIparent.SubMenuKurzyProZapasyExchClickPom(False, "E201", loId, "Premier League")
                Dim frm = MyProject.Forms.frmMDIoddsZobrExch
                GetType(frmMDIoddsZobrExch).GetMethod("DataGridView1_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.DataGridView1, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
                Assert.True(frm.dgSubMenu.Visible)
                Assert.Equal(3, frm.dgSubMenu.DisplayedRowCount(False))
                Assert.Equal(2, frm.dgSubMenu.HitTest(10, frm.dgSubMenu.Height - 1).RowIndex)
                ' Esc reaches the grid that has the focus, as a key press does.
                Dim msg = Message.Create(frm.DataGridView1.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)     'WM_KEYDOWN
                GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.DataGridView1, {msg})
                Assert.False(frm.dgSubMenu.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FootballDownloadCountsUnknownSportIncorrect()
        ' the stand-in of tests/run serves stubs/bin/Debug/data; its football list gets a line of sport XXX for this test
        Dim stSeznam = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs", "bin", "Debug", "data", "lists.example", "LM", "ListMatchesFoo.TXT")
        Dim stPuvodni = File.ReadAllText(stSeznam)
        Try
            File.WriteAllText(stSeznam, "X101;XXX;CZE;1.L  ;M;S3;{H+5};Czech 1. Liga;Sparta Praha v Slavia Praha;CZE;SPA;SLA" & vbLf & stPuvodni)
            SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
                Sub(frm, loId)
                    SubStahni(frm.butDownload_ZalteVikLIMAfoo)
                    Dim dt As New ZalteVikSQLiDataSet.ListMatchDataTable
                    taListMatch.Fill(dt)
                    Assert.Equal({"E201", "E202", "F101", "F102", "F103"}, dt.Select(Function(r) r.stEvent_ID).OrderBy(Function(s) s).ToArray())
                End Sub)
        Finally
            File.WriteAllText(stSeznam, stPuvodni)
        End Try
    End Sub

    ''' <summary>ODD1 in TURBO with only the active bookmakers/exchanges, opened by a double click in Current prices › Prices for matches.</summary>
    <Fact>
    Public Sub OddsWindowTurboOnlyActiveShowsActiveExchange()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub(frm, loId)
                GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_CellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.DataGridViewSEZA, New DataGridViewCellMouseEventArgs(6, 0, 10, 10, New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0))})
                Dim frmOdd = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIoddsZobZal)().Single()
                Dim arNazvy = frmOdd.ZalteVikSQLiDataSet._WorKon0.Cast(Of DataRow)().Select(Function(r) CStr(r(1))).ToArray()
                Assert.Contains("PinnacleSports", arNazvy)
                Assert.Contains("-BetFair", arNazvy)     'its back and lay rows
            End Sub, "MenuKurzyProZapasy")
    End Sub

End Class
