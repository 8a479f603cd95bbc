Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' The data layer against a fresh database built from the shipped schema (_DATA\zaltevik.sql): the ListMatch
''' queries the downloads and the match list rest on, the surebet header insert, and the two views; and the
''' name lists the build lays into the program folder, as the states, competitions and teams screens show them.
''' </summary>
Public Class DataLayerTests

    Private Shared ReadOnly daT0 As New Date(2024, 3, 9, 12, 0, 0)

    ''' <summary>Four matches an hour apart (GMT 12:00-15:00, user time an hour later); their competition keys run backwards.</summary>
    Private Shared Sub SubCtyriZapasy()
        For i As Integer = 0 To 3
            taListMatch.InsertQuery("E" & i, "FOO", "CZE", "1.L", "M", "C", 1, "CZE", "1. liga", "FOO|CZE|1.L  |M" & (3 - i),
                                    daT0.AddHours(i), daT0.AddHours(i + 1), "Sparta v Slavia " & i, 1.5D, "", "SPART", "SLAVI", 0, "ZV", False, "SLAVI", False)
        Next
    End Sub

    <Fact>
    Public Sub ListMatchTimeWindowFillsAndDeleteRemovesMatchAndOlderOnes()
        TestProgram.FceNovaTestDB()
        SubCtyriZapasy()
        Dim dt As New ZalteVikSQLiDataSet.ListMatchDataTable
        ' The 13:00-14:00 GMT window holds the second and third match, sorted by competition key.
        taListMatch.Fill_GmtOdDoORDERBYstSpo3Sta3Sou5Wom3(dt, daT0.AddHours(1), daT0.AddHours(2))
        Assert.Equal({"E2", "E1"}, dt.Select(Function(r) r.stEvent_ID).ToArray())
        Assert.Equal("|E1,2|E2,3|", FceSeznListMatch(daT0.AddHours(1), daT0.AddHours(2)))
        ' Deletes match 4 and every match whose user time is before 14:00 (the first one).
        Assert.Equal(2, taListMatch.DeleteQuery_idAutEQ_OR_daDateTimeMatchUserLT(4, daT0.AddHours(2)))
        taListMatch.Fill(dt)
        Assert.Equal({"E1", "E2"}, dt.Select(Function(r) r.stEvent_ID).ToArray())
    End Sub

    <Fact>
    Public Sub SureBetsHeaderInsertKeepsCompetitionKey()
        TestProgram.FceNovaTestDB()
        Assert.Equal(1, taSureBetsA.InsertQuery("E1", 2, "FOO|CZE|1.L  |M", "1. liga", "Sparta v Slavia", daT0, daT0.AddHours(1),
                                                "", "par", 7, 0, 0, 0, 0, daT0))
        Dim dt As New ZalteVikSQLiDataSet.SureBetsADataTable
        taSureBetsA.FillWhereCisloDavkyOdDoORDERbyDatCasMatchUser(dt, 7, 7, daT0)
        Assert.Equal("FOO|CZE|1.L  |M", dt.Single().stSpo3Sta3Sou5Wom3)
    End Sub

    <Fact>
    Public Sub ViewsJoinExchangeOddsToTheirMatch()
        TestProgram.FceNovaTestDB()
        SubCtyriZapasy()
        taOddsExch.InsertQueryOEx(3, "BEFA", 38, "tip1", "2.10", 150, "EUR", "2.12", 40, "ZV", False)
        Dim ta As New ZalteVikSQLiDataSetTableAdapters.View_ListMatch_OddsExch1TableAdapter
        ta.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        Dim dt As New ZalteVikSQLiDataSet.View_ListMatch_OddsExch1DataTable
        ta.FillBy_IdAutListMatchORall(dt, 3, "NO")
        Dim r = dt.Single()
        Assert.Equal({"Sparta v Slavia 2", "BEFA", "2.10", "2.12", "150"}, {r.stMatch50, r.stExch4, r.stOddBAC, r.stOddLAY, r.sgAmoBAC})
        Assert.Equal(0, ta.FillBy_IdAutListMatchORall(dt, 2, "NO"))
        Dim ta1 As New ZalteVikSQLiDataSetTableAdapters.View_ListMatch_ListOdds1TableAdapter
        ta1.Connection.ConnectionString = stConnectionString_ZalteVikSQLiAktualni
        Assert.Equal(1, ta1.Fill(New ZalteVikSQLiDataSet.View_ListMatch_ListOdds1DataTable))
    End Sub

    ''' <summary>Cell texts of one column of a screen's grid.</summary>
    Private Shared Function FceSloupec(grid As DataGridView, inCol As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(inCol).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ShippedNameListsFillStatesCompetitionsAndTeamsScreens()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frmP = MyProject.Forms.frmMDIparent
        Try
            frmP.Show()
            For Each stMENU In {"MenuStatyEUR", "MenuSoutTeamFOO"}
                SubMenu(stMENU)
            Next
            Dim frmSta = MyProject.Forms.frmMDIstates
            Assert.Contains("CZE", FceSloupec(frmSta.DataGridView1, 0))
            Assert.DoesNotContain("USA", FceSloupec(frmSta.DataGridView1, 0))
            ' Competitions with their team counts.
            Dim frmSou = MyProject.Forms.frmMDIsouMuz
            Dim inRad = Array.IndexOf(FceSloupec(frmSou.DataGridView1, 0), "CZE,1.L")
            Assert.Equal("3", CStr(frmSou.DataGridView1.Rows(inRad).Cells(2).Value))
            ' The state's detail lists its teams.
            frmSta.DataGridView1.CurrentCell = frmSta.DataGridView1.Rows(Array.IndexOf(FceSloupec(frmSta.DataGridView1, 0), "CZE")).Cells(0)
            frmSta.butDetail.PerformClick()
            Application.DoEvents()
            ' A header row for the competition, then its three teams.
            Assert.Equal({"====", "  1.", "  2.", "  3."}, FceSloupec(MyProject.Forms.frmMDIsouMuzDet.DataGridView1, 1))
        Finally
            For Each f As Form In frmP.MdiChildren
                f.Close()
            Next
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' The bookmaker/exchange name list as the start reads it (Names_BookExch.TXT), here with a blank line
    ''' after its first row: it is read whole, as without the blank line.
    ''' </summary>
    <Fact>
    Public Sub BookExchNameListWithBlankLineIsReadWhole()
        Dim hlidac = StartTests.Watchdog(120)
        MyProject.Forms.frmMDIparent.Show()
        Dim stPuvodni = stSpecNames_BookExch
        Dim stSoub = Path.Combine(Path.GetTempPath(), "Names_BookExch_" & Guid.NewGuid().ToString("N") & ".TXT")
        Dim stDatCas As String = "", stZkr4 As String = ""
        Try
            Dim stObsah = File.ReadAllText(stPuvodni)
            File.WriteAllText(stSoub, stObsah.Insert(stObsah.IndexOf(vbCrLf) + 2, vbCrLf))
            stSpecNames_BookExch = stSoub
            Assert.True(FceInitCtiNames_BookExch(stDatCas, stZkr4))
            Assert.Equal(stHLEDseznZkr4_BookExch, stZkr4)
            Assert.Equal(stHLEDbookExchDATCAS, stDatCas)
        Finally
            stSpecNames_BookExch = stPuvodni
            FceInitCtiNames_BookExch(stDatCas, stZkr4)
            File.Delete(stSoub)
            hlidac.Cancel()
        End Try
    End Sub

End Class
