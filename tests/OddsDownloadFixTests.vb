Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports ZalteVik.My

''' <summary>
''' The odds download of one match from the match list's menu beside the competition download
''' (Jisté sázky › Download kurzů – pro Soutěž) on the one reused dialog frmZalteVikDown, and the
''' bookmaker choice of the odds window (ODD1) in both odds sources, against the stand-in odds of the
''' Premier League (PINA active, B365 not).
''' </summary>
Public Class OddsDownloadFixTests

    Private Const stSOUTEZ As String = "FOO|ENG|1.L  |M"

    ''' <summary>Runs spust, which shows the download dialog modally; akce runs in the dialog once it is shown, and then it closes.</summary>
    Friend Shared Sub SubDialog(spust As Action, akce As Action(Of frmZalteVikDown))
        Dim chyba As ExceptionDispatchInfo = Nothing
        Dim frm = MyProject.Forms.frmZalteVikDown
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     tmr.Stop()
                                     Try
                                         akce(frm)
                                     Catch ex As Exception
                                         chyba = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                     frm.Close()
                                 End Sub
            Dim hShown As EventHandler = Sub() tmr.Start()
            AddHandler frm.Shown, hShown
            spust()
            RemoveHandler frm.Shown, hShown
        End Using
        If chyba IsNot Nothing Then chyba.Throw()
        Assert.False(frm.Visible)
    End Sub

    ''' <summary>The match list's menu item "Download kurzů pro zápas" on row inRAD.</summary>
    Private Shared Sub SubDownProZapas(inRAD As Integer)
        Dim frm = MyProject.Forms.frmMDIseznZapa
        frm.DataGridViewSEZA.CurrentCell = frm.DataGridViewSEZA.Rows(inRAD).Cells(6)
        GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
            {frm.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
        Dim inPol = frm.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 3).Index     'enTypCinnDownKurzZapa03
        GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
            {frm.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inPol, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
    End Sub

    Private Shared Function FceKurzuPINA(stEventID As String) As Integer
        Dim dt As New ZalteVikSQLiDataSet.ListOddsDataTable
        taListOdds.FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(dt, stEventID, "PINA")
        Return dt.Count
    End Function

    <Fact>
    Public Sub DownloadKurzuProZapasClosesAndWorksBesideCompetitionDownload()
        Dim hlidac = StartTests.Watchdog(180)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            ' The dialog as a new session first opens it.
            MyProject.Forms.frmZalteVikDown = Nothing
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW
            FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
            FceZapasPremierLeague("E202", "Liverpool v Manchester City", 31)
            SubMenu("MenuSeznamZapasu")

            ' Opened first for a match, its hidden time boxes must not stop it from closing.
            SubDialog(Sub() SubDownProZapas(0), Sub(f) f.butDownload.PerformClick())
            Assert.Equal(1, FceKurzuPINA("E201"))

            ' The competition download that follows can choose its competition; it leaves a span of
            ' 1 hour in the dialog.
            Dim boVyber As Boolean = False
            SubDialog(Sub() SubMenu("MenuJenDownSuBeProSoutez"), Sub(f) boVyber = f.cmbPopisSouteze.Enabled)
            Assert.True(boVyber)

            ' A match 31 hours ahead still gets its odds (past the five-minute limit of the first).
            ta_Ver.UpdateQuerySETstInfoProgram_ZapaWHEREidAutEQ("1234567890", 1)
            SubDialog(Sub() SubDownProZapas(1), Sub(f) f.butDownload.PerformClick())
            Assert.Equal(1, FceKurzuPINA("E202"))
        Finally
            TestProgram.SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub DownloadKurzuProZapasKeepsOddsOfMatchListedAfterIt()
        Dim hlidac = StartTests.Watchdog(180)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW
            FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
            FceZapasPremierLeague("E202", "Liverpool v Manchester City", 31)
            SubMenu("MenuSeznamZapasu")
            SubDialog(Sub() SubDownProZapas(1), Sub(f) f.butDownload.PerformClick())
            Assert.Equal(1, FceKurzuPINA("E202"))

            ' The odds file lists Liverpool v Manchester City after Arsenal v Chelsea; the odds of
            ' the first match leave the stored odds of the later one.
            ta_Ver.UpdateQuerySETstInfoProgram_ZapaWHEREidAutEQ("1234567890", 1)
            SubDialog(Sub() SubDownProZapas(0), Sub(f) f.butDownload.PerformClick())
            Assert.Equal(1, FceKurzuPINA("E201"))
            Assert.Equal(1, FceKurzuPINA("E202"))
        Finally
            TestProgram.SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    <Theory>
    <InlineData(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW)>
    <InlineData(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO)>
    Public Sub OddsWindowAllShowsInactiveBookmakers(enZDROJ As frmZalteVikDown.enKurzyDowSlowTurboTyp)
        Dim hlidac = StartTests.Watchdog(120)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZDROJ
            FceCti__IndexDown("", False)
            Dim loId = FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
            If enZDROJ = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW Then
                ' SLOW shows stored odds: those of all bookmakers, as the download stores them on its choice "všechny".
                Using frmD As New frmZalteVikDown
                    frmD.rabKurzyVsech.Checked = True
                    Dim stBack As String = "|"
                    frmD.FceDownKurzSout_ZalteVikOKbyErr(stSOUTEZ, "http://www.zaltevik.example/LM/FOO/ENG_1L.TXT", "", -1, "", FceSeznListMatch(Date.MinValue, Date.MaxValue),
                                                         Nothing, Nothing, True, Date.MinValue, Date.MaxValue, stBack, True, True, False, True)
                End Using
            End If
            MyProject.Forms.frmMDIparent.SubMenuKurzyProZapas1ClickPom(False, loId, "E201", 0, "FOO Premier League", "Arsenal v Chelsea", Now, stSOUTEZ, True)
            Dim frm = MyProject.Forms.frmMDIoddsZobZal
            Dim FceNazvy = Function() frm.ZalteVikSQLiDataSet._WorKon0.Cast(Of DataRow)().Select(Function(r) CStr(r(1))).ToArray()
            Assert.Contains("PinnacleSports", FceNazvy())
            Assert.DoesNotContain("Bet365", FceNazvy())
            frm.rabSaKaALL.PerformClick()
            Application.DoEvents()
            Assert.Contains("Bet365", FceNazvy())
        Finally
            TestProgram.SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

End Class
