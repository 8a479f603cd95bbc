' Tests the match-list window for each menu job that opens it, on a database rebuilt for every
' test. FceZapas and SubKurzy insert a match into ListMatch and its odds rows into ListOdds with
' plain SQL. SubSeznam sets the odds source and inserts three matches: one 8 hours ahead with two
' odds rows, one 31 hours ahead without odds and one two days past with one. It then opens the
' list through the menu, runs the test body and restores the source in Finally. SubGrid calls the
' list's private grid handlers through reflection, as the grid would raise them.
Imports System.Data.SQLite
Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' The match list frmMDIseznZapa as the five menu jobs open it (Aktuální kurzy › Seznam zápasů, › Kurzy
''' pro zápasy; Výhodné sázky › pro zápas; Jisté sázky › Download + … pro zápas, › Výpočet pro zápas),
''' filled from a fresh test database; the list's Shown reads the competition index from the stand-in
''' (http_proxy, set by tests/run).
''' </summary>
Public Class SeznZapaTests

    ''' <summary>
    ''' The combined key written to stSpo3Sta3Sou5Wom3; its parts match the separate columns FOO,
    ''' ENG, the padded 1.L and M, so the padding must stay.
    ''' </summary>
    Private Const stSOUTEZ As String = "FOO|ENG|1.L  |M"

    ''' <summary>A match of stSOUTEZ in ListMatch with inKURZU bookmaker odds rows; returns its idAut.</summary>
    Private Shared Function FceZapas(stEventID As String, stZapas As String, daUser As Date, inKURZU As Integer) As Long
        Using con As New SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            ' The match starts with priority 3, and GMT and user time get the same value.
            ' loPocOddsBookOrExch records the number of odds rows added below, and
            ' last_insert_rowid returns the new idAut in the same command.
            Dim cmd As New SQLiteCommand("INSERT INTO ListMatch (stEvent_ID, stSport3, stKodSta3, stKodSou5, stKodWom3, shPrio, stStates19, " &
                "stLeague50, stSpo3Sta3Sou5Wom3, daDateTimeMatchGMT, daDateTimeMatchUser, stMatch50, stZkrDom5, stZkrHos5, stHosteSort20, " &
                "loPocOddsBookOrExch) VALUES (@ev, 'FOO', 'ENG', '1.L  ', 'M', 3, 'ENG', 'Premier League', @sou, @da, @da, @zap, 'AAA', 'BBB', @zap, @n); " &
                "SELECT last_insert_rowid();", con)
            cmd.Parameters.AddWithValue("@ev", stEventID)
            cmd.Parameters.AddWithValue("@sou", stSOUTEZ)
            cmd.Parameters.AddWithValue("@da", daUser)
            cmd.Parameters.AddWithValue("@zap", stZapas)
            cmd.Parameters.AddWithValue("@n", inKURZU)
            Dim loId As Long = CLng(cmd.ExecuteScalar())
            ' The odds rows go in through SubKurzy's own connection, after the match row exists.
            SubKurzy(stEventID, inKURZU)
            Return loId
        End Using
    End Function

    ''' <summary>inKURZU rows of 1X2 odds of a bookmaker for the event in ListOdds.</summary>
    Private Shared Sub SubKurzy(stEventID As String, inKURZU As Integer)
        Using con As New SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            For i As Integer = 1 To inKURZU
                Dim cmd As New SQLiteCommand("INSERT INTO ListOdds (stEvent_ID, stEvent_IDsaka, stSaKa4, byIdent, " &
                    String.Join(", ", Enumerable.Range(1, 18).Select(Function(k) "stKurz" & k.ToString("00"))) & ", daLastWri, boAmeInv, stSour2) " &
                    "VALUES (@ev, @ev, @sk, 0, '1.95', '3.60', '4.10'" & String.Concat(Enumerable.Repeat(", ''", 15)) & ", @da, 0, 'ZV')", con)
                cmd.Parameters.AddWithValue("@ev", stEventID)
                ' The first row is for PINA and any further ones for B365, so two rows give two
                ' bookmakers for the event.
                cmd.Parameters.AddWithValue("@sk", If(i = 1, "PINA", "B365"))
                cmd.Parameters.AddWithValue("@da", Now)
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>Runs one match-list job: fresh DB, matches, the menu handler, then the test body with the list.</summary>
    Private Shared Sub SubSeznam(enZDROJ As frmZalteVikDown.enKurzyDowSlowTurboTyp, stMENU As String, akce As Action(Of frmMDIseznZapa, Long, Long))
        ' A longer watchdog than the settings tests, since the list also reads the competition
        ' index when shown.
        Dim hlidac = StartTests.Watchdog(180)
        Dim frmP = MyProject.Forms.frmMDIparent
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            frmP.Show()
            TestProgram.FceNovaTestDB()
            ' The source is set before the menu opens the list, so the list and its menu items
            ' follow it.
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZDROJ
            Dim loId1 = FceZapas("E201", "Arsenal v Chelsea", Now.AddHours(8), 2)
            Dim loId2 = FceZapas("E202", "Liverpool v Manchester City", Now.AddHours(31), 0)
            ' The past match is excluded by every job's list, so only the first two can appear.
            FceZapas("E100", "Everton v Fulham", Now.AddDays(-2), 1)

            ' The menu item's own handler (items hidden for the other odds source cannot be clicked).
            SubMenu(stMENU)
            Dim frm = MyProject.Forms.frmMDIseznZapa
            Assert.True(frm.Visible)
            akce(frm, loId1, loId2)
        Finally
            ' All MDI children close here, including windows the job opened from the list.
            For Each f As Form In frmP.MdiChildren
                f.Close()
            Next
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>Calls one of the list's private grid handlers as the grid raises it.</summary>
    Private Shared Sub SubGrid(frm As frmMDIseznZapa, stHANDLER As String, inRow As Integer, inCol As Integer, Optional inKlik As Integer = 1)
        ' The current cell is set first, as a real click would leave it; the handler is then
        ' called inKlik times, and two calls stand for a second click on the same cell.
        frm.DataGridViewSEZA.CurrentCell = frm.DataGridViewSEZA.Rows(inRow).Cells(inCol)
        For i As Integer = 1 To inKlik
            GetType(frmMDIseznZapa).GetMethod(stHANDLER, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.DataGridViewSEZA,
                New DataGridViewCellMouseEventArgs(inCol, inRow, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads the stMatch50 column by name, in grid order.
    ''' </summary>
    Private Shared Function FceZapasy(frm As frmMDIseznZapa) As String()
        Return frm.DataGridViewSEZA.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("stMatch50").Value)).ToArray()
    End Function

    <Fact>
    Public Sub SeznamZapasuListsComingMatchesAndPriorityClickIsSaved()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, "MenuSeznamZapasu",
            Sub(frm, loId1, loId2)
                Assert.Equal({"Arsenal v Chelsea", "Liverpool v Manchester City"}, FceZapasy(frm))
                ' A second click on the same "Pr" cell lowers the priority; the change goes to the database.
                SubGrid(frm, "DataGridViewSEZA_CellMouseClick", 1, 5, 2)
                Dim dt As New ZalteVikSQLiDataSet.ListMatchDataTable
                taListMatch.Fill(dt)
                ' The second row (Liverpool) drops from 3 to 2, and the first keeps its starting
                ' 3.
                Assert.Equal(2, dt.Single(Function(r) r.idAut = loId2).shPrio)
                Assert.Equal(3, dt.Single(Function(r) r.idAut = loId1).shPrio)
            End Sub)
    End Sub

    <Fact>
    Public Sub KurzyProZapasyListsMatchesWithOddsAndDoubleClickOpensTheirOdds()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, "MenuKurzyProZapasy",
            Sub(frm, loId1, loId2)
                ' Only the match with odds rows is listed here: Liverpool has none and Everton is
                ' past.
                Assert.Equal({"Arsenal v Chelsea"}, FceZapasy(frm))
                ' A double click on column 6 opens the odds window for that match's idAut, limited
                ' to current odds.
                SubGrid(frm, "DataGridViewSEZA_CellMouseDoubleClick", 0, 6)
                Dim frmOdd = MyProject.Forms.frmMDIoddsZobZal
                Assert.True(frmOdd.Visible)
                Assert.Equal(loId1, frmOdd.loIdAutListMatch_ZOBZAL)
                Assert.True(frmOdd.boJenAKT_ZOBZAL)
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyProZapasOpensValueBetsForClickedMatch()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, "MenuVyhodneSazkyProZapas",
            Sub(frm, loId1, loId2)
                ' Two clicks on column 6 of row 1 open value bets for Liverpool, using the
                ' bookmaker odds arrays.
                SubGrid(frm, "DataGridViewSEZA_CellMouseClick", 1, 6, 2)
                Dim frmValu = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
                Assert.Equal(loId2, frmValu.loIdAutListMatch_VALU)
                Assert.Equal("Liverpool v Manchester City", frmValu.stMatch50_VALU)
                Assert.True(frmValu.boUSEarKurBookmaVALU)
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadJisteSazkyProZapasOpensCombinationsForClickedMatch()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, "MenuDownloadJisteSazkyProZapas",
            Sub(frm, loId1, loId2)
                ' The same two-click gesture on row 0 opens the combination input for Arsenal,
                ' marked as called from the list with its event ID.
                SubGrid(frm, "DataGridViewSEZA_CellMouseClick", 0, 6, 2)
                Dim frmKoku = MyProject.Forms.frmMDIvstuKoKu
                Assert.True(frmKoku.Visible)
                Assert.True(frmKoku.boVyvolZ_frmMDIseznZapa_VsKOKU)
                Assert.Equal(loId1, frmKoku.loIdAutListMatch_VsKOKU)
                Assert.Equal("E201", frmKoku.stEventID_VsKOKU)
                ' TURBO keeps no odds in the database, so the filled arrays are not used.
                Assert.False(frmKoku.boUSEarBookmaKOKU)
            End Sub)
    End Sub

    <Fact>
    Public Sub VypocetJisteSazkyProZapasUsesStoredOddsOfDoubleClickedMatch()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, "MenuVypocetJisteSazkyProZapas",
            Sub(frm, loId1, loId2)
                Assert.Equal({"Arsenal v Chelsea"}, FceZapasy(frm))
                ' With the SLOW source, a double click on column 4 opens the combination input
                ' using the stored bookmaker odds.
                SubGrid(frm, "DataGridViewSEZA_CellMouseDoubleClick", 0, 4)
                Dim frmKoku = MyProject.Forms.frmMDIvstuKoKu
                Assert.True(frmKoku.Visible)
                Assert.Equal(loId1, frmKoku.loIdAutListMatch_VsKOKU)
                Assert.True(frmKoku.boUSEarBookmaKOKU)
            End Sub)
    End Sub

    ''' <summary>
    ''' The region/state dialog (button "+"): a double click on a slot places the state chosen in the
    ''' dialog's list there and closes the dialog.
    ''' </summary>
    <Theory>
    <InlineData(0)>
    <InlineData(8)>
    Public Sub RegStaDoubleClickOnSlotPlacesStateAndClosesDialog(inSLOT As Integer)
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, "MenuSeznamZapasu",
            Sub(frm, loId1, loId2)
                Dim stKod As String = ""
                Dim inTik As Integer = 0
                ' Polls every 100 ms; on the first tick with the dialog visible it picks row 2 and
                ' double-clicks slot inSLOT.
                Dim tmr As New Timer With {.Interval = 100}
                AddHandler tmr.Tick, Sub()
                                         Dim dlg = Application.OpenForms.OfType(Of frmRegiStat)().FirstOrDefault()
                                         If dlg Is Nothing OrElse Not dlg.Visible Then Return
                                         inTik += 1
                                         ' A later tick closes the dialog only if the double click
                                         ' left it open, so PerformClick still returns; inTik is
                                         ' then above 1 and the final check fails.
                                         If inTik > 1 Then
                                             dlg.Close()
                                             Return
                                         End If
                                         dlg.dgStaty.CurrentCell = dlg.dgStaty.Rows(2).Cells(0)
                                         stKod = CStr(dlg.dgStaty.CurrentRow.Cells(0).Value)
                                         ' A double click raises Click, then DoubleClick.
                                         Dim txt = CType(dlg.Controls.Find("txtRegSta" & inSLOT, True)(0), TextBox)
                                         For Each stMetoda In {"OnClick", "OnDoubleClick"}
                                             ' OnClick and OnDoubleClick are protected, so they
                                             ' are invoked through reflection on the slot's text
                                             ' box, in that order.
                                             GetType(Control).GetMethod(stMetoda, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txt, {EventArgs.Empty})
                                         Next
                                     End Sub
                tmr.Start()
                Try
                    ' The dialog opens modally, so this returns once it closes.
                    frm.butRegStaPlus.PerformClick()
                Finally
                    tmr.Dispose()
                End Try
                Assert.NotEqual("", stKod)
                ' The code read from the dialog's row must now sit in slot inSLOT of the list;
                ' slots 0 and 8 come from the InlineData.
                Assert.Equal(stKod, frm.FceDejRegStaSEZA(CShort(inSLOT)))
                ' The dialog was gone before the next tick.
                Assert.Equal(1, inTik)
            End Sub)
    End Sub

    <Fact>
    Public Sub PopupMenuDeletesOddsOfMatchThenOfCompetition()
        SubSeznam(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, "MenuSeznamZapasu",
            Sub(frm, loId1, loId2)
                ' Liverpool gets one odds row so a match-only delete can be told apart from a
                ' competition delete, which shares stSOUTEZ.
                SubKurzy("E202", 1)
                Dim loKurzu = Function(stEv As String) CLng(taListOdds.ScalarQueryCount_WhereStEventID_EQ(stEv))
                For Each enCinn In {10, 11}     'enTypCinnZrusKurzZapa10, enTypCinnZrusKurzSout11
                    ' Right-click builds the menu for the current row (Arsenal v Chelsea).
                    frm.DataGridViewSEZA.CurrentCell = frm.DataGridViewSEZA.Rows(0).Cells(6)
                    ' The right-click goes through MouseDown, which builds dgSubMenu for the
                    ' current row.
                    GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                        {frm.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
                    ' The menu row is picked by the action code in column 1, not by its position.
                    Dim inRad = frm.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = enCinn).Index
                    GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                        {frm.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inRad, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                    Assert.Equal(0L, loKurzu("E201"))
                    ' After action 10 only Arsenal's odds are gone and E202 keeps its row; after
                    ' 11 both are gone, since both matches belong to stSOUTEZ.
                    Assert.Equal(If(enCinn = 10, 1L, 0L), loKurzu("E202"))
                    ' Arsenal gets an odds row back before the competition delete, so that step
                    ' has rows to remove from both matches.
                    If enCinn = 10 Then SubKurzy("E201", 1)
                Next
            End Sub)
    End Sub

End Class
