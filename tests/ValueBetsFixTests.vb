' Drives the value-bets window through its real menu and grid handlers, calling private event
' handlers by reflection wherever a user would click or close a drop-down. Every test runs inside
' SubUloha, which makes a fresh database and sets the odds source, then undoes both afterwards.
' Inside it, the helpers open the general window or pick base type tip1 before any odds are typed
' or read. Results are checked in the window's own fields, in the OPTI window (frmMDIsureBets)
' that its calculate button opens, and in the file that Save writes.
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports ZalteVik.My

''' <summary>
''' Value bets for a match of the match list in the TURBO odds source (odds read from the stand-in's
''' competition file), and the per-leg commissions of general value bets (VALU): net price, the odds
''' OPTI gets, and Save.
''' </summary>
Public Class ValueBetsFixTests

    ''' <summary>Runs akce with a fresh database and the odds source enZDROJ, restoring the source.</summary>
    Private Shared Sub SubUloha(enZDROJ As frmZalteVikDown.enKurzyDowSlowTurboTyp, akce As Action)
        ' The watchdog is taken before Try and cancelled in Finally, so it stays armed only for
        ' this one job, whether akce passes or throws.
        Dim hlidac = StartTests.Watchdog(120)
        ' The current source is read before anything changes, so Finally can put it back even when
        ' the database setup fails.
        Dim enPuvodni = MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt
        Try
            ' The MDI parent is shown first because every window the tests open is looked up among
            ' its MdiChildren.
            MyProject.Forms.frmMDIparent.Show()
            ' Each job starts on a new test database, so matches or saved records left by an
            ' earlier job cannot change what this one sees.
            TestProgram.FceNovaTestDB()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enZDROJ
            akce()
        Finally
            ' Open windows are closed on every exit, so the next job's Single lookups find only
            ' the windows that job opens.
            SubZavriOkna()
            MyProject.Forms.frmZalteVikDown.enKurzyDowSlowTurboAkt = enPuvodni
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>General value bets (menu) with base type tip1; returns the form.</summary>
    Private Shared Function FceValuObecne() As frmMDIvaluBets
        SubMenu("MenuVyhodneSazkyObecne")
        ' Single throws unless exactly one value-bets window is open.
        Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
        SubZaklTip1(frm)
        Return frm
    End Function

    ''' <summary>Picks base type tip1 in the form as its drop-down does.</summary>
    Private Shared Sub SubZaklTip1(frm As frmMDIvaluBets)
        ' The items carry padding, hence Trim. FindIndex gives -1 when no item matches, which
        ' leaves nothing selected.
        frm.cmbZaklTypKurzu.SelectedIndex = frm.cmbZaklTypKurzu.Items.Cast(Of Object)().ToList().FindIndex(Function(o) Trim(CStr(o)) = "tip1")
        ' Setting SelectedIndex alone does not run the form's reaction to a new base type. That
        ' reaction is in the private DropDownClosed handler, which is called here with the form as
        ' sender.
        GetType(frmMDIvaluBets).GetMethod("cmbZaklTypKurzu_DropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub VyhodneSazkyProZapasTurboShowsOddsOfCompetitionFile()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub()
                ' The competition index is read first, so the TURBO source can find the
                ' competition file when the match list offers the match.
                FceCti__IndexDown("", False)
                FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
                SubMenu("MenuSeznamZapasu")
                Dim frmSez = MyProject.Forms.frmMDIseznZapa
                ' Making the seventh cell of row 0 current gives the mouse-down handler a row to
                ' act on. Row 0 is the only match in the fresh database.
                frmSez.DataGridViewSEZA.CurrentCell = frmSez.DataGridViewSEZA.Rows(0).Cells(6)
                ' A right-button press makes the grid fill its pop-up list dgSubMenu, with no real
                ' mouse input needed.
                GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                    {frmSez.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
                ' The entry is found by the value 6 in its second cell rather than by its
                ' position.
                Dim inRad = frmSez.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 6).Index     'enTypCinnValuBetsZap06
                GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                    {frmSez.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inRad, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
                Assert.Equal("Arsenal v Chelsea", frm.stMatch50_VALU)
                ' Base type tip1: PINA's 1.95 of the file, and combination 0 (draw, home draw no bet) gets its odds.
                SubZaklTip1(frm)
                ' The base value is compared as text, so its format matters as well as its number.
                Assert.Equal("1.95", frm.txtZaklHodnKurzu.Text)
                ' The text goes through CSng, so the check holds however many decimals the field
                ' shows.
                Assert.Equal(3.6F, CSng(frm.txtKurz0a.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyProZapasSecondWindowPassesMatchIdToOpti()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikTURBO,
            Sub()
                FceCti__IndexDown("", False)
                Dim loId = FceZapasPremierLeague("E201", "Arsenal v Chelsea", 8)
                SubMenu("MenuSeznamZapasu")
                Dim frmSez = MyProject.Forms.frmMDIseznZapa
                ' Value bets for the match twice: the second window takes the first numbered slot.
                For inKrat As Integer = 1 To 2
                    ' Each pass repeats the whole right-click path, so both windows are opened the
                    ' way the single window of the previous test was.
                    frmSez.DataGridViewSEZA.CurrentCell = frmSez.DataGridViewSEZA.Rows(0).Cells(6)
                    GetType(frmMDIseznZapa).GetMethod("DataGridViewSEZA_MouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                        {frmSez.DataGridViewSEZA, New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0)})
                    Dim inRad = frmSez.dgSubMenu.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 6).Index     'enTypCinnValuBetsZap06
                    GetType(frmMDIseznZapa).GetMethod("dgSubMenu_CellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmSez,
                        {frmSez.dgSubMenu, New DataGridViewCellMouseEventArgs(0, inRad, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                Next
                ' Of the two windows, the one named frmMDIvaluBets0 is chosen. Single with the
                ' name filter fails if that name is missing or appears twice.
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single(Function(f) f.Name = "frmMDIvaluBets0")
                SubZaklTip1(frm)
                ' The calculate button of combination 0 opens OPTI, which has to receive the match
                ' id from this window.
                frm.butCalcVkla0.PerformClick()
                Dim frmOpti = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)().Single()
                ' Find also searches nested controls (the True argument), and (0) throws if the
                ' label is absent.
                Dim stId = frmOpti.Controls.Find("lblIDzapasu", True)(0).Text
                ' OPTI is disposed before the assertion, so it is gone whether or not the check
                ' passes.
                frmOpti.Dispose()
                ' The label shows the id behind a hash, e.g. id 1 gives "#1".
                Assert.Equal("#" & loId, stId)
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyObecneTwoBetCombinationsComeBeforeThreeBetOnes()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                SubMenu("MenuVyhodneSazkyObecne")
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
                ' han0:1 &X2 is chosen by its trimmed text and confirmed through DropDownClosed,
                ' the same steps SubZaklTip1 takes for tip1.
                frm.cmbZaklTypKurzu.SelectedIndex = frm.cmbZaklTypKurzu.Items.Cast(Of Object)().ToList().FindIndex(Function(o) Trim(CStr(o)) = "han0:1 &X2")
                GetType(frmMDIvaluBets).GetMethod("cmbZaklTypKurzu_DropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
                ' Combination 0 is the two bets han0:1 &X and asi0:1 _2; the three-bet ones follow.
                Assert.Equal({"han0:1 &X", "asi0:1 _2", ""}, {frm.labTyKu0a1.Text, frm.labTyKu0b1.Text, frm.labTyKu0c1.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyObecneCommissionOfLegGivesNetPriceAndNetOddsToOpti()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frm = FceValuObecne()
                ' Combination 0: draw at 4, home (draw no bet) at 2 with 5 %, which nets 1.95.
                frm.txtKurz0a.Text = "4"
                frm.txtKurz0b.Text = "2"
                ' The leading space follows the padded form of the combo's entries.
                frm.cmbKomis0b.Text = " 5.00"
                ' Typed text is only processed when the second odds box loses focus, so its
                ' private LostFocus handler is called directly.
                GetType(frmMDIvaluBets).GetMethod("txtKurz0b_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm, EventArgs.Empty})
                ' Stakes 0.95 : 4 return 3.8 + 4 = 7.8 of 4.95 either way.
                Assert.Equal(1.576F, CSng(frm.txtCistyKurz0.Text), 3)
                ' The calculate button opens OPTI, which must receive the leg's net 1.95 rather
                ' than the gross 2.
                frm.butCalcVkla0.PerformClick()
                Dim frmOpti = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIsureBets)().Single()
                ' The two leg price boxes are read as numbers, in OPTI's leg order.
                Dim arKurzy = {"txtHodKur0", "txtHodKur1"}.Select(Function(st) CSng(frmOpti.Controls.Find(st, True)(0).Text)).ToArray()
                frmOpti.Dispose()
                ' With base type tip1 the home leg comes first.
                Assert.Equal({1.95F, 4.0F}, arKurzy)
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyObecneSaveWritesEachGroupsOwnCommissions()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                Dim frm = FceValuObecne()
                ' Only the second legs of groups 0 and 2 get commissions, each with a different
                ' value, so each group's line must carry its own value.
                frm.cmbKomis0b.Text = " 5.00"
                frm.cmbKomis2b.Text = " 4.80"
                ' Valu0000.1X2 is the name the dialog proposes. The file is deleted first so the
                ' read below sees only this save; File.Delete does not throw when the file is
                ' absent.
                Dim stSoubor = Path.Combine(stAdr_Valu, "Valu0000.1X2")
                File.Delete(stSoubor)
                ' The save dialog offers Valu0000.1X2 in stAdr_Valu: its Save button, then the message box.
                Dim chyba As ExceptionDispatchInfo = Nothing
                ' Save blocks in modal windows, so a timer on the same UI thread handles them. The
                ' timer is not stopped, because a message box follows the save dialog.
                Using tmr As New Timer With {.Interval = 200}
                    AddHandler tmr.Tick, Sub()
                                             ' Any modal form is taken, and a tick does nothing
                                             ' while none is open.
                                             Dim frmDlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                             If frmDlg Is Nothing Then Exit Sub
                                             Try
                                                 ' Buttons are searched at any depth with & removed,
                                                 ' so a mnemonic such as &Save still matches.
                                                 Dim butUloz = FceTlacitka(frmDlg).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Save")
                                                 ' A modal window without a Save button is taken to
                                                 ' be the message box and is closed.
                                                 If butUloz IsNot Nothing Then butUloz.PerformClick() Else frmDlg.Close()
                                             Catch ex As Exception
                                                 ' An exception in Tick would reach the message loop,
                                                 ' not the test. It is captured with its stack and
                                                 ' thrown once the click has returned.
                                                 chyba = ExceptionDispatchInfo.Capture(ex)
                                                 frmDlg.Close()
                                             End Try
                                         End Sub
                    tmr.Start()
                    ' PerformClick returns only after the timer has closed the modal windows.
                    frm.butUloz.PerformClick()
                End Using
                If chyba IsNot Nothing Then chyba.Throw()
                Dim arRadky = File.ReadAllLines(stSoubor)
                File.Delete(stSoubor)
                ' Each group must have exactly one line starting with GB and its number. The
                ' seventh field of that line, trimmed, holds the group's commission.
                Assert.Equal("5.00", arRadky.Single(Function(s) s.StartsWith("GB0;")).Split(";"c)(6).Trim())
                Assert.Equal("4.80", arRadky.Single(Function(s) s.StartsWith("GB2;")).Split(";"c)(6).Trim())
            End Sub)
    End Sub

    <Fact>
    Public Sub VyhodneSazkyObecneNulujBeforeBaseTypeIsChosen()
        SubUloha(frmZalteVikDown.enKurzyDowSlowTurboTyp.enKurzyDow_ZalteVikSLOW,
            Sub()
                SubMenu("MenuVyhodneSazkyObecne")
                Dim frm = MyProject.Forms.frmMDIparent.MdiChildren.OfType(Of frmMDIvaluBets)().Single()
                ' A freshly opened window has no base type, which is the state in which Nuluj is
                ' pressed.
                Assert.Null(frm.cmbZaklTypKurzu.SelectedItem)
                frm.butNuluj.PerformClick()
                ' Nuluj leaves the base value empty instead of failing on the missing type.
                Assert.Equal("", frm.txtZaklHodnKurzu.Text)
                ' The base type can still be picked afterwards.
                SubZaklTip1(frm)
                ' tipX as the first leg of combination 0 shows that the tip1 combinations loaded
                ' after the reset.
                Assert.Equal("tipX", frm.labTyKu0a1.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Yields the buttons of ctl and, recursively and lazily, of every nested control, so a button
    ''' inside a container is found too.
    ''' </summary>
    Private Shared Function FceTlacitka(ctl As Control) As IEnumerable(Of Button)
        Return ctl.Controls.OfType(Of Button)().Concat(ctl.Controls.Cast(Of Control)().SelectMany(Function(c) FceTlacitka(c)))
    End Function

End Class
