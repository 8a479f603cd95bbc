' Exercises odds download, odds import, bookmaker value bets, general value bets, the
' bet-combination register and the odds windows of a match through their menus and handlers. Every
' test runs through SubUloha, which sets a fresh database, the odds source and the boProfi flag,
' and restores the source and flag afterwards. SubMenuModalne adds a timer that acts inside a
' modal dialog while the menu call blocks. Windows are then found among the MDI parent's children
' or the project's forms, and private handlers are invoked by reflection. Results are read from
' data tables, grids, OPTI fields or the database itself.
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports ZalteVik.My

''' <summary>
''' Odds download for the next matches and odds import (hidden menus), value bets of chosen
''' bookmakers (frmMDIvyhSazky1Book), general value bets (VALU), the register of bet combinations
''' (frmMDIeviSazek) and the odds windows of a match (ODD1, ODDE). Odds files come from the
''' stand-in of stubs/ (http_proxy, set by tests/run).
''' </summary>
Public Class ValueBetsTests

    ''' <summary>
    ''' The key must equal the index table's entry character for character, padding included,
    ''' because the lookup below compares with =.
    ''' </summary>
    Private Const stSOUTEZ As String = "FOO|ENG|1.L  |M"

    ''' <summary>Runs a menu handler that shows a modal dialog; akce runs in the shown dialog, which then closes.</summary>
    Private Shared Sub SubMenuModalne(stMENU As String, akce As Action(Of Form))
        ' Holds a failure from the tick so it can be thrown after the dialog has closed, with its
        ' original stack.
        Dim chyba As ExceptionDispatchInfo = Nothing
        ' The menu call blocks while its dialog is shown, so the test's work runs from timer ticks
        ' on the same UI thread.
        Using tmr As New Timer With {.Interval = 100}
            AddHandler tmr.Tick, Sub()
                                     Dim frmDlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                     If frmDlg Is Nothing Then Exit Sub
                                     ' The timer stops at the first modal form, so akce runs once
                                     ' even if the dialog stays open over several ticks.
                                     tmr.Stop()
                                     Try
                                         akce(frmDlg)
                                     Catch ex As Exception
                                         chyba = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                     ' The dialog is closed even after a failure, otherwise
                                     ' SubMenu would never return.
                                     frmDlg.Close()
                                 End Sub
            tmr.Start()
            SubMenu(stMENU)
        End Using
        ' The failure is rethrown here so it belongs to the test and not to the message loop.
        If chyba IsNot Nothing Then chyba.Throw()
    End Sub

    ''' <summary>Runs one job with a fresh database, the odds source enZDROJ and boProfi as given, restoring both.</summary>
    Private Shared Sub SubUloha(enZDROJ As frmZalteVikDown.enKurzyDowSlowTurboTyp, boPROFI_TEST As Boolean, akce As Action)
        ' The watchdog is taken before Try and cancelled in Finally on every exit path.
        Dim hlidac = StartTests.Watchdog(120)
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        ' boProfi is saved together with the source, since both are shared state that the next job
        ' reads.
        Dim boPuvodni = boProfi
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZDROJ
            ' The download and import tests pass True and all others pass False. Finally restores
            ' the previous value.
            boProfi = boPROFI_TEST
            akce()
        Finally
            ' Windows close before the shared values are restored, so the next job's Single
            ' lookups find only its own windows.
            SubZavriOkna()
            boProfi = boPuvodni
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub DownloadKurzuProPristiZapasyStoresOddsOfListedMatches()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, True,
            Sub()
                Dim loId = FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8, 1)
                ' SubDialog opens the download dialog through the menu and runs the second lambda
                ' inside it.
                OddsDownloadFixTests.SubDialog(Sub() SubMenu("MenuDownloadKurzuProPristiZapasy"),
                    Sub(frm)
                        frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
                        frm.butDownload.PerformClick()
                    End Sub)
                Dim dtKurzy As New ZalteVikSQLiDataSet.ListOddsDataTable
                ' Reads the stored odds of E201 for one bookmaker code. Exactly one row must
                ' exist.
                taListOdds.FillByOddsWhere_stEventIDbefaANDstSaKa4EQ(dtKurzy, "E201", "PINA")
                Assert.Equal(1, dtKurzy.Count)
                ' The price sits in a string column, so the assert searches all string cells for
                ' the FKK form of 1.95 rather than one named column.
                Assert.Contains(FKK(1.95F), dtKurzy(0).ItemArray.OfType(Of String)())
                Dim dtBurza As New ZalteVikSQLiDataSet.OddsExchDataTable
                ' Exchange rows are keyed by the match id returned by FceZapasPremierLeague, not
                ' by the event code.
                taOddsExch.FillBy1_where_IdAutListMatchEQ(dtBurza, loId)
                Assert.Equal(3, dtBurza.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportKurzuOffersTheOnlyImpFileAndItsMatchSearchGivesZeroWhenNothingMatches()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, True,
            Sub()
                FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8, 1)
                ' CreateDirectory does nothing if the folder exists. Every existing *.IM* file is
                ' removed so that the test file is the only one offered.
                Directory.CreateDirectory(stAdr_Impo)
                For Each stF In Directory.GetFiles(stAdr_Impo, "*.IM*")
                    File.Delete(stF)
                Next
                File.WriteAllText(stAdr_Impo & "\Kurzy_test.IMP", "0: FOO; Premier League; ENG; 1.L" & vbCrLf & "1: Everton; Fulham; 2030-05-04 15:00" & vbCrLf)
                Try
                    SubMenuModalne("MenuImportKurzu",
                        Sub(f)
                            Dim frm = DirectCast(f, frmZalteVikImpo)
                            ' The dialog already shows the single import file it found.
                            Assert.EndsWith("Kurzy_test.IMP", frm.txtVstupIMPkurzu.Text)
                            ' Import is disabled when the dialog opens, even with the file shown.
                            Assert.False(frm.butImport.Enabled)
                            ' What the check does for a type 1 line whose match is not in ListMatch.
                            Dim daZapas As Date, stZkrDom, stZkrHos, stDom, stHos, stZapas As String, shShoda As Short
                            ' A return of 0L means no ListMatch id was found. The kick-off passed
                            ' equals the time in the file's line.
                            Assert.Equal(0L, frm.FceSpoStaSouZapasToIdAut("FOO", "ENG", "1.L", "M", "EVERTON", "FULHAM", #5/4/2030 3:00:00 PM#,
                                                                         daZapas, stZkrDom, stZkrHos, stDom, stHos, stZapas, shShoda))
                            ' With no match found, the agreement output is 99.
                            Assert.Equal(99S, shShoda)
                        End Sub)
                Finally
                    ' The file is removed even when an assert fails, so later import runs do not
                    ' find it.
                    File.Delete(stAdr_Impo & "\Kurzy_test.IMP")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazky1BookProSoutezStoresValueBetsOfChosenBookmaker()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, False,
            Sub()
                SubMenu("MenuVyhodneSazkyPro_1BOOKproSoutez")
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvyhSazky1Book)().Single()
                ' The combo lists the competitions in the order of the index table.
                frm.cmbPopisSouteze.SelectedIndex = Enumerable.Range(0, CInt(wcTabIndeDown.CountSR)).First(Function(i) wcTabIndeDown.SUffic_PR(0, i) = stSOUTEZ)
                frm.cmbPristiZapasy.SelectedIndex = frm.cmbPristiZapasy.Items.Count - 1
                ' The bookmaker entry is found by its code prefix. butBookPlus then adds it to the
                ' chosen set, and butVypocet computes.
                frm.cmb1BOOK.SelectedIndex = frm.cmb1BOOK.Items.Cast(Of Object)().ToList().FindIndex(Function(o) CStr(o).StartsWith("PINA"))
                frm.butBookPlus.PerformClick()
                frm.butVypocet.PerformClick()
                ' Results come from the form's dataset table, and the grid must show the same
                ' number of rows.
                Dim dt = frm.ZalteVikSQLiDataSet.ValuBets1Book
                ' PINA's prices: 1X2 and double chance of the first match, 1X2 of the second.
                Assert.Equal(9, dt.Count)
                Assert.Equal(9, frm.DataGridView1.Rows.Count)
                Assert.All(dt, Sub(r) Assert.Equal("PINA", r.stBookVyp))
                ' Away win: Bet365's 4.20 (the read takes all bookmakers) beats the exchange's 4.30 less 5 % =
                ' 4.135 net and PINA's 4.10.
                Dim r2 = dt.Single(Function(r) r.stEvent_ID = "E201" AndAlso r.stTypKurTex = "tip2")
                ' The display text is the chosen bookmaker's price, then in brackets the best
                ' price found and its bookmaker code.
                Assert.Equal("4.10  ( 4.20:B365 )", r2.stKurzZobr)
                ' The range excludes the plain ratio 4.10 / 4.20 ≈ 97.6 % but holds the ratio of
                ' the net wins, 3.10 / 3.20 = 96.875 %.
                Assert.InRange(r2.sgProcNetWin, 96.5D, 97D)
                ' For the home win, 100 shows the chosen bookmaker's price is the best one
                ' counted.
                Assert.Equal(100D, dt.Single(Function(r) r.stEvent_ID = "E201" AndAlso r.stTypKurTex = "tip1").sgProcNetWin)
                ' The expected time is the current UTC date at the current hour plus 8, with
                ' minutes and seconds cut off. AddHours carries past midnight into the next day.
                Assert.Equal(Date.UtcNow.Date.AddHours(Date.UtcNow.Hour + 8), r2.daDateTimeMatchGMT)
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyObecneTypedOddsGiveNetOddsOfCombination()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, False,
            Sub()
                SubMenu("MenuVyhodneSazkyObecne")
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
                frm.cmbZaklTypKurzu.SelectedIndex = frm.cmbZaklTypKurzu.Items.Cast(Of Object)().ToList().FindIndex(Function(o) Trim(CStr(o)) = "tip1")
                GetType(frmMDIvaluBets).GetMethod("cmbZaklTypKurzu_DropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
                ' Combination 0 is a draw bet with a draw-no-bet on the home team.
                Assert.Equal("tipX", frm.labTyKu0a1.Text)
                Assert.Equal("asi0:0 _1", frm.labTyKu0b1.Text)
                ' Draw at 4 and home (draw no bet) at 2: stakes 1 : 4 return 8 of 5 either way.
                frm.txtKurz0a.Text = "4"
                frm.txtKurz0b.Text = "2"
                ' The LostFocus handler does the recalculation; setting Text alone changes
                ' nothing.
                GetType(frmMDIvaluBets).GetMethod("txtKurz0b_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
                ' 8 / 5 = 1.6 exactly, so no tolerance is given.
                Assert.Equal(1.6F, CSng(frm.txtCistyKurz0.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub EvidenceKombinaciSazekGeneratesSavesAndShowsCombination()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, False,
            Sub()
                Dim frmP = MyProject.Forms.frmMDIparent
                SubMenu("MenuEviKombinacíSazek")
                Dim frm = MyProject.Forms.frmMDIeviSazek
                ' A fresh database starts with an empty register.
                Assert.Equal(0, frm.DataGridViewEVIS.Rows.Count)
                ' Generate: the picker lists the combinations of the base type; a click opens OPTI with
                ' the chosen one at its test odds.
                frm.butGenNovaKombSazek.PerformClick()
                Assert.True(frm.DataGridViewVSTUKO.Visible)
                ' The first picker row's two type codes index arKurTest, the test odds that OPTI
                ' is expected to show.
                Dim inTypA = CInt(frm.DataGridViewVSTUKO.Rows(0).Cells("InEnTypKurADataGridViewTextBoxColumn").Value)
                Dim inTypB = CInt(frm.DataGridViewVSTUKO.Rows(0).Cells("InEnTypKurBDataGridViewTextBoxColumn").Value)
                ' CellClick is private; cell 0 of row 0 chooses the first combination.
                GetType(frmMDIeviSazek).GetMethod("DataGridViewVSTUKO_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.DataGridViewVSTUKO, New DataGridViewCellEventArgs(0, 0)})
                Dim frmOpti = frmP.MdiChildren.OfType(Of frmMDIsureBets)().Single()
                ' Compared to two decimals, since the box holds formatted text.
                Assert.Equal(arKurTest(inTypA), CSng(frmOpti.Controls.Find("txtHodKur0", True)(0).Text), 2)
                Assert.Equal(arKurTest(inTypB), CSng(frmOpti.Controls.Find("txtHodKur1", True)(0).Text), 2)
                ' OPTI saves it as a new record of the register, numbered from 200 for two bets.
                CType(frmOpti.Controls.Find("butUlozJakoEVIS", True)(0), Button).PerformClick()
                frmOpti.Dispose()
                ' Saving adds one row to the register grid without the register being reopened.
                Assert.Equal(1, frm.DataGridViewEVIS.Rows.Count)
                Dim stCislo = CStr(frm.DataGridViewEVIS.Rows(0).Cells("DataGridViewTextBoxColumn4").Value)
                ' The pattern accepts 200, 300 or 400.
                Assert.Matches("^[234]00$", stCislo)
                ' Detail opens OPTI with the stored record.
                frm.DataGridViewEVIS.CurrentCell = frm.DataGridViewEVIS.Rows(0).Cells(0)
                frm.butDetailKombSazek.PerformClick()
                frmOpti = frmP.MdiChildren.OfType(Of frmMDIsureBets)().Single()
                ' The stored number comes back in the description field, and the first leg's price
                ' again matches at two decimals.
                Assert.Equal(stCislo, frmOpti.Controls.Find("txtMatchDescr3", True)(0).Text)
                Assert.Equal(arKurTest(inTypA), CSng(frmOpti.Controls.Find("txtHodKur0", True)(0).Text), 2)
                frmOpti.Dispose()
            End Sub)
    End Sub

    ''' <summary>Register of bet combinations: an update of a stored record that the database refuses returns id 0, as a failed insert does, not the record's id.</summary>
    <Fact>
    Public Sub EvidenceKombinaciSazekFailedUpdateReturnsNoId()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, False,
            Sub()
                SubMenu("MenuEviKombinacíSazek")
                Dim frm = MyProject.Forms.frmMDIeviSazek
                frm.butGenNovaKombSazek.PerformClick()
                GetType(frmMDIeviSazek).GetMethod("DataGridViewVSTUKO_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm,
                    {frm.DataGridViewVSTUKO, New DataGridViewCellEventArgs(0, 0)})
                CType(MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)().Single().Controls.Find("butUlozJakoEVIS", True)(0), Button).PerformClick()
                MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)().Single().Dispose()
                ' Detail loads the stored record into the form's fields, the input of a save.
                frm.DataGridViewEVIS.CurrentCell = frm.DataGridViewEVIS.Rows(0).Cells(0)
                frm.butDetailKombSazek.PerformClick()
                MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)().Single().Dispose()
                ' The record's id is read from the grid's idAut column.
                Dim loId = CLng(frm.DataGridViewEVIS.Rows(0).Cells("idAut").Value)
                ' A separate connection to the same database installs a trigger that aborts every
                ' update of BetCombin. The next job's fresh database does not carry it.
                Using con As New System.Data.SQLite.SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
                    con.Open()
                    Call New System.Data.SQLite.SQLiteCommand("CREATE TRIGGER tZakaz BEFORE UPDATE ON BetCombin BEGIN SELECT RAISE(ABORT, 'refused'); END", con).ExecuteNonQuery()
                End Using
                ' loZpet starts at -1, so a 0 afterwards can only come from the method writing it.
                Dim loZpet As Long = -1, stCislo As String = ""
                ' loZpet and stCislo are filled ByRef. The refused update must yield 0, not loId.
                frm.SubAktuBETcombin(False, loId, loZpet, stCislo)
                Assert.Equal(0L, loZpet)
            End Sub)
    End Sub

    ''' <summary>Register of bet combinations: Detail and a double click on the empty list open nothing.</summary>
    <Fact>
    Public Sub EvidenceKombinaciSazekDetailOnEmptyListOpensNothing()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, False,
            Sub()
                SubMenu("MenuEviKombinacíSazek")
                Dim frm = MyProject.Forms.frmMDIeviSazek
                ' With no rows there is no current row for either action to use.
                Assert.Equal(0, frm.DataGridViewEVIS.Rows.Count)
                frm.butDetailKombSazek.PerformClick()
                ' The double-click handler is private, so it is invoked by reflection with the
                ' grid as sender.
                GetType(frmMDIeviSazek).GetMethod("DataGridViewEVIS_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.DataGridViewEVIS, EventArgs.Empty})
                ' Neither action may leave an OPTI window open.
                Assert.Empty(MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)())
            End Sub)
    End Sub

    <Fact>
    Public Sub KurzyProZapasTurboRereadsCompetitionIntoOddsTab()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO, False,
            Sub()
                ' The match list reads the competition index before it offers a match.
                FceCti__IndexDown("", False)
                Dim loId = FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8, 1)
                ' The odds window is opened through the parent's helper, which is given the match
                ' id, event code, description and competition key, instead of through a menu
                ' click.
                MyProject.Forms.frmMDIparent.SubMenuKurzyProZapas1ClickPom(False, loId, "E201", 0, "FOO Premier League", "Arsenal v Chelsea", Now, stSOUTEZ, False)
                Dim frm = MyProject.Forms.frmMDIoddsZobZal
                ' Each _WorKon0 row becomes a string array, with DBNull turned into an empty
                ' string, so rows compare as plain text. Column 1 holds the bookmaker name.
                Dim arRadky = frm.ZalteVikSQLiDataSet._WorKon0.Cast(Of DataRow)().Select(Function(r) r.ItemArray.Select(Function(o) If(TypeOf o Is DBNull, "", CStr(o))).ToArray()).ToArray()
                Dim arPina = arRadky.Single(Function(r) r(1) = "PinnacleSports")
                ' Columns 4 to 6 hold the three result prices, each with three decimals.
                Assert.Equal({"1.950", "3.600", "4.100"}, arPina.Skip(4).Take(3).ToArray())
                ' The exchange row shows the net price with the gross price in brackets: 1 +
                ' (1.980 − 1) × 0.95 = 1.931.
                Assert.Contains(arRadky, Function(r) r(1) = "-BetFair" AndAlso r(4) = "1.931 (1.980)")
                ' Every table row must appear in the grid, with none filtered out.
                Assert.Equal(arRadky.Length, frm.DataGridView0.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ZobrazitKurzyProZapasFromMatchListShowsExchangeOdds()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW, False,
            Sub()
                Dim loId = FceZapasPremierLeague("E202", "Liverpool v Manchester City", 31, 1)
                ' Exchange odds stored as the download stores them.
                taOddsExch.InsertQueryOEx(loId, "BEFA", 38, "tip1", FKK(2.5), 400, "EUR", FKK(2.54), 150, "ZV", False)
                taOddsExch.InsertQueryOEx(loId, "BEFA", 40, "tip2", FKK(12.5), 300, "EUR", FKK(13), 100, "ZV", False)
                SubMenu("MenuSeznamZapasu")
                Dim frmSez = MyProject.Forms.frmMDIseznZapa
                frmSez.DataGridViewSEZA.CurrentCell = frmSez.DataGridViewSEZA.Rows(0).Cells(6)
                GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                    {frmSez.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
                ' The pop-up entry is found by the value 5 in its second cell, not by its
                ' position.
                Dim inRad = frmSez.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 5).Index     'enTypCinnOddsZobrAll05
                GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                    {frmSez.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inRad, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                Dim frm = MyProject.Forms.frmMDIoddsZobrExch
                Assert.True(frm.Visible)
                Assert.Equal("Premier League", frm.txtLeague50.Text)
                ' Cells 5 to 7 are joined with spaces using their formatted values, so the check
                ' also covers the display format.
                Dim arRadky = frm.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", {5, 6, 7}.Select(Function(i) r.Cells(i).FormattedValue))).ToArray()
                ' The expected strings keep three significant figures: 2.50, 2.54, 12.5, 13.0.
                Assert.Equal({"tip1 2.50 2.54", "tip2 12.5 13.0"}, arRadky)
            End Sub)
    End Sub

End Class
