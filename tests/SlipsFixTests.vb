Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Issue 23: the odds window (ODD1) in TURBO with only the active bookmakers/exchanges, opened by a double
''' click in Current prices › Prices for matches; the match list's football download with a line of an
''' unknown sport.
''' </summary>
Public Class SlipsFixTests

    ''' <summary>Fresh database with one Premier League match in TURBO; restores the source and closes the windows.</summary>
    Private Shared Sub SubTurbo(akce As Action)
        Dim hlidac = StartTests.Watchdog(120)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO
            FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
            akce()
        Finally
            SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub OddsWindowTurboOnlyActiveShowsActiveExchange()
        SubTurbo(Sub()
                     SubMenu("MenuKurzyProZapasy")
                     Dim frm = MyProject.Forms.frmMDIseznZapa
                     GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_CellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                         {frm.DataGridViewSEZA, New DataGridViewCellMouseEventArgs(6, 0, 10, 10, New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0))})
                     Dim frmOdd = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIoddsZobZal)().Single()
                     Dim arNazvy = frmOdd.ZalteVikSQLiDataSet._WorKon0.Cast(Of DataRow)().Select(Function(r) CStr(r(1))).ToArray()
                     Assert.Contains("PinnacleSports", arNazvy)
                     Assert.Contains("-BetFair", arNazvy)     'its back and lay rows
                 End Sub)
    End Sub

    <Fact>
    Public Sub FootballDownloadCountsUnknownSportIncorrect()
        ' the stand-in of tests/run serves stubs/bin/Debug/data; its football list gets a line of sport XXX for this test
        Dim stSeznam = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs", "bin", "Debug", "data", "lists.example", "LM", "ListMatchesFoo.TXT")
        Dim stPuvodni = File.ReadAllText(stSeznam)
        Try
            File.WriteAllText(stSeznam, "X101;XXX;CZE;1.L  ;M;S3;{H+5};Czech 1. Liga;Sparta Praha v Slavia Praha;CZE;SPA;SLA" & vbLf & stPuvodni)
            SubTurbo(Sub()
                         SubMenu("MenuSeznamZapasu")
                         Using tmr As New Timer With {.Interval = 100}
                             AddHandler tmr.Tick, Sub()
                                                      For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                                          f.Close()
                                                      Next
                                                  End Sub
                             tmr.Start()
                             MyProject.Forms.frmMDIseznZapa.butDownload_ZalteVikLIMAfoo.PerformClick()
                         End Using
                         Dim dt As New ZalteVikSQLiDataSet.ListMatchDataTable
                         taListMatch.Fill(dt)
                         Assert.Equal({"E201", "E202", "F101", "F102", "F103"}, dt.Select(Function(r) r.stEvent_ID).OrderBy(Function(s) s).ToArray())
                     End Sub)
        Finally
            File.WriteAllText(stSeznam, stPuvodni)
        End Try
    End Sub

End Class
