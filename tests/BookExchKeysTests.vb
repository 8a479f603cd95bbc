''' <summary>
''' Settings › Bookmakers and › Betting exchanges under Mono driven by keys: moving into the grid's new
''' line by Down, Enter, Tab, PageDown or Ctrl+End, deleting the last row (also with the row above) and
''' the only row; a column-header click; OK on a row given only a code.
''' </summary>
Public Class BookExchKeysTests

    ''' <summary>A key pressed in the grid as Mono's message loop takes it: ProcessCmdKey and ProcessDialogKey first, then the focused control's WndProc.</summary>
    Private Shared Sub SubKlavesa(dg As DataGridView, klavesa As Keys)
        Dim ctl As Control = If(dg.IsCurrentCellInEditMode, dg.EditingControl, dg)
        Dim m = Message.Create(ctl.Handle, &H100, New IntPtr(klavesa), IntPtr.Zero)
        If ctl.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {m})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Opens the form of stTAB on a fresh database with the grid focused, runs the steps, and checks that no exception reached the message loop.</summary>
    Private Shared Sub SubUloha(stTAB As String, akce As Action(Of Form, DataGridView))
        Dim hlidac = StartTests.Watchdog(120)
        Dim chyby As New List(Of Exception)
        Dim zachyt As Threading.ThreadExceptionEventHandler = Sub(s, e) chyby.Add(e.Exception)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList().ForEach(Sub(f) f.Close())
        AddHandler Application.ThreadException, zachyt
        Try
            Global.ZalteVik.My.MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            Dim dg As DataGridView = Nothing
            Dim frm = BookExchGridTests.FceOkno(stTAB, dg)
            dg.Focus()
            akce(frm, dg)
            Assert.Empty(chyby)
        Finally
            tmr.Start()
            SubZavriOkna()
            tmr.Dispose()
            RemoveHandler Application.ThreadException, zachyt
            hlidac.Cancel()
        End Try
    End Sub

    Private Shared Sub SubOK(frm As Form)
        CType(frm.Controls.Find("butOK", True)(0), Button).PerformClick()
        Application.DoEvents()
        Assert.True(frm.IsDisposed)
    End Sub

    ''' <summary>
    ''' A name typed in the new line, Tab, then Down gives one fresh row (as a click on the new line does);
    ''' so do a fee typed in the last row, then Enter (the fee stays), and Tab from its last cell; OK
    ''' stores the typed rows with the fee.
    ''' </summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub KeysIntoNewLineAddOneFreshRowAndOkStoresTypedRows(stTAB As String)
        SubUloha(stTAB, Sub(frm, dg)
                            Dim stPrvni = BookExchGridTests.FceRadky(dg)(0)
                            BookExchGridTests.SubNapis(dg, 1, 0, "Bet365")
                            SubKlavesa(dg, Keys.Down)
                            Assert.Equal({stPrvni, "Bet365;B365;False", ";????;False"}, BookExchGridTests.FceRadky(dg))
                            BookExchGridTests.SubNapis(dg, 2, 0, "Alpha Beta")
                            BookExchGridTests.SubKlik(dg, 2, 4)
                            dg.BeginEdit(True)
                            dg.EditingControl.Text = "2.5"
                            SubKlavesa(dg, Keys.Enter)
                            For i = 1 To 3
                                SubKlavesa(dg, Keys.Tab)
                            Next
                            Assert.Equal({stPrvni, "Bet365;B365;False", "Alpha Beta;ALPH;False", ";????;False", ";????;False"}, BookExchGridTests.FceRadky(dg))
                            SubOK(frm)
                            Dim dt As New DataTable
                            Using con As New System.Data.SQLite.SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
                                con.Open()
                                dt.Load(New System.Data.SQLite.SQLiteCommand($"SELECT st{stTAB}Name || ';' || db{stTAB}Tax FROM {stTAB} WHERE st{stTAB}4 IN ('B365', 'ALPH') ORDER BY 1", con).ExecuteReader())
                            End Using
                            Assert.Equal({"Alpha Beta;2.5", "Bet365;0.0"}, dt.AsEnumerable().Select(Function(r) CStr(r(0))).ToArray())
                        End Sub)
    End Sub

    ''' <summary>PageDown from a named row, and Ctrl+End from the first row, give one fresh row each; OK stores exactly the typed rows.</summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub PageDownAndCtrlEndIntoNewLineAddOneFreshRow(stTAB As String)
        SubUloha(stTAB, Sub(frm, dg)
                            Dim stPrvni = BookExchGridTests.FceRadky(dg)(0)
                            BookExchGridTests.SubNapis(dg, 1, 0, "Bet365")
                            SubKlavesa(dg, Keys.PageDown)
                            Assert.Equal({stPrvni, "Bet365;B365;False", ";????;False"}, BookExchGridTests.FceRadky(dg))
                            BookExchGridTests.SubNapis(dg, 2, 0, "Alpha Beta")
                            BookExchGridTests.SubKlik(dg, 0, 0)
                            GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg, {New KeyEventArgs(Keys.Control Or Keys.End)})
                            Application.DoEvents()
                            Assert.Equal({stPrvni, "Bet365;B365;False", "Alpha Beta;ALPH;False", ";????;False"}, BookExchGridTests.FceRadky(dg))
                            BookExchGridTests.SubNapis(dg, 3, 0, "Gamma")
                            SubOK(frm)
                            Assert.Equal(4, BookExchGridTests.FceTabulka(stTAB).Length)
                        End Sub)
    End Sub

    ''' <summary>
    ''' Delete of the last row while the current cell is in it, alone or selected with the row above in
    ''' either order; a click in the grid and OK then work.
    ''' </summary>
    <Theory>
    <InlineData("Book", 2, 2)>
    <InlineData("Exch", 2, 2)>
    <InlineData("Book", 1, 2)>
    <InlineData("Exch", 2, 1)>
    Public Sub DeleteOfLastRowHoldingCurrentCellLeavesGridWorking(stTAB As String, inKlik As Integer, inShift As Integer)
        SubUloha(stTAB, Sub(frm, dg)
                            BookExchGridTests.SubNapis(dg, 1, 0, "Bet365")
                            BookExchGridTests.SubNapis(dg, 2, 0, "William Hill")
                            BookExchGridTests.SubKlik(dg, inKlik, -1)
                            dg.Rows(inShift).Selected = True
                            Dim arZbyva = BookExchGridTests.FceRadky(dg).Where(Function(r, i) Not dg.Rows(i).Selected).ToArray()
                            SubKlavesa(dg, Keys.Delete)
                            BookExchGridTests.SubKlik(dg, 0, 0)
                            Assert.Equal(arZbyva, BookExchGridTests.FceRadky(dg))
                            SubOK(frm)
                            Assert.Equal(arZbyva.Length, BookExchGridTests.FceTabulka(stTAB).Length)
                        End Sub)
    End Sub

    ''' <summary>A click on a column header re-sorts the grid and leaves the stored rows and their Default as they were, also after OK.</summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub HeaderClickKeepsStoredTable(stTAB As String)
        SubUloha(stTAB, Sub(frm, dg)
                            BookExchGridTests.SubNapis(dg, 1, 0, "Bet365")
                            SubOK(frm)
                            Dim stUlozeno = BookExchGridTests.FceTabulka(stTAB)
                            frm = BookExchGridTests.FceOkno(stTAB, dg)
                            BookExchGridTests.SubKlik(dg, -1, 1)
                            Assert.Equal(stUlozeno, BookExchGridTests.FceTabulka(stTAB))
                            Assert.Equal(1, BookExchGridTests.FceRadky(dg).Count(Function(r) r.EndsWith("True")))
                            SubOK(frm)
                            Assert.Equal(stUlozeno, BookExchGridTests.FceTabulka(stTAB))
                        End Sub)
    End Sub

    ''' <summary>A row given only a code (no name) is stored by OK with an empty name.</summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub OkStoresRowWithCodeButNoName(stTAB As String)
        SubUloha(stTAB, Sub(frm, dg)
                            BookExchGridTests.SubNapis(dg, 1, 1, "ZETA")
                            SubOK(frm)
                            Assert.Contains(";ZETA;EUR;0", BookExchGridTests.FceTabulka(stTAB))
                        End Sub)
    End Sub

    ''' <summary>Delete on the only row is refused: the row stays in the grid and in the table.</summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub DeleteOfOnlyRowIsRefused(stTAB As String)
        SubUloha(stTAB, Sub(frm, dg)
                            Dim stPrvni = BookExchGridTests.FceRadky(dg)
                            BookExchGridTests.SubKlik(dg, 0, -1)
                            SubKlavesa(dg, Keys.Delete)
                            Assert.Equal(stPrvni, BookExchGridTests.FceRadky(dg))
                            SubOK(frm)
                            Assert.Equal(1, BookExchGridTests.FceTabulka(stTAB).Length)
                        End Sub)
    End Sub

End Class
