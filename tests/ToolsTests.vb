Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Menus Nástroje (the odds calculators), Slovník, Help and the toolbar's language buttons, each opened through
''' its menu handler of the main window; and the two ways out of the program (menu Konec, closing the window),
''' which end the process and so run in a child process of the test runner.
''' </summary>
Public Class ToolsTests

    ''' <summary>A number written with the decimal separator the program found on this PC.</summary>
    Private Shared Function D(st As String) As String
        Return Replace(st, ".", modDataRutiny.chOddelDMok)
    End Function

    ''' <summary>JUIC: a file in Ulož's layout (book, BAC 5 %, LAY 2 %) loads into the rows and gives the payout; Vypočti recomputes.</summary>
    <Fact>
    Public Sub KoefNavrFileRowsGivePayoutPercent()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            Dim stPath = Path.Combine(Path.GetTempPath(), "Juic_test.1X2")
            File.WriteAllText(stPath, "'JUIC'" & vbNewLine & "1.9;BOOK;0%" & vbNewLine & "2.1;BAC;5%" & vbNewLine & "3;LAY;2%" & vbNewLine)
            MyProject.Forms.frmMDIkoefNavr.stVstupniSouborJUIC = stPath
            SubMenu("MenuKoefNavrat")
            Dim frm = MyProject.Forms.frmMDIkoefNavr
            ' 100/1.9 + 100/(1 + 1.1*0.95) + 100/(1 + 0.5*0.98) = 168.65 -> 10000/168.65
            Assert.Equal(D("59.30") & " %", frm.labVysledek.Text)
            Dim arArg As Object() = {"", frm.txtKurz_1, frm.cmbBookExch_1, frm.cmbPoplKomi_1}
            GetType(frmMDIkoefNavr).GetMethod("SubExpRadFrmMDIkoefNavr", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, arArg)
            Assert.Equal("2.1;BAC;5%" & vbNewLine, arArg(0))
            frm.txtKurz_2.Text = ""
            frm.butVypocti.PerformClick()
            Assert.Equal(D("98.49") & " %", frm.labVysledek.Text)
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>JUIC: a row switched to BAC and left out of a loaded file is a plain bookmaker row again, with no fee.</summary>
    <Fact>
    Public Sub KoefNavrLoadResetsExchangeRowToBookmaker()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuKoefNavrat")
            Dim frm = MyProject.Forms.frmMDIkoefNavr
            frm.cmbBookExch_1.SelectedIndex = 1
            GetType(frmMDIkoefNavr).GetMethod("cmbBookExch_1_DropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.cmbBookExch_1, EventArgs.Empty})
            Dim stPath = Path.Combine(Path.GetTempPath(), "Juic_test1.1X2")
            File.WriteAllText(stPath, "'JUIC'" & vbNewLine & "1.9;BOOK;0%" & vbNewLine)
            GetType(frmMDIkoefNavr).GetMethod("SubNacti_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {stPath, False})
            frm.txtKurz_1.Text = "2.1"
            frm.butVypocti.PerformClick()
            ' 100/1.9 + 100/2.1 = 100.25 -> 10000/100.25
            Assert.Equal(D("99.75") & " %", frm.labVysledek.Text)
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>EXCH: the form's default commission (5,00) gives net back 1 + 2*0.95 and net lay 1 + 0.95/2 for gross odds 3.</summary>
    <Fact>
    Public Sub PrepExchCommissionTable()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuPrepKurzuSazkBurz")
            Dim frm = MyProject.Forms.frmMDIprepExch
            frm.butShow.PerformClick()
            Dim rad = frm.dg1hruby2cisteKurzy.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = FceNumToStr3N(3))
            Assert.Equal(D("2.900"), rad.Cells(0).Value)
            Assert.Equal(D("1.475"), rad.Cells(2).Value)
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>FORM: European odds 2.5 in the other five formats, and risk-to-win.</summary>
    <Fact>
    Public Sub RuznFormEuropeanToOtherFormats()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuPrepKurzuRuznForm")
            Dim frm = MyProject.Forms.frmMDIruznForm
            frm.txtKurzIN.Text = D("2.5")
            frm.butPrepocti.PerformClick()
            Dim arVys = Enumerable.Range(0, 5).Select(Function(i) frm.GroupBoxOUT.Controls("txtKurzOut" & i).Text).ToArray()
            Assert.Equal({"3/2", "150", D("-0.667"), D("1.5"), D("1.5")}, arVys)
            Assert.Equal("RISK 100 To WIN " & D("150.00"), frm.labRiskToWin.Text)
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>FORM: 2.5 entered as European, then the input format switched to Hong Kong in the dropdown: each
    ''' output row's caption names the format of the value beside it (European 3.5 first, no Hong Kong row).</summary>
    <Fact>
    Public Sub RuznFormFormatChangeRelabelsOutputRows()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuPrepKurzuRuznForm")
            Dim frm = MyProject.Forms.frmMDIruznForm
            frm.txtKurzIN.Text = D("2.5")
            frm.butPrepocti.PerformClick()
            frm.cmbFormatIN.SelectedIndex = 4
            GetType(ComboBox).GetMethod("OnDropDownClosed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.cmbFormatIN, {EventArgs.Empty})
            Dim arPopis = Enumerable.Range(0, 5).Select(Function(i) frm.GroupBoxOUT.Controls("labKurzOut" & i).Text).ToArray()
            Dim arFormaty = {enFormKurzu.enFormKurzuEU, enFormKurzu.enFormKurzuGB, enFormKurzu.enFormKurzuUS, enFormKurzu.enFormKurzuMA, enFormKurzu.enFormKurzuIN}
            Assert.Equal(arFormaty.Select(Function(en) FceTextJA("Formát") & " " & FceFormKurzuNazev(en)).ToArray(), arPopis)
            Dim arVys = Enumerable.Range(0, 5).Select(Function(i) frm.GroupBoxOUT.Controls("txtKurzOut" & i).Text).ToArray()
            Assert.Equal({D("3.5"), "5/2"}, arVys.Take(2).ToArray())
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>ASIA: home -0.75 at odds 2, stake 100, score 1:0: half wins on -0.5, half is refunded on -1.</summary>
    <Fact>
    Public Sub AsiaHandQuarterLineSplitsStake()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuAsiaHand")
            Dim frm = MyProject.Forms.frmMDIasiaHand
            frm.cmbDruhKurzu.SelectedItem = "asi0:0,75 _1"
            frm.cmbVysledek.SelectedItem = "1:0"
            frm.txtKurzIN.Text = "2"
            frm.butShow.PerformClick()
            Assert.Equal(D("150.00"), frm.txtCelkVyhra.Text)
            Assert.Equal(D("50.00"), frm.txtVklad1.Text)
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>ASIA: with the odds box empty, Zobrazit reports the missing odds and shows no total.</summary>
    <Fact>
    Public Sub AsiaHandEmptyOddsShowsNoTotal()
        Dim hlidac = StartTests.Watchdog(120)
        Dim tm As New Windows.Forms.Timer With {.Interval = 100}
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuAsiaHand")
            Dim frm = MyProject.Forms.frmMDIasiaHand
            Dim inZprav As Integer = 0
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.Modal).ToList()
                                        inZprav += 1 : f.Close()
                                    Next
                                End Sub
            tm.Start()
            frm.txtKurzIN.Text = ""
            frm.butShow.PerformClick()
            Assert.Equal(1, inZprav)
            Assert.Equal("", frm.txtCelkVyhra.Text)
            frm.Dispose()
        Finally
            tm.Dispose()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>SYST: the first window shows its inputs on screen (not the green panel behind them); 3 of 4 gives
    ''' C(4,3) = 4 tickets; with 1 error C(3,3) = 1 of them wins.</summary>
    <Fact>
    Public Sub SystSazkyTicketCounts()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuSystSazky")
            Dim frm = MyProject.Forms.frmMDIsystSazky
            Assert.Same(MyProject.Forms.frmMDIparent, frm.MdiParent)
            frm.Refresh()
            Using bmp As New Bitmap(1, 1)
                Graphics.FromImage(bmp).CopyFromScreen(frm.butShow.PointToScreen(New Point(3, 3)), Point.Empty, bmp.Size)
                Assert.Equal(frm.butShow.BackColor.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
            End Using
            frm.NumericUpDownPocSazek.Value = 4
            frm.NumericUpDownSazekNaTiketu.Value = 3
            frm.NumericUpDownPocChyb1.Value = 1
            frm.butShow.PerformClick()
            Assert.Equal({"4", "1"}, {frm.txtTiketu.Text, frm.txtTiketuVyhravajicich.Text})
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>DICT: clicking a term in the English list shows its entry and the entries of its group.</summary>
    <Fact>
    Public Sub SlovnikClickShowsEntryAndRelated()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuSlovnik")
            Dim frm = MyProject.Forms.frmMDIslovnik
            Dim inRad = frm.dgJazykPrv.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = "accumulator").Index
            GetType(frmMDIslovnik).GetMethod("dgJazykPrv_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {frm.dgJazykPrv, New DataGridViewCellEventArgs(0, inRad)})
            Assert.Equal("multiple bet, combined bet, accumulator, Parlay", frm.dgPolozkaAkt.Rows(0).Cells(0).Value)
            Assert.Contains(frm.dgPolozkySouvisejici.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells(0).Value = "money line bet, straight bet")
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>Help › O programu / O uživateli: the dialogs show the versions, and the key file as not found.</summary>
    <Fact>
    Public Sub AboutDialogsShowVersionAndKeyStatus()
        Dim hlidac = StartTests.Watchdog(120)
        Dim tm As New Windows.Forms.Timer With {.Interval = 100}
        Try
            MyProject.Forms.frmMDIparent.Show()
            Dim stProg As String = "", stUser As String = ""
            AddHandler tm.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of Form).ToList()
                                        If TypeOf f Is frmAboutProg Then stProg = CType(f, frmAboutProg).LabelProductName.Text & "|" & CType(f, frmAboutProg).LabelVersion.Text : f.Close()
                                        If TypeOf f Is frmAboutUser Then stUser = CType(f, frmAboutUser).TextBoxDescription.Text : f.Close()
                                    Next
                                End Sub
            tm.Start()
            SubMenu("Menu_Oprogramu")
            SubMenu("Menu_Ouzivateli")
            Assert.Contains(": " & modDatabase.stPgmVer & " (Program", stProg)
            Assert.Contains(": " & modDatabase.stMdbVer & " (Database", stProg)
            Assert.Contains(stSpecKeyREG & vbCrLf & FceTextJA("NEBYL NALEZEN !!!"), stUser)
        Finally
            tm.Dispose()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>Toolbar: the flag buttons switch the texts to the other languages and store Language; button 1 keeps the current one.</summary>
    <Fact>
    Public Sub LanguageButtonsSwitchTexts()
        Dim hlidac = StartTests.Watchdog(120)
        Dim frm = MyProject.Forms.frmMDIparent
        Dim enPuvodni = enJazykAkt
        Try
            frm.Show()
            For Each f In frm.MdiChildren : f.Dispose() : Next
            enJazykAkt = enJazyk.enJazykEN : SubNastavTextyJazAkt()
            frm.ToolStripButton2.PerformClick()
            Assert.Equal("Wörterbuch", frm.MenuSlovnik.Text)
            frm.ToolStripButton1.PerformClick()
            Assert.Equal(enJazyk.enJazykDE, enJazykAkt)
            Assert.Equal("DE", Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ZalteVik").GetValue("Language"))
            frm.ToolStripButton3.PerformClick()
            Assert.Equal("Slovník", frm.MenuSlovnik.Text)
            Assert.Equal("CZ", Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ZalteVik").GetValue("Language"))
        Finally
            enJazykAkt = enPuvodni
            FceZapisHodnotuRegCurrentUser("Software\ZalteVik", "Language", FceEnJazykToStr2(enPuvodni))
            SubNastavTextyJazAkt()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>
    ''' Runs one test of this class again in a child process with its own HOME (so its own registry), the step
    ''' named in ZV_KONEC; gives the exit code and the output.
    ''' </summary>
    Private Shared Function FceDite(stTest As String, stKrok As String, stHome As String) As Tuple(Of Integer, String)
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ZalteVik.Tests.exe") & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.EnvironmentVariables("XUNIT_ARGS") = "-method ZalteVik.Tests.ToolsTests." & stTest
        psi.EnvironmentVariables("ZV_KONEC") = stKrok
        psi.EnvironmentVariables("HOME") = stHome
        Using p = Process.Start(psi)
            Dim tVystup = p.StandardOutput.ReadToEndAsync()
            If Not p.WaitForExit(90000) Then p.Kill()
            p.WaitForExit()
            Return Tuple.Create(p.ExitCode, tVystup.Result)
        End Using
    End Function

    ''' <summary>Nastavení › Konec ends the program (exit code 0; 9 would mean it went on).</summary>
    <Fact>
    Public Sub MenuKonecEndsProgram()
        If Environment.GetEnvironmentVariable("ZV_KONEC") = "Konec" Then
            MyProject.Forms.frmMDIparent.Show()
            Console.WriteLine("ZV_KONEC_START")
            MyProject.Forms.frmMDIparent.MenuExit.PerformClick()
            Environment.Exit(9)
        End If
        Dim stHome = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "zv_home_" & Guid.NewGuid().ToString("N"))).FullName
        Try
            Dim vys = FceDite("MenuKonecEndsProgram", "Konec", stHome)
            Assert.Contains("ZV_KONEC_START", vys.Item2)
            Assert.Equal(0, vys.Item1)
        Finally
            Directory.Delete(stHome, True)
        End Try
    End Sub

    ''' <summary>Closing the main window stores its size and ends the program; the next start opens at that size.</summary>
    <Fact>
    Public Sub ClosingWindowStoresSizeForNextStart()
        Select Case Environment.GetEnvironmentVariable("ZV_KONEC")
            Case "Zavri"
                MyProject.Forms.frmMDIparent.Show()
                MyProject.Forms.frmMDIparent.Size = New Size(1100, 800)
                MyProject.Forms.frmMDIparent.Close()
                Environment.Exit(9)
            Case "Start"
                MyProject.Forms.frmMDIparent.Show()
                Console.WriteLine("ZV_VELIKOST=" & MyProject.Forms.frmMDIparent.Width & "x" & MyProject.Forms.frmMDIparent.Height)
                Environment.Exit(0)
        End Select
        Dim stHome = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "zv_home_" & Guid.NewGuid().ToString("N"))).FullName
        Try
            Assert.Equal(0, FceDite("ClosingWindowStoresSizeForNextStart", "Zavri", stHome).Item1)
            Assert.Contains("ZV_VELIKOST=1100x800", FceDite("ClosingWindowStoresSizeForNextStart", "Start", stHome).Item2)
        Finally
            Directory.Delete(stHome, True)
        End Try
    End Sub

End Class
