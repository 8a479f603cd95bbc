' Drives the Settings windows of the MDI main form through their menu handlers, then checks what
' each writes to the database tables, the registry key Software\ZalteVik or the shared globals.
' Each test starts a watchdog, usually recreates the test database, and in Finally closes windows
' and restores global state, because all tests share one process and its default form instances.
' Modal dialogs go through SubDialog: a WinForms timer waits until the dialog is shown and ready,
' runs the test body on the UI thread, closes the dialog and lets the failure surface after the
' menu call returns. SubBunka and FceSloupec type into and read grid columns.
Imports System.Reflection
Imports Microsoft.Win32
Imports ZalteVik.My

''' <summary>
''' The Nastavení (Settings) menu: currencies, bookmakers and exchanges, states, competitions and
''' teams, time zone, odds source, the data-feed login (stand-in: demo/demo) and the update window
''' (stand-in's Index.txt), each run through its menu handler of frmMDIparent.
''' </summary>
Public Class SettingsTests

    ''' <summary>Opens a modal dialog through its menu and runs akce once boPripraven says it is shown; then closes it.</summary>
    Private Shared Sub SubDialog(stMENU As String, frm As Form, boPripraven As Func(Of Boolean), akce As Action)
        ' An exception in the test body is captured here and rethrown on the caller's stack once
        ' the modal dialog has ended, not inside the dialog's message loop.
        Dim chyba As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim tmr As New Windows.Forms.Timer With {.Interval = 200}
        ' The tick runs on the UI thread while the dialog's modal loop is active; it does nothing
        ' until the form is visible and boPripraven reports it ready, checking again every 200 ms.
        AddHandler tmr.Tick, Sub()
                                 If Not frm.Visible OrElse Not boPripraven() Then Exit Sub
                                 ' Stopped before akce runs, so a slow akce that pumps messages
                                 ' cannot start a second run.
                                 tmr.Stop()
                                 Try
                                     akce()
                                 Catch ex As Exception
                                     chyba = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                 Finally
                                     ' Closing in Finally ends the modal loop even when akce
                                     ' fails, so SubMenu returns instead of blocking the test.
                                     frm.Close()
                                 End Try
                             End Sub
        tmr.Start()
        ' The dialog opens modally here, so this call returns only after the tick handler has
        ' closed it; the timer must already be running.
        SubMenu(stMENU)
        tmr.Dispose()
        ' Rethrows with the original stack trace; nothing happens when akce succeeded.
        chyba?.Throw()
    End Sub

    ''' <summary>Types stTEXT into a grid cell as a user does: make it current, edit, then leave it.</summary>
    Private Shared Sub SubBunka(dg As DataGridView, inRow As Integer, inCol As Integer, stTEXT As String)
        ' Edit mode needs a current cell; moving the current cell afterwards commits the typed
        ' text, just as leaving the cell does for a user.
        dg.CurrentCell = dg.Rows(inRow).Cells(inCol)
        dg.BeginEdit(True)
        dg.EditingControl.Text = stTEXT
        ' The target is column 2 when editing column 0 and column 0 otherwise, so the current cell
        ' always changes and the edit is committed.
        dg.CurrentCell = dg.Rows(inRow).Cells(If(inCol = 0, 2, 0))
    End Sub

    Private Shared Function FceSloupec(dg As DataGridView, inCol As Integer) As String()
        ' Skips the grid's new-row placeholder, so the array holds only data rows in grid order.
        Return dg.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(inCol).Value)).ToArray()
    End Function

    <Fact>
    Public Sub MenyTypedRatesAndFourthCurrencyGoToCurrOnOK()
        ' The watchdog guards against a UI that stops responding; it is cancelled in Finally after
        ' the windows are closed.
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            ' The database is recreated before the menu opens the form, so the form reads the
            ' seeded rates; the first assertion expects the EUR to USD rate that database starts
            ' with.
            TestProgram.FceNovaTestDB()
            SubMenu("MenuCurr")
            Dim frm = MyProject.Forms.frmMDIcurr
            Assert.Equal("1.100", frm.txtKurzEURtoUSD.Text)
            ' Leaving a rate box writes its inverse into the partner box.
            frm.txtKurzUSDtoEUR.Focus()
            frm.txtKurzUSDtoEUR.Text = "0.8"
            frm.txtBoxCu4.Focus()
            ' The inverse of 0.8 is 1 / 0.8 = 1.25, shown with three decimals.
            Assert.Equal("1.250", frm.txtKurzEURtoUSD.Text)
            frm.txtBoxCu4.Text = "CZK"
            frm.txtKurzEURtoCU4.Focus()
            frm.txtKurzEURtoCU4.Text = "25"
            ' OK writes the rates to the Curr table and closes the form; DoEvents lets the close
            ' finish before IsDisposed is checked.
            frm.butOK.PerformClick()
            Application.DoEvents()
            Assert.True(frm.IsDisposed)
            Dim dt As New ZalteVikSQLiDataSet.CurrDataTable
            ' Read back through the table adapter: row idAut 1 must hold 0.8, row 2 the EUR-based
            ' 1.25, and row 4 the fourth currency CZK at 25, each compared to three decimals.
            taCurr.Fill(dt)
            Assert.Equal(0.8, dt.Single(Function(r) r.idAut = 1).dbRate_0, 3)
            Assert.Equal(1.25, dt.Single(Function(r) r.idAut = 2).dbRateFromEur, 3)
            Assert.Equal("CZK", dt.Single(Function(r) r.idAut = 4).stCurr)
            Assert.Equal(25.0, dt.Single(Function(r) r.idAut = 4).dbRateFromEur, 3)
        Finally
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub MenyFileInSavedLayoutLoadsIntoForm()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            SubMenu("MenuCurr")
            Dim frm = MyProject.Forms.frmMDIcurr
            ' As FceExportCurr writes it (Ulož): header, then flag;code;rate from EUR;cross rates.
            Dim stPath = Path.Combine(Path.GetTempPath(), "Curr_test.TXT")
            ' The USD row's Y flag is what selects optUSD. The last field of the EUR row, 0.04,
            ' ends up in the CU4-to-EUR box, and the CZK row fills the fourth-currency boxes.
            File.WriteAllText(stPath, "CURR" & vbCrLf & "N;EUR;1.000;0.9;1.2;0.04" & vbCrLf & "Y;USD;1.111;1.333;0.045;" & vbCrLf &
                              "N;GBP;0.833;0.75;0.033;" & vbCrLf & "N;CZK;25;22.5;30;" & vbCrLf)
            ' Called directly with a path, so no file dialog is shown.
            frm.SubNactiCurr_Click(stPath, False, False)
            Assert.True(frm.optUSD.Checked)
            Assert.Equal("1.111", frm.txtKurzEURtoUSD.Text)
            Assert.Equal("0.75", frm.txtKurzUSDtoGBP.Text)
            Assert.Equal("CZK", frm.txtBoxCu4.Text)
            Assert.Equal("25", frm.txtKurzEURtoCU4.Text)
            Assert.Equal("0.04", frm.txtKurzCU4toEUR.Text)
            ' Disposed rather than closed, so no close prompt can stop the test.
            frm.Dispose()
        Finally
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>After a file without the CURR header is refused, a rate typed in the form still counts: closing asks.</summary>
    <Fact>
    Public Sub MenyRefusedFileThenTypedRateAsksBeforeClose()
        Dim hlidac = StartTests.Watchdog(120)
        Dim stZpravy As New List(Of String)
        ' The timer collects each message-box text and closes the box, so a refusal or close
        ' prompt never waits for a button. The box is found by its type name, and its text is read
        ' from the non-public field msgbox_text.
        Dim tmr As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 ' ToList copies the open forms first, because closing one changes
                                 ' Application.OpenForms during the loop.
                                 For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                     stZpravy.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                     f.Close()
                                 Next
                             End Sub
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            SubMenu("MenuCurr")
            Dim frm = MyProject.Forms.frmMDIcurr
            Dim stPath = Path.Combine(Path.GetTempPath(), "Curr_notcurr.TXT")
            File.WriteAllText(stPath, "BOOK" & vbCrLf & "PINA;PinnacleSports;EUR;0;Y;Y" & vbCrLf)
            ' Started before the load, because the refusal appears in a message box that the timer
            ' has to close.
            tmr.Start()
            frm.SubNactiCurr_Click(stPath, False, False)
            frm.txtKurzUSDtoEUR.Focus()
            frm.txtKurzUSDtoEUR.Text = "0.8"
            ' Closing runs the form's unsaved-data check; the timer catches the question it shows.
            frm.Close()
            Application.DoEvents()
            tmr.Stop()
            ' The expected message is the translated question with two question marks appended, as
            ' the close prompt shows it.
            Assert.Contains(FceTextJA("Opustit formulář bez zápisu dat ?") & "??", stZpravy)
        Finally
            tmr.Dispose()
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' Bookmakers and exchanges share one pattern: Načti replaces the table from a text file, removing
    ''' a grid row deletes only that row, an edited cell is saved by OK, and closing keeps the rows.
    ''' </summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub BookExchFileLoadRowDeleteAndEditSaveToTable(stTAB As String)
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            SubMenu("Menu" & stTAB)
            ' The two forms differ only in names built from stTAB: the grid DataGridViewBOOK or
            ' DataGridViewEXCH, the load FceNacti…_ClickOK and the export FceExport…, which are
            ' reached by name through reflection.
            Dim frm As Form = If(stTAB = "Book", CType(MyProject.Forms.frmMDIbook, Form), MyProject.Forms.frmMDIexch)
            Dim dg As DataGridView = frm.Controls.Find("DataGridView" & stTAB.ToUpper, True)(0)
            ' Column 1 holds the four-letter code; a fresh database has one row in each table.
            Dim inKod As Integer = 1
            Assert.Equal({If(stTAB = "Book", "PINA", "BEFA")}, FceSloupec(dg, inKod))
            ' Reads the table from the database as sorted code;tax strings, so the checks do not
            ' depend on grid order.
            Dim fceTabulka = Function() As String()
                                 If stTAB = "Book" Then
                                     Dim dtB As New ZalteVikSQLiDataSet.BookDataTable
                                     taBook.Fill(dtB)
                                     Return dtB.Select(Function(r) r.stBook4 & ";" & r.dbBookTax).OrderBy(Function(x) x).ToArray()
                                 End If
                                 Dim dtE As New ZalteVikSQLiDataSet.ExchDataTable
                                 taExch.Fill(dtE)
                                 Return dtE.Select(Function(r) r.stExch4 & ";" & r.dbExchTax).OrderBy(Function(x) x).ToArray()
                             End Function

            Dim stPath = Path.Combine(Path.GetTempPath(), stTAB & "_test.TXT")
            ' Lines of code;name;currency;tax;flag;flag under the upper-case table name; the taxes
            ' 1, 2 and 3 come back as AAAA;1, BBBB;2 and CCCC;3.
            File.WriteAllText(stPath, stTAB.ToUpper & vbCrLf & "AAAA;Alpha;EUR;1;Y;Y" & vbCrLf & "BBBB;Beta;GBP;2;Y;N" & vbCrLf & "CCCC;Gamma;USD;3;N;N" & vbCrLf)
            ' The load replaces the whole table, so the single starting row must be gone
            ' afterwards.
            frm.GetType().GetMethod("FceNacti" & stTAB & "_ClickOK").Invoke(frm, {stPath, False, False})
            Assert.Equal({"AAAA;1", "BBBB;2", "CCCC;3"}, fceTabulka())
            Assert.Equal({"AAAA", "BBBB", "CCCC"}, FceSloupec(dg, inKod))

            ' Removing one row (Delete key on the selected row) saves the grid at once; the other rows stay.
            dg.ClearSelection()
            ' The row index is looked up by code rather than assumed from its position.
            dg.Rows(FceSloupec(dg, inKod).ToList().IndexOf("BBBB")).Selected = True
            ' OnKeyDown is protected, so the Delete key is passed in through reflection; DoEvents
            ' lets the deletion and its save complete.
            GetType(DataGridView).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {New KeyEventArgs(Keys.Delete)})
            Application.DoEvents()
            Assert.Equal({"AAAA", "CCCC"}, FceSloupec(dg, inKod))
            Assert.Equal({"AAAA;1", "CCCC;3"}, fceTabulka())
            ' The Ulož text (here without its save dialog) holds the table in the layout Načti reads.
            frm.GetType().GetMethod("FceExport" & stTAB).Invoke(frm, {True})
            ' The export goes to the bookmaker or exchange folder as Book_MDB.TXT or Exch_MDB.TXT,
            ' holding only the two rows left.
            Assert.Equal(stTAB.ToUpper & vbCrLf & "AAAA;Alpha;EUR;1;Y;Y" & vbCrLf & "CCCC;Gamma;USD;3;N;N" & vbCrLf,
                         File.ReadAllText(Path.Combine(If(stTAB = "Book", stAdr_Book, stAdr_Exch), stTAB & "_MDB.TXT")))

            dg.Focus()
            ' Column 4 holds the tax; CCCC's 3 becomes 7.5, which only OK saves.
            SubBunka(dg, FceSloupec(dg, inKod).ToList().IndexOf("CCCC"), 4, "7.5")
            ' butOK is found by name because frm is typed as Form here.
            CType(frm.Controls.Find("butOK", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.True(frm.IsDisposed)
            Assert.Equal({"AAAA;1", "CCCC;7.5"}, fceTabulka())
        Finally
            For Each f As Form In MyProject.Forms.frmMDIparent.MdiChildren
                f.Dispose()
            Next
            ' Closing loaded these lists into the shared bookmaker arrays; the start's lists go back.
            TestProgram.FceNovaTestDB()
            ' The lists are reloaded after the database is recreated, so the shared arrays match
            ' the restored tables again.
            FceInitCtiExch(stSeznExchAktMain)
            FceInitCtiBook(stSeznBookAktMain)
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub StatyEvropaSortsAndDetailListsTeamsOfStateInBothSports()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuStatyEUR")
            Dim frm = MyProject.Forms.frmMDIstates
            Dim dg = frm.DataGridView1
            Assert.Equal({"Czech Republic", "England", "Europe", "Germany", "Italy", "Slovakia", "Spain", "Sweden"}, FceSloupec(dg, 1))
            ' Switching the sort to the abbreviation re-sorts the grid, so column 0 comes out in
            ' code order.
            frm.optSORTzkrat.Checked = True
            Assert.Equal({"CZE", "ENG", "ESP", "EUR", "GER", "ITA", "SVK", "SWE"}, FceSloupec(dg, 0))
            ' After the code sort, row 0 is CZE, so the detail that opens lists the Czech
            ' competition and its teams.
            dg.CurrentCell = dg.Rows(0).Cells(1)
            frm.butDetail.PerformClick()
            Application.DoEvents()
            Dim frmDet = MyProject.Forms.frmMDIsouMuzDet
            Assert.Equal({"CZECH FIRST LEAGUE", "Slavia Prague", "Sparta Prague", "Viktoria Plzen"}, FceSloupec(frmDet.DataGridView1, 2))
            ' The same state in the other sport: column 2 now lists the hockey competition and its
            ' teams.
            frmDet.optSPOhoc.Checked = True
            Assert.Equal({"CZECH EXTRALIGA", "Kometa Brno", "Ocelari Trinec", "Sparta Prague"}, FceSloupec(frmDet.DataGridView1, 2))
        Finally
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' Státy moved past the right edge of a main window made taller after it opened: the window goes back
    ''' left and keeps its height (only the first fit at Load grows it into the free room below).
    ''' </summary>
    <Fact>
    Public Sub StatyPresPravyOkrajSeVratiDolevaAVyskuNemeni()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frmP = MyProject.Forms.frmMDIparent
        Dim velP As Size = frmP.Size
        Try
            frmP.Show()
            SubMenu("MenuStatyEUR")
            Dim frm = MyProject.Forms.frmMDIstates
            ' The main window grows by 200 pixels only after Státy has opened, so only later fits,
            ' and not the one at Load, react to it.
            frmP.Height = velP.Height + 200
            Application.DoEvents()
            Dim inVyska = frm.Height
            ' Placing the child at the parent's full width puts it past the right edge.
            frm.Left = frmP.Width
            Application.DoEvents()
            ' The expected left is the parent width minus 550 minus 20, e.g. 630 for a parent 1200
            ' wide.
            Assert.Equal(frmP.Width - 550 - 20, frm.Left)
            Assert.Equal(inVyska, frm.Height)
        Finally
            SubZavriOkna()
            ' The main window's size is shared by later tests, so it goes back to what it was.
            frmP.Size = velP
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub SouteMuzstvaHokejAndFotbalListCompetitionsAndDetailListsTeams()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuSoutTeamHOC")
            Dim dg = MyProject.Forms.frmMDIsouMuz.DataGridView1
            Assert.Equal({"CZE,ELH", "SWE,SHL", "USA,NHL"}, FceSloupec(dg, 0))
            ' Column 2 is the team count per competition; ENG,PREM's 3 matches the three teams its
            ' detail lists below.
            Assert.Equal({"3", "1", "2"}, FceSloupec(dg, 2))
            ' Closed between sports, so the football menu opens its own list.
            SubZavriOkna()
            SubMenu("MenuSoutTeamFOO")
            dg = MyProject.Forms.frmMDIsouMuz.DataGridView1
            Assert.Equal("3", FceSloupec(dg, 2)(Array.IndexOf(FceSloupec(dg, 0), "ENG,PREM")))
            ' The row is picked by competition code, not by position.
            dg.CurrentCell = dg.Rows(Array.IndexOf(FceSloupec(dg, 0), "ENG,PREM")).Cells(1)
            MyProject.Forms.frmMDIsouMuz.butDetail.PerformClick()
            Application.DoEvents()
            Assert.Equal({"PREMIER LEAGUE", "Arsenal", "Chelsea", "Liverpool"}, FceSloupec(MyProject.Forms.frmMDIsouMuzDet.DataGridView1, 2))
        Finally
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub CasovaZonaAndLetniCasGoToRegistryAndOffset()
        Dim hlidac = StartTests.Watchdog(120)
        ' The time zone and summer-time flags are globals read by other tests, so the originals
        ' are kept for Finally.
        Dim shPuvodni = shTimeZone, boPuvodni = boLetniCas
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuTimeZoneMi5")
            ' MenuLetniCas toggles summer time, so it is clicked only when it is on; the checks
            ' then start from standard time.
            If boLetniCas Then SubMenu("MenuLetniCas")
            Dim rk = Registry.CurrentUser.OpenSubKey("Software\ZalteVik")
            Assert.Equal("-5", CStr(rk.GetValue("TimeZone")))
            Assert.Equal("N", CStr(rk.GetValue("SummerTime")))
            ' With summer time off the offset is the zone's -5 hours; switching it on gives -4.
            Assert.Equal(TimeSpan.FromHours(-5), tsTimeSpanGMTtoUserCZkla)
            SubMenu("MenuLetniCas")
            rk = Registry.CurrentUser.OpenSubKey("Software\ZalteVik")
            Assert.Equal("Y", CStr(rk.GetValue("SummerTime")))
            Assert.Equal("-5", CStr(rk.GetValue("TimeZone")))
            Assert.Equal(TimeSpan.FromHours(-4), tsTimeSpanGMTtoUserCZkla)
            Assert.True(MyProject.Forms.frmMDIparent.MenuTimeZoneMi5.Checked)
            Assert.False(MyProject.Forms.frmMDIparent.MenuTimeZonePl1.Checked)
        Finally
            shTimeZone = shPuvodni
            boLetniCas = boPuvodni
            ' The globals are restored, then the private menu helper is called with the originals
            ' so the time-zone menu checks follow them.
            GetType(frmMDIparent).GetMethod("SubMenuTimeZoneUncheckAll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(MyProject.Forms.frmMDIparent, {shPuvodni, boPuvodni})
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub ZdrojKurzuGoesToRegistryAndSwitchesMenus()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frmP = MyProject.Forms.frmMDIparent
        ' The source is kept as an index 0 to 2, which Finally uses to pick the menu item that
        ' restores it.
        Dim byPuvodni = MyProject.Forms.frmZalteVikDown.byZalteVik0_Turbo1SpoPun2
        Try
            frmP.Show()
            SubMenu("MenuSourceZalteVikSLOW")
            Assert.Equal("0", CStr(Registry.CurrentUser.OpenSubKey("Software\ZalteVik").GetValue("Source")))
            ' With source 0 the per-competition calculation item is available and Login is
            ' disabled; source 2 reverses both and sets the download form's current source.
            Assert.True(frmP.MenuVypocetJisteSazkyProSoutez.Available)
            Assert.False(frmP.MenuLogin.Enabled)
            SubMenu("MenuSourceSportsPunter")
            Assert.Equal("2", CStr(Registry.CurrentUser.OpenSubKey("Software\ZalteVik").GetValue("Source")))
            Assert.False(frmP.MenuVypocetJisteSazkyProSoutez.Available)
            Assert.True(frmP.MenuLogin.Enabled)
            Assert.True(frmP.MenuSourceSportsPunter.Checked)
            Assert.Equal(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_SportsPunter, MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt)
        Finally
            SubMenu({"MenuSourceZalteVikSLOW", "MenuSourceZalteVikTURBO", "MenuSourceSportsPunter"}(byPuvodni))
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub LoginAcceptsStandInUserAndRefusesWrongPassword()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frmL = MyProject.Forms.frmLogin
        Dim byPuvodni = MyProject.Forms.frmZalteVikDown.byZalteVik0_Turbo1SpoPun2
        Try
            MyProject.Forms.frmMDIparent.Show()
            ' The menu item is enabled by the SportsPunter source only.
            SubMenu("MenuSourceSportsPunter")
            ' The login dialog counts as ready once labInfo has text.
            SubDialog("MenuLogin", frmL, Function() frmL.labInfo.Text <> "",
                Sub()
                    frmL.txtUserName.Text = "demo"
                    frmL.txtPassword.Text = "wrong"
                    ' A wrong password leaves boLoginOK false and shows the translated error text.
                    frmL.butLogin.PerformClick()
                    Assert.False(frmL.boLoginOK)
                    Assert.Equal(FceTextJA("Nesprávné zadání"), frmL.txtInfo1.Text)
                    ' A click into the password box brings the Login button back.
                    GetType(frmLogin).GetMethod("txtPassword_MouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmL,
                        {frmL.txtPassword, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                    frmL.txtPassword.Text = "demo"
                    ' The second attempt succeeds; boLoginOK and the user name are checked after
                    ' the dialog has closed, outside akce.
                    frmL.butLogin.PerformClick()
                    Assert.Equal("OK", frmL.txtInfo1.Text)
                End Sub)
            Assert.True(frmL.boLoginOK)
            Assert.Equal("demo", frmL.stLoginUserName)
        Finally
            ' Login state is shared with later tests, so it is cleared whatever the outcome.
            frmL.boLoginOK = False
            SubMenu({"MenuSourceZalteVikSLOW", "MenuSourceZalteVikTURBO", "MenuSourceSportsPunter"}(byPuvodni))
            hlidac.Cancel()
        End Try
    End Sub

    <Fact>
    Public Sub AktualizaceShowsLocalAndIndexVersions()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frmA = MyProject.Forms.frmAktuSoftware
        Try
            MyProject.Forms.frmMDIparent.Show()
            ' The update dialog counts as ready once labProbiha is empty.
            SubDialog("MenuAktualizaceSoftware1", frmA, Function() frmA.labProbiha.Text = "",
                Sub()
                    ' Program and database: same version on the PC as in Index.txt, so not offered (red).
                    Assert.Equal(FceTextJA("Verze").ToUpper() & "  01.3.6", frmA.txtPC0.Text)
                    Assert.Equal(frmA.txtPC0.Text, frmA.txtInt0.Text)
                    Assert.Equal(Color.Red, frmA.panAktu0.BackColor)
                    ' Name lists: the Internet column comes from the dates in Index.txt.
                    For i = 2 To 7
                        ' The boxes txtInt2 to txtInt7 are looked up by name, since the test needs
                        ' the same check on each.
                        Assert.Equal("2024/01/01 00:00", frmA.Controls.Find("txtInt" & i, True)(0).Text)
                    Next
                End Sub)
        Finally
            hlidac.Cancel()
        End Try
    End Sub

End Class
