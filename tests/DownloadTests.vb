Imports ZalteVik.My

''' <summary>
''' Odds download (Aktuální kurzy › Download kurzů – pro Soutěž) against the stand-in web hosts of
''' stubs/, which tests/run starts and the tests reach through http_proxy.
''' </summary>
Public Class DownloadTests

    <Fact>
    Public Sub CompetitionDownloadStoresMatchesAndOdds()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()

            Dim frm As New frmZalteVikDown
            frm.stBOD_Spo3Sta3Sou5Wom3 = "FOO|ENG|1.L  |M"
            frm.loBOD_idAut = -1
            frm.stBOD_Event_ID = ""
            frm.enBOD_RezimZapSout = frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze
            frm.Show()
            Application.DoEvents()

            ' Load filled the competition list from the index and selected the caller's competition.
            Assert.Equal(3, frm.cmbPopisSouteze.Items.Count)
            Dim loRad As Long = frm.cmbPopisSouteze.SelectedIndex
            Assert.Equal("FOO|ENG|1.L  |M", wcTabIndeDown.SUffic_PR(0, loRad))

            ' What butDownload_Click does for one competition, over the longest span offered; the
            ' next-matches flag only leaves out its closing summary box.
            frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
            Dim daOd, daDo As Date
            frm.SubDatCasGMT_OdDo_FromHHMM_DelkaInt(False, frm.txtDownZapasyOdHH.Text, frm.txtDownZapasyOdMM.Text, _
                                                   MyProject.Forms.frmZalteVikDownSuBe.FceCmbIndToTimeSpan(frm.cmbPristiZapasy), daOd, daDo)
            Dim stHttp As String = Replace(Path.Combine("http://www.zaltevik.example/LM", wcTabIndeDown.SUffic_PR(4, loRad)), "\", "/")
            Dim stSezn As String = FceSeznListMatch(Date.MinValue, Date.MaxValue)
            ' A second download of the same file updates the stored rows instead of adding new ones.
            For i As Integer = 1 To 2
                Dim stBack As String = "|"
                Assert.Equal(0, CInt(frm.FceDownKurzSout_ZalteVikOKbyErr(frm.stBOD_Spo3Sta3Sou5Wom3, stHttp, "", -1, "", stSezn, Nothing, Nothing, True, _
                                                                          daOd, daDo, stBack, True, True, False, True)))
                Dim dtZapasy As New ZalteVikSQLiDataSet.ListMatchDataTable
                taListMatch.Fill(dtZapasy)
                Assert.Equal({"Arsenal v Chelsea", "Liverpool v Manchester City"}, dtZapasy.AsEnumerable().Select(Function(r) r.stMatch50).OrderBy(Function(s) s).ToArray())
                Assert.All(dtZapasy, Sub(r) Assert.Equal("FOO|ENG|1.L  |M", r.stSpo3Sta3Sou5Wom3))
                ' The plain match list shows matches with at least 0 odds counted.
                Assert.All(dtZapasy, Sub(r) Assert.False(r.IsloPocOddsBookOrExchNull()))

                Dim dtKurzy As New ZalteVikSQLiDataSet.ListOddsDataTable
                taListOdds.FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(dtKurzy, "E201", "PINA")
                Assert.Equal(1, dtKurzy.Count)
                ' Only active bookmakers are taken (rabKurzyJenAkt); Bet365 is not one in the shipped data.
                taListOdds.FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(dtKurzy, "E201", "B365")
                Assert.Equal(0, dtKurzy.Count)
                Dim dtBurza As New ZalteVikSQLiDataSet.OddsExchDataTable
                taOddsExch.FillBy1_where_IdAutListMatchEQ(dtBurza, taListMatch.ScalarQuery_IdAutWhereStEventID_EQ("E202"))
                Assert.Equal(3, dtBurza.Count)
                Assert.All(dtBurza, Sub(r) Assert.Equal("BEFA", r.stExch4))
            Next
            frm.Close()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' A women's world championship in the stand-in's index is labelled as a women's one in the download
    ''' window's competition list.
    ''' </summary>
    <Fact>
    Public Sub CompetitionListLabelsWomensChampionship()
        Dim hlidac = StartTests.Watchdog(120)
        ' the stand-in of tests/run serves stubs/bin/Debug/data; its index gets the championship for this test
        Dim stIndex = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs", "bin", "Debug", "data", "lists.example", "LM", "__IndexDown.TXT")
        Dim stPuvodni = File.ReadAllText(stIndex)
        Try
            File.WriteAllText(stIndex, stPuvodni & "FOO|WOR|CHW  |W|~|{H+72}|~|FOO/WOR_CHW.TXT|~|Women's World Cup|1" & vbCrLf)
            MyProject.Forms.frmMDIparent.Show()
            Dim frm As New frmZalteVikDown
            frm.stBOD_Spo3Sta3Sou5Wom3 = "FOO|WOR|CHW  |W"
            frm.loBOD_idAut = -1
            frm.stBOD_Event_ID = ""
            frm.enBOD_RezimZapSout = frmZalteVikDown.enBOD_RezimZapSoutTyp.enBOD_DownZapasySouteze
            frm.Show()
            Application.DoEvents()
            Dim stPopis = CStr(frm.cmbPopisSouteze.SelectedItem)
            frm.Close()
            Assert.EndsWith(", " & FceText("Mistrovství světa", "Worldchampionship", "Weltmeisterschaft") & " " & FceText("- Ženy", "- Women", "- Frauen"), stPopis)
        Finally
            File.WriteAllText(stIndex, stPuvodni)
            hlidac.Cancel()
        End Try
    End Sub

End Class
